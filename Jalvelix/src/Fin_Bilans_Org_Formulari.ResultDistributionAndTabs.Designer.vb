Partial Class Fin_Bilans_Org_Formulari
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()

        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab22 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab23 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab24 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab14 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab15 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab16 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab17 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab18 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab19 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab20 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab21 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab25 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab28 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab29 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraLabel116.Location = New System.Drawing.Point(709, 343)
        Me.UltraLabel116.Name = "UltraLabel116"
        Me.UltraLabel116.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel116.TabIndex = 142
        Me.UltraLabel116.Text = "363"
        Appearance111.TextHAlignAsString = "Left"
        Appearance111.TextVAlignAsString = "Middle"
        Me.UltraLabel117.Appearance = Appearance111
        Me.UltraLabel117.Location = New System.Drawing.Point(8, 341)
        Me.UltraLabel117.Name = "UltraLabel117"
        Me.UltraLabel117.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel117.TabIndex = 137
        Me.UltraLabel117.Text = "а) Покривање на загубата со дотации"
        Appearance112.TextHAlignAsString = "Left"
        Appearance112.TextVAlignAsString = "Middle"
        Me.UltraLabel118.Appearance = Appearance112
        Me.UltraLabel118.Location = New System.Drawing.Point(707, 161)
        Me.UltraLabel118.Name = "UltraLabel118"
        Me.UltraLabel118.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel118.TabIndex = 118
        Me.UltraLabel118.Text = "356"
        Appearance113.TextHAlignAsString = "Left"
        Appearance113.TextVAlignAsString = "Middle"
        Me.UltraLabel119.Appearance = Appearance113
        Me.UltraLabel119.Location = New System.Drawing.Point(6, 161)
        Me.UltraLabel119.Name = "UltraLabel119"
        Me.UltraLabel119.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel119.TabIndex = 117
        Me.UltraLabel119.Text = "в) Дел за плати"
        Appearance114.TextHAlignAsString = "Left"
        Appearance114.TextVAlignAsString = "Middle"
        Me.UltraLabel120.Appearance = Appearance114
        Me.UltraLabel120.Location = New System.Drawing.Point(707, 420)
        Me.UltraLabel120.Name = "UltraLabel120"
        Me.UltraLabel120.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel120.TabIndex = 116
        Me.UltraLabel120.Text = "366"
        Appearance115.TextHAlignAsString = "Left"
        Appearance115.TextVAlignAsString = "Middle"
        Me.UltraLabel121.Appearance = Appearance115
        Me.UltraLabel121.Location = New System.Drawing.Point(8, 419)
        Me.UltraLabel121.Name = "UltraLabel121"
        Me.UltraLabel121.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel121.TabIndex = 121
        Me.UltraLabel121.Text = "г) Непокриени расходи - загуба"
        Appearance116.TextHAlignAsString = "Left"
        Appearance116.TextVAlignAsString = "Middle"
        Me.UltraLabel122.Appearance = Appearance116
        Me.UltraLabel122.Location = New System.Drawing.Point(709, 317)
        Me.UltraLabel122.Name = "UltraLabel122"
        Me.UltraLabel122.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel122.TabIndex = 120
        Me.UltraLabel122.Text = "362"
        Appearance117.TextHAlignAsString = "Left"
        Appearance117.TextVAlignAsString = "Middle"
        Me.UltraLabel123.Appearance = Appearance117
        Me.UltraLabel123.Location = New System.Drawing.Point(8, 315)
        Me.UltraLabel123.Name = "UltraLabel123"
        Me.UltraLabel123.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel123.TabIndex = 119
        Me.UltraLabel123.Text = "В. ВКУПНА загуба за покривање (360+361)=(363+364+365+366)"
        Appearance118.TextHAlignAsString = "Left"
        Appearance118.TextVAlignAsString = "Middle"
        Me.UltraLabel124.Appearance = Appearance118
        Me.UltraLabel124.Location = New System.Drawing.Point(707, 135)
        Me.UltraLabel124.Name = "UltraLabel124"
        Me.UltraLabel124.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel124.TabIndex = 115
        Me.UltraLabel124.Text = "355"
        Appearance119.TextHAlignAsString = "Left"
        Appearance119.TextVAlignAsString = "Middle"
        Me.UltraLabel125.Appearance = Appearance119
        Me.UltraLabel125.Location = New System.Drawing.Point(6, 135)
        Me.UltraLabel125.Name = "UltraLabel125"
        Me.UltraLabel125.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel125.TabIndex = 112
        Me.UltraLabel125.Text = "б) Дел за деловниот фонд"
        Appearance120.TextHAlignAsString = "Left"
        Appearance120.TextVAlignAsString = "Middle"
        Me.UltraLabel126.Appearance = Appearance120
        Me.UltraLabel126.Location = New System.Drawing.Point(707, 395)
        Me.UltraLabel126.Name = "UltraLabel126"
        Me.UltraLabel126.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel126.TabIndex = 111
        Me.UltraLabel126.Text = "365"
        Appearance121.TextHAlignAsString = "Left"
        Appearance121.TextVAlignAsString = "Middle"
        Me.UltraLabel127.Appearance = Appearance121
        Me.UltraLabel127.Location = New System.Drawing.Point(8, 393)
        Me.UltraLabel127.Name = "UltraLabel127"
        Me.UltraLabel127.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel127.TabIndex = 110
        Me.UltraLabel127.Text = "в) Покривање на загубата со намалување на резервите"
        Appearance122.TextHAlignAsString = "Left"
        Appearance122.TextVAlignAsString = "Middle"
        Me.UltraLabel128.Appearance = Appearance122
        Me.UltraLabel128.Location = New System.Drawing.Point(709, 291)
        Me.UltraLabel128.Name = "UltraLabel128"
        Me.UltraLabel128.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel128.TabIndex = 114
        Me.UltraLabel128.Text = "361"
        Appearance123.TextHAlignAsString = "Left"
        Appearance123.TextVAlignAsString = "Middle"
        Me.UltraLabel129.Appearance = Appearance123
        Me.UltraLabel129.Location = New System.Drawing.Point(707, 108)
        Me.UltraLabel129.Name = "UltraLabel129"
        Me.UltraLabel129.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel129.TabIndex = 113
        Me.UltraLabel129.Text = "354"
        Appearance124.TextHAlignAsString = "Left"
        Appearance124.TextVAlignAsString = "Middle"
        Me.UltraLabel130.Appearance = Appearance124
        Me.UltraLabel130.Location = New System.Drawing.Point(6, 109)
        Me.UltraLabel130.Name = "UltraLabel130"
        Me.UltraLabel130.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel130.TabIndex = 130
        Me.UltraLabel130.Text = "а) Дел за резервниот фонд"
        Appearance125.TextHAlignAsString = "Left"
        Appearance125.TextVAlignAsString = "Middle"
        Me.UltraLabel131.Appearance = Appearance125
        Me.UltraLabel131.Location = New System.Drawing.Point(709, 265)
        Me.UltraLabel131.Name = "UltraLabel131"
        Me.UltraLabel131.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel131.TabIndex = 129
        Me.UltraLabel131.Text = "360"
        Appearance126.TextHAlignAsString = "Left"
        Appearance126.TextVAlignAsString = "Middle"
        Me.UltraLabel132.Appearance = Appearance126
        Me.UltraLabel132.Location = New System.Drawing.Point(8, 290)
        Me.UltraLabel132.Name = "UltraLabel132"
        Me.UltraLabel132.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel132.TabIndex = 133
        Me.UltraLabel132.Text = "Б. НЕПОКРИЕНИ РАСХОДИ - Загуба од поранешни години"
        Appearance127.TextHAlignAsString = "Left"
        Appearance127.TextVAlignAsString = "Middle"
        Me.UltraLabel133.Appearance = Appearance127
        Me.UltraLabel133.Location = New System.Drawing.Point(707, 83)
        Me.UltraLabel133.Name = "UltraLabel133"
        Me.UltraLabel133.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel133.TabIndex = 132
        Me.UltraLabel133.Text = "353"
        Appearance128.TextHAlignAsString = "Left"
        Appearance128.TextVAlignAsString = "Middle"
        Me.UltraLabel134.Appearance = Appearance128
        Me.UltraLabel134.Location = New System.Drawing.Point(6, 83)
        Me.UltraLabel134.Name = "UltraLabel134"
        Me.UltraLabel134.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel134.TabIndex = 131
        Me.UltraLabel134.Text = "б) Остаток од нето добивката за паспоредување (351 - 352)"
        Appearance129.TextHAlignAsString = "Left"
        Appearance129.TextVAlignAsString = "Middle"
        Me.UltraLabel135.Appearance = Appearance129
        Me.UltraLabel135.Location = New System.Drawing.Point(709, 239)
        Me.UltraLabel135.Name = "UltraLabel135"
        Me.UltraLabel135.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel135.TabIndex = 128
        Me.UltraLabel135.Text = "359"
        Appearance130.TextHAlignAsString = "Left"
        Appearance130.TextVAlignAsString = "Middle"
        Me.UltraLabel136.Appearance = Appearance130
        Me.UltraLabel136.Location = New System.Drawing.Point(707, 57)
        Me.UltraLabel136.Name = "UltraLabel136"
        Me.UltraLabel136.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel136.TabIndex = 124
        Me.UltraLabel136.Text = "352"
        Appearance131.TextHAlignAsString = "Left"
        Appearance131.TextVAlignAsString = "Middle"
        Me.UltraLabel137.Appearance = Appearance131
        Me.UltraLabel137.Location = New System.Drawing.Point(8, 264)
        Me.UltraLabel137.Name = "UltraLabel137"
        Me.UltraLabel137.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel137.TabIndex = 123
        Me.UltraLabel137.Text = "А. НЕПОКРИЕНИ РАСХОДИ - Загуба во тековната година"
        Appearance138.TextHAlignAsString = "Left"
        Appearance138.TextVAlignAsString = "Middle"
        Me.UltraLabel138.Appearance = Appearance138
        Me.UltraLabel138.Location = New System.Drawing.Point(709, 213)
        Me.UltraLabel138.Name = "UltraLabel138"
        Me.UltraLabel138.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel138.TabIndex = 122
        Me.UltraLabel138.Text = "358"
        Appearance139.TextHAlignAsString = "Left"
        Appearance139.TextVAlignAsString = "Middle"
        Me.UltraLabel139.Appearance = Appearance139
        Me.UltraLabel139.Location = New System.Drawing.Point(6, 57)
        Me.UltraLabel139.Name = "UltraLabel139"
        Me.UltraLabel139.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel139.TabIndex = 127
        Me.UltraLabel139.Text = "а) дел од вишокот - добивката за покривање на загуба од претходна година"
        Appearance140.TextHAlignAsString = "Left"
        Appearance140.TextVAlignAsString = "Middle"
        Me.UltraLabel140.Appearance = Appearance140
        Me.UltraLabel140.Location = New System.Drawing.Point(707, 31)
        Me.UltraLabel140.Name = "UltraLabel140"
        Me.UltraLabel140.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel140.TabIndex = 126
        Me.UltraLabel140.Text = " 351"
        Appearance141.TextHAlignAsString = "Left"
        Appearance141.TextVAlignAsString = "Middle"
        Me.UltraLabel141.Appearance = Appearance141
        Me.UltraLabel141.Location = New System.Drawing.Point(8, 238)
        Me.UltraLabel141.Name = "UltraLabel141"
        Me.UltraLabel141.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel141.TabIndex = 125
        Me.UltraLabel141.Text = "ѓ) нераспределен дел од вишокот на приходите"
        Appearance142.TextHAlignAsString = "Left"
        Appearance142.TextVAlignAsString = "Middle"
        Me.UltraLabel142.Appearance = Appearance142
        Me.UltraLabel142.Location = New System.Drawing.Point(6, 31)
        Me.UltraLabel142.Name = "UltraLabel142"
        Me.UltraLabel142.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel142.TabIndex = 134
        Me.UltraLabel142.Text = "А. ОСТВАРЕН НЕТО ВИШОК ДОБИВКА"
        Me.UltraTabPageControl7.Controls.Add(Me.UltraTabControl3)
        Me.UltraTabPageControl7.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl7.Name = "UltraTabPageControl7"
        Me.UltraTabPageControl7.Size = New System.Drawing.Size(962, 590)
        Me.UltraTabControl3.Controls.Add(Me.UltraTabSharedControlsPage3)
        Me.UltraTabControl3.Controls.Add(Me.UltraTabPageControl8)
        Me.UltraTabControl3.Controls.Add(Me.UltraTabPageControl9)
        Me.UltraTabControl3.Controls.Add(Me.UltraTabPageControl10)
        Me.UltraTabControl3.Controls.Add(Me.UltraTabPageControl11)
        Me.UltraTabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTabControl3.Location = New System.Drawing.Point(0, 0)
        Me.UltraTabControl3.Name = "UltraTabControl3"
        Me.UltraTabControl3.SharedControlsPage = Me.UltraTabSharedControlsPage3
        Me.UltraTabControl3.Size = New System.Drawing.Size(962, 590)
        Me.UltraTabControl3.TabIndex = 1
        UltraTab22.TabPage = Me.UltraTabPageControl8
        UltraTab22.Text = "Страна 1"
        UltraTab23.TabPage = Me.UltraTabPageControl9
        UltraTab23.Text = "Страна 2"
        UltraTab24.TabPage = Me.UltraTabPageControl10
        UltraTab24.Text = "Страна 3"
        UltraTab14.TabPage = Me.UltraTabPageControl11
        UltraTab14.Text = "Страна 4"
        Me.UltraTabControl3.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab22, UltraTab23, UltraTab24, UltraTab14})
        Me.UltraTabSharedControlsPage3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage3.Name = "UltraTabSharedControlsPage3"
        Me.UltraTabSharedControlsPage3.Size = New System.Drawing.Size(958, 563)
        Me.UltraTabPageControl12.Controls.Add(Me.UltraTabControl4)
        Me.UltraTabPageControl12.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl12.Name = "UltraTabPageControl12"
        Me.UltraTabPageControl12.Size = New System.Drawing.Size(962, 590)
        Me.UltraTabControl4.Controls.Add(Me.UltraTabSharedControlsPage4)
        Me.UltraTabControl4.Controls.Add(Me.UltraTabPageControl13)
        Me.UltraTabControl4.Controls.Add(Me.UltraTabPageControl14)
        Me.UltraTabControl4.Controls.Add(Me.UltraTabPageControl15)
        Me.UltraTabControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTabControl4.Location = New System.Drawing.Point(0, 0)
        Me.UltraTabControl4.Name = "UltraTabControl4"
        Me.UltraTabControl4.SharedControlsPage = Me.UltraTabSharedControlsPage4
        Me.UltraTabControl4.Size = New System.Drawing.Size(962, 590)
        Me.UltraTabControl4.TabIndex = 1
        UltraTab15.TabPage = Me.UltraTabPageControl13
        UltraTab15.Text = "Страна 1"
        UltraTab16.TabPage = Me.UltraTabPageControl14
        UltraTab16.Text = "Страна 2"
        UltraTab17.TabPage = Me.UltraTabPageControl15
        UltraTab17.Text = "Страна 3"
        Me.UltraTabControl4.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab15, UltraTab16, UltraTab17})
        Me.UltraTabSharedControlsPage4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage4.Name = "UltraTabSharedControlsPage4"
        Me.UltraTabSharedControlsPage4.Size = New System.Drawing.Size(958, 563)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel783)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel782)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel787)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel786)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel785)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel781)
        Me.UltraTabPageControl6.Controls.Add(Me.SPD_ID4)
        Me.UltraTabPageControl6.Controls.Add(Me.SPD_ID3)
        Me.UltraTabPageControl6.Controls.Add(Me.SPD_ID2)
        Me.UltraTabPageControl6.Controls.Add(Me.SPD_ID1)
        Me.UltraTabPageControl6.Controls.Add(Me.SPD_SHUMA4)
        Me.UltraTabPageControl6.Controls.Add(Me.SPD_SHUMA3)
        Me.UltraTabPageControl6.Controls.Add(Me.SPD_SHUMA2)
        Me.UltraTabPageControl6.Controls.Add(Me.SPD_SHUMA1)
        Me.UltraTabPageControl6.Controls.Add(Me.SPD_EMRI4)
        Me.UltraTabPageControl6.Controls.Add(Me.SPD_EMRI3)
        Me.UltraTabPageControl6.Controls.Add(Me.SPD_EMRI2)
        Me.UltraTabPageControl6.Controls.Add(Me.SPD_EMRI1)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(962, 590)
        Appearance132.TextHAlignAsString = "Center"
        Appearance132.TextVAlignAsString = "Middle"
        Me.UltraLabel783.Appearance = Appearance132
        Me.UltraLabel783.Location = New System.Drawing.Point(730, 17)
        Me.UltraLabel783.Name = "UltraLabel783"
        Me.UltraLabel783.Size = New System.Drawing.Size(166, 21)
        Me.UltraLabel783.TabIndex = 202
        Me.UltraLabel783.Text = "Остварени Приходи"
        Appearance133.TextHAlignAsString = "Center"
        Appearance133.TextVAlignAsString = "Middle"
        Me.UltraLabel782.Appearance = Appearance133
        Me.UltraLabel782.Location = New System.Drawing.Point(114, 18)
        Me.UltraLabel782.Name = "UltraLabel782"
        Me.UltraLabel782.Size = New System.Drawing.Size(610, 21)
        Me.UltraLabel782.TabIndex = 199
        Me.UltraLabel782.Text = "Назив"
        Appearance134.TextHAlignAsString = "Left"
        Appearance134.TextVAlignAsString = "Middle"
        Me.UltraLabel787.Appearance = Appearance134
        Me.UltraLabel787.Location = New System.Drawing.Point(8, 259)
        Me.UltraLabel787.Name = "UltraLabel787"
        Me.UltraLabel787.Size = New System.Drawing.Size(960, 21)
        Me.UltraLabel787.TabIndex = 200
        Me.UltraLabel787.Text = "3. Во колоната „Остварени приходи"" се внесува износот на остварени приходи по д" & _
            "ејности."
        Appearance135.TextHAlignAsString = "Left"
        Appearance135.TextVAlignAsString = "Middle"
        Me.UltraLabel786.Appearance = Appearance135
        Me.UltraLabel786.Location = New System.Drawing.Point(8, 232)
        Me.UltraLabel786.Name = "UltraLabel786"
        Me.UltraLabel786.Size = New System.Drawing.Size(960, 21)
        Me.UltraLabel786.TabIndex = 205
        Me.UltraLabel786.Text = "2. Во колоната „Назив"" се внесува описно називот на дејноста според НКД од која " & _
            "субјектот  остварува  приход."
        Appearance136.TextHAlignAsString = "Left"
        Appearance136.TextVAlignAsString = "Middle"
        Me.UltraLabel785.Appearance = Appearance136
        Me.UltraLabel785.Location = New System.Drawing.Point(8, 205)
        Me.UltraLabel785.Name = "UltraLabel785"
        Me.UltraLabel785.Size = New System.Drawing.Size(960, 21)
        Me.UltraLabel785.TabIndex = 206
        Me.UltraLabel785.Text = "1. Во колоната за „Класа"" се внесува нумеричка ознака за класа согласно НКД за д" & _
            "ејноста од која субјектот остварува приход. "
        Appearance137.TextHAlignAsString = "Center"
        Appearance137.TextVAlignAsString = "Middle"
        Me.UltraLabel781.Appearance = Appearance137
        Me.UltraLabel781.Location = New System.Drawing.Point(8, 18)
        Me.UltraLabel781.Name = "UltraLabel781"
        Me.UltraLabel781.Size = New System.Drawing.Size(100, 21)
        Me.UltraLabel781.TabIndex = 203
        Me.UltraLabel781.Text = "Класа"
        Me.SPD_ID4.Location = New System.Drawing.Point(8, 129)
        Me.SPD_ID4.Name = "SPD_ID4"
        Me.SPD_ID4.Size = New System.Drawing.Size(100, 24)
        Me.SPD_ID4.TabIndex = 197
        Me.SPD_ID3.Location = New System.Drawing.Point(8, 101)
        Me.SPD_ID3.Name = "SPD_ID3"
        Me.SPD_ID3.Size = New System.Drawing.Size(100, 24)
        Me.SPD_ID3.TabIndex = 198
        Me.SPD_ID2.Location = New System.Drawing.Point(8, 73)
        Me.SPD_ID2.Name = "SPD_ID2"
        Me.SPD_ID2.Size = New System.Drawing.Size(100, 24)
        Me.SPD_ID2.TabIndex = 195
        Me.SPD_ID1.Location = New System.Drawing.Point(8, 45)
        Me.SPD_ID1.Name = "SPD_ID1"
        Me.SPD_ID1.Size = New System.Drawing.Size(100, 24)
        Me.SPD_ID1.TabIndex = 196
        Me.SPD_SHUMA4.Location = New System.Drawing.Point(730, 129)
        Me.SPD_SHUMA4.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.SPD_SHUMA4.Name = "SPD_SHUMA4"
        Me.SPD_SHUMA4.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.SPD_SHUMA4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.SPD_SHUMA4.Size = New System.Drawing.Size(166, 24)
        Me.SPD_SHUMA4.TabIndex = 192
        Me.SPD_SHUMA3.Location = New System.Drawing.Point(730, 101)
        Me.SPD_SHUMA3.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.SPD_SHUMA3.Name = "SPD_SHUMA3"
        Me.SPD_SHUMA3.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.SPD_SHUMA3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.SPD_SHUMA3.Size = New System.Drawing.Size(166, 24)
        Me.SPD_SHUMA3.TabIndex = 191
        Me.SPD_SHUMA2.Location = New System.Drawing.Point(730, 73)
        Me.SPD_SHUMA2.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.SPD_SHUMA2.Name = "SPD_SHUMA2"
        Me.SPD_SHUMA2.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.SPD_SHUMA2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.SPD_SHUMA2.Size = New System.Drawing.Size(166, 24)
        Me.SPD_SHUMA2.TabIndex = 194
        Me.SPD_SHUMA1.Location = New System.Drawing.Point(730, 45)
        Me.SPD_SHUMA1.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.SPD_SHUMA1.Name = "SPD_SHUMA1"
        Me.SPD_SHUMA1.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.SPD_SHUMA1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.SPD_SHUMA1.Size = New System.Drawing.Size(166, 24)
        Me.SPD_SHUMA1.TabIndex = 193
        Me.SPD_EMRI4.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.SPD_EMRI4.Location = New System.Drawing.Point(114, 128)
        Me.SPD_EMRI4.Name = "SPD_EMRI4"
        Me.SPD_EMRI4.Size = New System.Drawing.Size(610, 25)
        Me.SPD_EMRI4.TabIndex = 188
        Me.SPD_EMRI3.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.SPD_EMRI3.Location = New System.Drawing.Point(114, 100)
        Me.SPD_EMRI3.Name = "SPD_EMRI3"
        Me.SPD_EMRI3.Size = New System.Drawing.Size(610, 25)
        Me.SPD_EMRI3.TabIndex = 187
        Me.SPD_EMRI2.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.SPD_EMRI2.Location = New System.Drawing.Point(114, 72)
        Me.SPD_EMRI2.Name = "SPD_EMRI2"
        Me.SPD_EMRI2.Size = New System.Drawing.Size(610, 25)
        Me.SPD_EMRI2.TabIndex = 190
        Me.SPD_EMRI1.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.SPD_EMRI1.Location = New System.Drawing.Point(114, 44)
        Me.SPD_EMRI1.Name = "SPD_EMRI1"
        Me.SPD_EMRI1.Size = New System.Drawing.Size(610, 25)
        Me.SPD_EMRI1.TabIndex = 189
        Me.UltraTabPageControl16.Controls.Add(Me.UltraTabControl5)
        Me.UltraTabPageControl16.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl16.Name = "UltraTabPageControl16"
        Me.UltraTabPageControl16.Size = New System.Drawing.Size(962, 590)
        Me.UltraTabControl5.Controls.Add(Me.UltraTabSharedControlsPage5)
        Me.UltraTabControl5.Controls.Add(Me.UltraTabPageControl23)
        Me.UltraTabControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTabControl5.Location = New System.Drawing.Point(0, 0)
        Me.UltraTabControl5.Name = "UltraTabControl5"
        Me.UltraTabControl5.SharedControlsPage = Me.UltraTabSharedControlsPage5
        Me.UltraTabControl5.Size = New System.Drawing.Size(962, 590)
        Me.UltraTabControl5.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.VisualStudio2005
        Me.UltraTabControl5.TabIndex = 6
        UltraTab18.TabPage = Me.UltraTabPageControl23
        UltraTab18.Text = "Даночен Биланс"
        Me.UltraTabControl5.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab18})
        Me.UltraTabControl5.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.VisualStudio
        Me.UltraTabSharedControlsPage5.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage5.Name = "UltraTabSharedControlsPage5"
        Me.UltraTabSharedControlsPage5.Size = New System.Drawing.Size(960, 568)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl5)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl6)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl7)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl12)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl16)
        Me.UltraTabControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UltraTabControl1.Location = New System.Drawing.Point(0, 70)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(966, 617)
        Me.UltraTabControl1.TabIndex = 0
        UltraTab19.TabPage = Me.UltraTabPageControl1
        UltraTab19.Text = "Биланс на Приходите и расходите"
        UltraTab20.TabPage = Me.UltraTabPageControl5
        UltraTab20.Text = "Белешка за распоредување на рез."
        UltraTab21.TabPage = Me.UltraTabPageControl7
        UltraTab21.Text = "Биланс на Состојба"
        UltraTab25.TabPage = Me.UltraTabPageControl12
        UltraTab25.Text = "Посебни Податоци"
        UltraTab28.TabPage = Me.UltraTabPageControl6
        UltraTab28.Text = "СПД"
        UltraTab29.TabPage = Me.UltraTabPageControl16
        UltraTab29.Text = "Даночен Биланс"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab19, UltraTab20, UltraTab21, UltraTab25, UltraTab28, UltraTab29})
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(962, 590)
        Me.UltraButton3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010QuickAccessButton
        Me.UltraButton3.Location = New System.Drawing.Point(135, 12)
        Me.UltraButton3.Name = "UltraButton3"
        Me.UltraButton3.Size = New System.Drawing.Size(117, 40)
        Me.UltraButton3.TabIndex = 13
        Me.UltraButton3.Text = "Закл. Лист"
        Me.UltraButton3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010QuickAccessButton
        Me.UltraButton1.Location = New System.Drawing.Point(12, 12)
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.Size = New System.Drawing.Size(117, 40)
        Me.UltraButton1.TabIndex = 12
        Me.UltraButton1.Text = "Затвори"
        Me.UltraButton1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010QuickAccessButton
        Me.UltraButton2.Location = New System.Drawing.Point(316, 12)
        Me.UltraButton2.Name = "UltraButton2"
        Me.UltraButton2.Size = New System.Drawing.Size(117, 40)
        Me.UltraButton2.TabIndex = 12
        Me.UltraButton2.Text = "Принт АОП"
        Me.UltraButton2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(966, 687)
        Me.Controls.Add(Me.UltraButton3)
        Me.Controls.Add(Me.UltraButton2)
        Me.Controls.Add(Me.UltraButton1)
        Me.Controls.Add(Me.UltraTabControl1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Fin_Bilans_Org_Formulari"
        Me.Text = "Годишна Сметка - Непрофитни Организации"
        Me.UltraTabPageControl24.ResumeLayout(False)
        Me.UltraTabPageControl24.PerformLayout()
        CType(Me.d16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d05, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
