Partial Class Fin_Bilans_Org_Formulari
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel47)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel48)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel49)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel50)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel51)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel52)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel53)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel54)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel55)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel56)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel57)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel58)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel59)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel60)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel61)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel62)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel63)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel64)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel65)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel66)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel67)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel68)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel71)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel72)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(958, 563)
        '
        'bu231
        '
        Me.bu231.Location = New System.Drawing.Point(747, 334)
        Me.bu231.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu231.Name = "bu231"
        Me.bu231.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu231.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu231.Size = New System.Drawing.Size(148, 24)
        Me.bu231.TabIndex = 97
        '
        'bu235
        '
        Me.bu235.Location = New System.Drawing.Point(747, 437)
        Me.bu235.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu235.Name = "bu235"
        Me.bu235.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu235.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu235.Size = New System.Drawing.Size(148, 24)
        Me.bu235.TabIndex = 96
        '
        'bu230
        '
        Me.bu230.Location = New System.Drawing.Point(747, 307)
        Me.bu230.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu230.Name = "bu230"
        Me.bu230.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu230.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu230.Size = New System.Drawing.Size(148, 24)
        Me.bu230.TabIndex = 99
        '
        'bu234
        '
        Me.bu234.Location = New System.Drawing.Point(747, 412)
        Me.bu234.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu234.Name = "bu234"
        Me.bu234.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu234.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu234.Size = New System.Drawing.Size(148, 24)
        Me.bu234.TabIndex = 98
        '
        'bu229
        '
        Me.bu229.Location = New System.Drawing.Point(747, 282)
        Me.bu229.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu229.Name = "bu229"
        Me.bu229.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu229.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu229.Size = New System.Drawing.Size(148, 24)
        Me.bu229.TabIndex = 93
        '
        'bu233
        '
        Me.bu233.Location = New System.Drawing.Point(747, 386)
        Me.bu233.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu233.Name = "bu233"
        Me.bu233.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu233.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu233.Size = New System.Drawing.Size(148, 24)
        Me.bu233.TabIndex = 92
        '
        'bu228
        '
        Me.bu228.Location = New System.Drawing.Point(747, 256)
        Me.bu228.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu228.Name = "bu228"
        Me.bu228.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu228.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu228.Size = New System.Drawing.Size(148, 24)
        Me.bu228.TabIndex = 95
        '
        'bu232
        '
        Me.bu232.Location = New System.Drawing.Point(747, 360)
        Me.bu232.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu232.Name = "bu232"
        Me.bu232.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu232.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu232.Size = New System.Drawing.Size(148, 24)
        Me.bu232.TabIndex = 94
        '
        'bu227
        '
        Me.bu227.Location = New System.Drawing.Point(747, 230)
        Me.bu227.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu227.Name = "bu227"
        Me.bu227.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu227.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu227.Size = New System.Drawing.Size(148, 24)
        Me.bu227.TabIndex = 100
        '
        'bu226
        '
        Me.bu226.Location = New System.Drawing.Point(747, 204)
        Me.bu226.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu226.Name = "bu226"
        Me.bu226.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu226.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu226.Size = New System.Drawing.Size(148, 24)
        Me.bu226.TabIndex = 107
        '
        'bu225
        '
        Me.bu225.Location = New System.Drawing.Point(747, 178)
        Me.bu225.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu225.Name = "bu225"
        Me.bu225.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu225.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu225.Size = New System.Drawing.Size(148, 24)
        Me.bu225.TabIndex = 106
        '
        'bu224
        '
        Me.bu224.Location = New System.Drawing.Point(747, 152)
        Me.bu224.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu224.Name = "bu224"
        Me.bu224.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu224.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu224.Size = New System.Drawing.Size(148, 24)
        Me.bu224.TabIndex = 109
        '
        'bu223
        '
        Me.bu223.Location = New System.Drawing.Point(747, 126)
        Me.bu223.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu223.Name = "bu223"
        Me.bu223.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu223.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu223.Size = New System.Drawing.Size(148, 24)
        Me.bu223.TabIndex = 108
        '
        'bu222
        '
        Me.bu222.Location = New System.Drawing.Point(747, 100)
        Me.bu222.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu222.Name = "bu222"
        Me.bu222.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu222.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu222.Size = New System.Drawing.Size(148, 24)
        Me.bu222.TabIndex = 105
        '
        'bu221
        '
        Me.bu221.Location = New System.Drawing.Point(747, 74)
        Me.bu221.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu221.Name = "bu221"
        Me.bu221.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu221.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu221.Size = New System.Drawing.Size(148, 24)
        Me.bu221.TabIndex = 102
        '
        'bu220
        '
        Me.bu220.Location = New System.Drawing.Point(747, 48)
        Me.bu220.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu220.Name = "bu220"
        Me.bu220.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu220.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu220.Size = New System.Drawing.Size(148, 24)
        Me.bu220.TabIndex = 101
        '
        'bu219
        '
        Me.bu219.Location = New System.Drawing.Point(747, 22)
        Me.bu219.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu219.Name = "bu219"
        Me.bu219.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu219.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu219.Size = New System.Drawing.Size(148, 24)
        Me.bu219.TabIndex = 104
        '
        'UltraLabel26
        '
        Appearance52.TextHAlignAsString = "Left"
        Appearance52.TextVAlignAsString = "Middle"
        Me.UltraLabel26.Appearance = Appearance52
        Me.UltraLabel26.Location = New System.Drawing.Point(5, 436)
        Me.UltraLabel26.Name = "UltraLabel26"
        Me.UltraLabel26.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel26.TabIndex = 84
        Me.UltraLabel26.Text = " ВКУПНО РАСХОДИ ( 201+ 211+ 222 + 226 + 230 + 233+ 234)"
        '
        'UltraLabel37
        '
        Appearance8.TextHAlignAsString = "Left"
        Appearance8.TextVAlignAsString = "Middle"
        Me.UltraLabel37.Appearance = Appearance8
        Me.UltraLabel37.Location = New System.Drawing.Point(5, 411)
        Me.UltraLabel37.Name = "UltraLabel37"
        Me.UltraLabel37.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel37.TabIndex = 85
        Me.UltraLabel37.Text = " Вонредни расходи"
        '
        'UltraLabel38
        '
        Appearance87.TextHAlignAsString = "Left"
        Appearance87.TextVAlignAsString = "Middle"
        Me.UltraLabel38.Appearance = Appearance87
        Me.UltraLabel38.Location = New System.Drawing.Point(706, 335)
        Me.UltraLabel38.Name = "UltraLabel38"
        Me.UltraLabel38.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel38.TabIndex = 81
        Me.UltraLabel38.Text = "231"
        '
        'UltraLabel39
        '
        Appearance11.TextHAlignAsString = "Left"
        Appearance11.TextVAlignAsString = "Middle"
        Me.UltraLabel39.Appearance = Appearance11
        Me.UltraLabel39.Location = New System.Drawing.Point(5, 307)
        Me.UltraLabel39.Name = "UltraLabel39"
        Me.UltraLabel39.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel39.TabIndex = 82
        Me.UltraLabel39.Text = " ПЛАТИ И НАДОМЕСТ НА ПЛАТИ"
        '
        'UltraLabel40
        '
        Appearance85.TextHAlignAsString = "Left"
        Appearance85.TextVAlignAsString = "Middle"
        Me.UltraLabel40.Appearance = Appearance85
        Me.UltraLabel40.Location = New System.Drawing.Point(704, 153)
        Me.UltraLabel40.Name = "UltraLabel40"
        Me.UltraLabel40.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel40.TabIndex = 86
        Me.UltraLabel40.Text = "224"
        '
        'UltraLabel42
        '
        Appearance10.TextHAlignAsString = "Left"
        Appearance10.TextVAlignAsString = "Middle"
        Me.UltraLabel42.Appearance = Appearance10
        Me.UltraLabel42.Location = New System.Drawing.Point(3, 152)
        Me.UltraLabel42.Name = "UltraLabel42"
        Me.UltraLabel42.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel42.TabIndex = 89
        Me.UltraLabel42.Text = " б)Средства за опрема "
        '
        'UltraLabel43
        '
        Appearance57.TextHAlignAsString = "Left"
        Appearance57.TextVAlignAsString = "Middle"
        Me.UltraLabel43.Appearance = Appearance57
        Me.UltraLabel43.Location = New System.Drawing.Point(706, 437)
        Me.UltraLabel43.Name = "UltraLabel43"
        Me.UltraLabel43.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel43.TabIndex = 91
        Me.UltraLabel43.Text = "235"
        '
        'UltraLabel44
        '
        Appearance86.TextHAlignAsString = "Left"
        Appearance86.TextVAlignAsString = "Middle"
        Me.UltraLabel44.Appearance = Appearance86
        Me.UltraLabel44.Location = New System.Drawing.Point(704, 412)
        Me.UltraLabel44.Name = "UltraLabel44"
        Me.UltraLabel44.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel44.TabIndex = 90
        Me.UltraLabel44.Text = "234"
        '
        'UltraLabel45
        '
        Appearance58.TextHAlignAsString = "Left"
        Appearance58.TextVAlignAsString = "Middle"
        Me.UltraLabel45.Appearance = Appearance58
        Me.UltraLabel45.Location = New System.Drawing.Point(5, 385)
        Me.UltraLabel45.Name = "UltraLabel45"
        Me.UltraLabel45.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel45.TabIndex = 87
        Me.UltraLabel45.Text = " Даноци и придонеси кои не       зависат од резултатот "
        '
        'UltraLabel46
        '
        Appearance59.TextHAlignAsString = "Left"
        Appearance59.TextVAlignAsString = "Middle"
        Me.UltraLabel46.Appearance = Appearance59
        Me.UltraLabel46.Location = New System.Drawing.Point(706, 309)
        Me.UltraLabel46.Name = "UltraLabel46"
        Me.UltraLabel46.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel46.TabIndex = 88
        Me.UltraLabel46.Text = "230"
        '
        'UltraLabel47
        '
        Appearance60.TextHAlignAsString = "Left"
        Appearance60.TextVAlignAsString = "Middle"
        Me.UltraLabel47.Appearance = Appearance60
        Me.UltraLabel47.Location = New System.Drawing.Point(5, 281)
        Me.UltraLabel47.Name = "UltraLabel47"
        Me.UltraLabel47.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel47.TabIndex = 83
        Me.UltraLabel47.Text = " в) Други помошти и давања"
        '
        'UltraLabel48
        '
        Appearance61.TextHAlignAsString = "Left"
        Appearance61.TextVAlignAsString = "Middle"
        Me.UltraLabel48.Appearance = Appearance61
        Me.UltraLabel48.Location = New System.Drawing.Point(704, 127)
        Me.UltraLabel48.Name = "UltraLabel48"
        Me.UltraLabel48.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel48.TabIndex = 64
        Me.UltraLabel48.Text = "223"
        '
        'UltraLabel49
        '
        Appearance62.TextHAlignAsString = "Left"
        Appearance62.TextVAlignAsString = "Middle"
        Me.UltraLabel49.Appearance = Appearance62
        Me.UltraLabel49.Location = New System.Drawing.Point(3, 126)
        Me.UltraLabel49.Name = "UltraLabel49"
        Me.UltraLabel49.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel49.TabIndex = 63
        Me.UltraLabel49.Text = " а) Средства за градежни објекти "
        '
        'UltraLabel50
        '
        Appearance63.TextHAlignAsString = "Left"
        Appearance63.TextVAlignAsString = "Middle"
        Me.UltraLabel50.Appearance = Appearance63
        Me.UltraLabel50.Location = New System.Drawing.Point(704, 386)
        Me.UltraLabel50.Name = "UltraLabel50"
        Me.UltraLabel50.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel50.TabIndex = 62
        Me.UltraLabel50.Text = "233"
        '
        'UltraLabel51
        '
        Appearance64.TextHAlignAsString = "Left"
        Appearance64.TextVAlignAsString = "Middle"
        Me.UltraLabel51.Appearance = Appearance64
        Me.UltraLabel51.Location = New System.Drawing.Point(5, 359)
        Me.UltraLabel51.Name = "UltraLabel51"
        Me.UltraLabel51.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel51.TabIndex = 67
        Me.UltraLabel51.Text = " б) Вкалкулирани надомести "
        '
        'UltraLabel52
        '
        Appearance65.TextHAlignAsString = "Left"
        Appearance65.TextVAlignAsString = "Middle"
        Me.UltraLabel52.Appearance = Appearance65
        Me.UltraLabel52.Location = New System.Drawing.Point(706, 283)
        Me.UltraLabel52.Name = "UltraLabel52"
        Me.UltraLabel52.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel52.TabIndex = 66
        Me.UltraLabel52.Text = "229"
        '
        'UltraLabel53
        '
        Appearance66.TextHAlignAsString = "Left"
        Appearance66.TextVAlignAsString = "Middle"
        Me.UltraLabel53.Appearance = Appearance66
        Me.UltraLabel53.Location = New System.Drawing.Point(5, 255)
        Me.UltraLabel53.Name = "UltraLabel53"
        Me.UltraLabel53.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel53.TabIndex = 65
        Me.UltraLabel53.Text = " б) Надомести и помошти на физички лица "
        '
        'UltraLabel54
        '
        Appearance67.TextHAlignAsString = "Left"
        Appearance67.TextVAlignAsString = "Middle"
        Me.UltraLabel54.Appearance = Appearance67
        Me.UltraLabel54.Location = New System.Drawing.Point(704, 101)
        Me.UltraLabel54.Name = "UltraLabel54"
        Me.UltraLabel54.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel54.TabIndex = 61
        Me.UltraLabel54.Text = "222"
        '
        'UltraLabel55
        '
        Appearance68.TextHAlignAsString = "Left"
        Appearance68.TextVAlignAsString = "Middle"
        Me.UltraLabel55.Appearance = Appearance68
        Me.UltraLabel55.Location = New System.Drawing.Point(3, 100)
        Me.UltraLabel55.Name = "UltraLabel55"
        Me.UltraLabel55.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel55.TabIndex = 58
        Me.UltraLabel55.Text = "  КАПИТАЛНИ И ДРУГИ СРЕДСТВА  ( 223 +224+225)"
        '
        'UltraLabel56
        '
        Appearance2.TextHAlignAsString = "Left"
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel56.Appearance = Appearance2
        Me.UltraLabel56.Location = New System.Drawing.Point(704, 361)
        Me.UltraLabel56.Name = "UltraLabel56"
        Me.UltraLabel56.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel56.TabIndex = 57
        Me.UltraLabel56.Text = "232"
        '
        'UltraLabel57
        '
        Appearance3.TextHAlignAsString = "Left"
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel57.Appearance = Appearance3
        Me.UltraLabel57.Location = New System.Drawing.Point(5, 333)
        Me.UltraLabel57.Name = "UltraLabel57"
        Me.UltraLabel57.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel57.TabIndex = 56
        Me.UltraLabel57.Text = " а) Вкалкулирани плати "
        '
        'UltraLabel58
        '
        Appearance69.TextHAlignAsString = "Left"
        Appearance69.TextVAlignAsString = "Middle"
        Me.UltraLabel58.Appearance = Appearance69
        Me.UltraLabel58.Location = New System.Drawing.Point(706, 257)
        Me.UltraLabel58.Name = "UltraLabel58"
        Me.UltraLabel58.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel58.TabIndex = 60
        Me.UltraLabel58.Text = "228"
        '
        'UltraLabel59
        '
        Appearance71.TextHAlignAsString = "Left"
        Appearance71.TextVAlignAsString = "Middle"
        Me.UltraLabel59.Appearance = Appearance71
        Me.UltraLabel59.Location = New System.Drawing.Point(704, 74)
        Me.UltraLabel59.Name = "UltraLabel59"
        Me.UltraLabel59.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel59.TabIndex = 59
        Me.UltraLabel59.Text = "221"
        '
        'UltraLabel60
        '
        Appearance73.TextHAlignAsString = "Left"
        Appearance73.TextVAlignAsString = "Middle"
        Me.UltraLabel60.Appearance = Appearance73
        Me.UltraLabel60.Location = New System.Drawing.Point(3, 74)
        Me.UltraLabel60.Name = "UltraLabel60"
        Me.UltraLabel60.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel60.TabIndex = 76
        Me.UltraLabel60.Text = " Пренесени средства "
        '
        'UltraLabel61
        '
        Appearance75.TextHAlignAsString = "Left"
        Appearance75.TextVAlignAsString = "Middle"
        Me.UltraLabel61.Appearance = Appearance75
        Me.UltraLabel61.Location = New System.Drawing.Point(706, 231)
        Me.UltraLabel61.Name = "UltraLabel61"
        Me.UltraLabel61.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel61.TabIndex = 75
        Me.UltraLabel61.Text = "227"
        '
        'UltraLabel62
        '
        Appearance76.TextHAlignAsString = "Left"
        Appearance76.TextVAlignAsString = "Middle"
        Me.UltraLabel62.Appearance = Appearance76
        Me.UltraLabel62.Location = New System.Drawing.Point(5, 230)
        Me.UltraLabel62.Name = "UltraLabel62"
        Me.UltraLabel62.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel62.TabIndex = 79
        Me.UltraLabel62.Text = " а) Помошти, донации и други даванја на правни субјекти "
        '
        'UltraLabel63
        '
        Appearance77.TextHAlignAsString = "Left"
        Appearance77.TextVAlignAsString = "Middle"
        Me.UltraLabel63.Appearance = Appearance77
        Me.UltraLabel63.Location = New System.Drawing.Point(704, 49)
        Me.UltraLabel63.Name = "UltraLabel63"
        Me.UltraLabel63.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel63.TabIndex = 78
        Me.UltraLabel63.Text = "220"
        '
        'UltraLabel64
        '
        Appearance78.TextHAlignAsString = "Left"
        Appearance78.TextVAlignAsString = "Middle"
        Me.UltraLabel64.Appearance = Appearance78
        Me.UltraLabel64.Location = New System.Drawing.Point(3, 48)
        Me.UltraLabel64.Name = "UltraLabel64"
        Me.UltraLabel64.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel64.TabIndex = 77
        Me.UltraLabel64.Text = " Издатоци за меѓународна соработка"
        '
        'UltraLabel65
        '
        Appearance79.TextHAlignAsString = "Left"
        Appearance79.TextVAlignAsString = "Middle"
        Me.UltraLabel65.Appearance = Appearance79
        Me.UltraLabel65.Location = New System.Drawing.Point(706, 205)
        Me.UltraLabel65.Name = "UltraLabel65"
        Me.UltraLabel65.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel65.TabIndex = 74
        Me.UltraLabel65.Text = "226"
        '
        'UltraLabel66
        '
        Appearance81.TextHAlignAsString = "Left"
        Appearance81.TextVAlignAsString = "Middle"
        Me.UltraLabel66.Appearance = Appearance81
        Me.UltraLabel66.Location = New System.Drawing.Point(704, 23)
        Me.UltraLabel66.Name = "UltraLabel66"
        Me.UltraLabel66.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel66.TabIndex = 70
        Me.UltraLabel66.Text = "219"
        '
        'UltraLabel67
        '
        Appearance82.TextHAlignAsString = "Left"
        Appearance82.TextVAlignAsString = "Middle"
        Me.UltraLabel67.Appearance = Appearance82
        Me.UltraLabel67.Location = New System.Drawing.Point(5, 204)
        Me.UltraLabel67.Name = "UltraLabel67"
        Me.UltraLabel67.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel67.TabIndex = 69
        Me.UltraLabel67.Text = "  ПОМОШТИ, ДОНАЦИИ И ДРУГИ ДАВАЧКИ  (227+ 228 +229)"
        '
        'UltraLabel68
        '
        Appearance83.TextHAlignAsString = "Left"
        Appearance83.TextVAlignAsString = "Middle"
        Me.UltraLabel68.Appearance = Appearance83
        Me.UltraLabel68.Location = New System.Drawing.Point(706, 179)
        Me.UltraLabel68.Name = "UltraLabel68"
        Me.UltraLabel68.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel68.TabIndex = 68
        Me.UltraLabel68.Text = "225"
        '
        'UltraLabel71
        '
        Appearance84.TextHAlignAsString = "Left"
        Appearance84.TextVAlignAsString = "Middle"
        Me.UltraLabel71.Appearance = Appearance84
        Me.UltraLabel71.Location = New System.Drawing.Point(5, 178)
        Me.UltraLabel71.Name = "UltraLabel71"
        Me.UltraLabel71.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel71.TabIndex = 71
        Me.UltraLabel71.Text = " в)Други капитални средства "
        '
        'UltraLabel72
        '
        Appearance42.TextHAlignAsString = "Left"
        Appearance42.TextVAlignAsString = "Middle"
        Me.UltraLabel72.Appearance = Appearance42
        Me.UltraLabel72.Location = New System.Drawing.Point(3, 22)
        Me.UltraLabel72.Name = "UltraLabel72"
        Me.UltraLabel72.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel72.TabIndex = 80
        Me.UltraLabel72.Text = "Други расходи"
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.bu249)
        Me.UltraTabPageControl4.Controls.Add(Me.bu248)
        Me.UltraTabPageControl4.Controls.Add(Me.bu252)
        Me.UltraTabPageControl4.Controls.Add(Me.bu247)
        Me.UltraTabPageControl4.Controls.Add(Me.bu251)
        Me.UltraTabPageControl4.Controls.Add(Me.bu246)
        Me.UltraTabPageControl4.Controls.Add(Me.bu250)
        Me.UltraTabPageControl4.Controls.Add(Me.bu245)
        Me.UltraTabPageControl4.Controls.Add(Me.bu244)
        Me.UltraTabPageControl4.Controls.Add(Me.bu243)
        Me.UltraTabPageControl4.Controls.Add(Me.bu242)
        Me.UltraTabPageControl4.Controls.Add(Me.bu241)
        Me.UltraTabPageControl4.Controls.Add(Me.bu240)
        Me.UltraTabPageControl4.Controls.Add(Me.bu239)
        Me.UltraTabPageControl4.Controls.Add(Me.bu238)
        Me.UltraTabPageControl4.Controls.Add(Me.bu237)
        Me.UltraTabPageControl4.Controls.Add(Me.bu236)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel74)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel75)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel76)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel77)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel78)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel80)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel81)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel82)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel83)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel84)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel85)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel86)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel87)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel88)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel89)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel90)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel91)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel92)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel93)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel94)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel95)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel96)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel97)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel98)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel99)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel100)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel101)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel102)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel103)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel104)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel105)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel106)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel107)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel108)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(958, 563)
        '
        'bu249
        '
        Me.bu249.Location = New System.Drawing.Point(748, 354)
        Me.bu249.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu249.Name = "bu249"
        Me.bu249.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu249.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu249.Size = New System.Drawing.Size(148, 24)
        Me.bu249.TabIndex = 151
        '
        'bu248
        '
        Me.bu248.Location = New System.Drawing.Point(748, 327)
        Me.bu248.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu248.Name = "bu248"
        Me.bu248.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu248.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu248.Size = New System.Drawing.Size(148, 24)
        Me.bu248.TabIndex = 153
        '
        'bu252
        '
        Me.bu252.Location = New System.Drawing.Point(748, 432)
        Me.bu252.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu252.Name = "bu252"
        Me.bu252.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu252.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu252.Size = New System.Drawing.Size(148, 24)
        Me.bu252.TabIndex = 152
        '
        'bu247
        '
        Me.bu247.Location = New System.Drawing.Point(748, 302)
        Me.bu247.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu247.Name = "bu247"
        Me.bu247.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu247.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu247.Size = New System.Drawing.Size(148, 24)
        Me.bu247.TabIndex = 147
        '
        'bu251
        '
        Me.bu251.Location = New System.Drawing.Point(748, 406)
        Me.bu251.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu251.Name = "bu251"
        Me.bu251.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu251.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu251.Size = New System.Drawing.Size(148, 24)
        Me.bu251.TabIndex = 146
        '
        'bu246
        '
        Me.bu246.Location = New System.Drawing.Point(748, 276)
        Me.bu246.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu246.Name = "bu246"
        Me.bu246.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu246.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu246.Size = New System.Drawing.Size(148, 24)
        Me.bu246.TabIndex = 149
        '
        'bu250
        '
        Me.bu250.Location = New System.Drawing.Point(748, 380)
        Me.bu250.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu250.Name = "bu250"
        Me.bu250.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu250.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu250.Size = New System.Drawing.Size(148, 24)
        Me.bu250.TabIndex = 148
        '
        'bu245
        '
        Me.bu245.Location = New System.Drawing.Point(748, 250)
        Me.bu245.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu245.Name = "bu245"
        Me.bu245.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu245.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    End Sub

End Class
