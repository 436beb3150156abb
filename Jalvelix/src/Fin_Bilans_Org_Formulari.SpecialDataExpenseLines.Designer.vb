Partial Class Fin_Bilans_Org_Formulari
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Dim appearance186 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance187 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance188 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance189 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance190 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance191 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance192 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance193 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance194 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance195 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance196 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance197 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance198 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance199 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance200 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance201 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance202 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance203 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance204 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance205 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance206 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance207 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance208 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance209 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance210 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance211 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance212 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance213 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance214 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance215 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance216 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance217 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance218 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance219 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance220 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        'UltraLabel337
        '
        appearance186.TextHAlignAsString = "Left"
        appearance186.TextVAlignAsString = "Middle"
        Me.UltraLabel337.Appearance = appearance186
        Me.UltraLabel337.Location = New System.Drawing.Point(549, 106)
        Me.UltraLabel337.Name = "UltraLabel337"
        Me.UltraLabel337.Size = New System.Drawing.Size(149, 20)
        Me.UltraLabel337.TabIndex = 23
        Me.UltraLabel337.Text = " (002-009д-028д)"
        '
        'UltraLabel300
        '
        appearance187.TextHAlignAsString = "Left"
        appearance187.TextVAlignAsString = "Middle"
        Me.UltraLabel300.Appearance = appearance187
        Me.UltraLabel300.Location = New System.Drawing.Point(3, 106)
        Me.UltraLabel300.Name = "UltraLabel300"
        Me.UltraLabel300.Size = New System.Drawing.Size(540, 20)
        Me.UltraLabel300.TabIndex = 23
        Me.UltraLabel300.Text = " Патенти, лиценци, концесии, заштитни знаци и останати слични добра"
        '
        'UltraLabel301
        '
        appearance188.TextHAlignAsString = "Left"
        appearance188.TextVAlignAsString = "Middle"
        Me.UltraLabel301.Appearance = appearance188
        Me.UltraLabel301.Location = New System.Drawing.Point(706, 262)
        Me.UltraLabel301.Name = "UltraLabel301"
        Me.UltraLabel301.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel301.TabIndex = 22
        Me.UltraLabel301.Text = "608"
        '
        'UltraLabel315
        '
        appearance189.TextHAlignAsString = "Left"
        appearance189.TextVAlignAsString = "Middle"
        Me.UltraLabel315.Appearance = appearance189
        Me.UltraLabel315.Location = New System.Drawing.Point(551, 287)
        Me.UltraLabel315.Name = "UltraLabel315"
        Me.UltraLabel315.Size = New System.Drawing.Size(149, 20)
        Me.UltraLabel315.TabIndex = 27
        Me.UltraLabel315.Text = " (017д-019д-029д)"
        '
        'UltraLabel302
        '
        appearance190.TextHAlignAsString = "Left"
        appearance190.TextVAlignAsString = "Middle"
        Me.UltraLabel302.Appearance = appearance190
        Me.UltraLabel302.Location = New System.Drawing.Point(5, 262)
        Me.UltraLabel302.Name = "UltraLabel302"
        Me.UltraLabel302.Size = New System.Drawing.Size(540, 20)
        Me.UltraLabel302.TabIndex = 27
        Me.UltraLabel302.Text = " Превозни средства"
        '
        'UltraLabel303
        '
        appearance191.TextHAlignAsString = "Left"
        appearance191.TextVAlignAsString = "Middle"
        Me.UltraLabel303.Appearance = appearance191
        Me.UltraLabel303.Location = New System.Drawing.Point(704, 80)
        Me.UltraLabel303.Name = "UltraLabel303"
        Me.UltraLabel303.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel303.TabIndex = 26
        Me.UltraLabel303.Text = "602"
        '
        'UltraLabel310
        '
        appearance192.TextHAlignAsString = "Left"
        appearance192.TextVAlignAsString = "Middle"
        Me.UltraLabel310.Appearance = appearance192
        Me.UltraLabel310.Location = New System.Drawing.Point(549, 80)
        Me.UltraLabel310.Name = "UltraLabel310"
        Me.UltraLabel310.Size = New System.Drawing.Size(149, 20)
        Me.UltraLabel310.TabIndex = 25
        Me.UltraLabel310.Text = " (001-009д-028д)"
        '
        'UltraLabel304
        '
        appearance193.TextHAlignAsString = "Left"
        appearance193.TextVAlignAsString = "Middle"
        Me.UltraLabel304.Appearance = appearance193
        Me.UltraLabel304.Location = New System.Drawing.Point(3, 80)
        Me.UltraLabel304.Name = "UltraLabel304"
        Me.UltraLabel304.Size = New System.Drawing.Size(540, 20)
        Me.UltraLabel304.TabIndex = 25
        Me.UltraLabel304.Text = " Издатоци за истражувања и развој"
        '
        'UltraLabel305
        '
        appearance194.TextHAlignAsString = "Left"
        appearance194.TextVAlignAsString = "Middle"
        Me.UltraLabel305.Appearance = appearance194
        Me.UltraLabel305.Location = New System.Drawing.Point(706, 236)
        Me.UltraLabel305.Name = "UltraLabel305"
        Me.UltraLabel305.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel305.TabIndex = 21
        Me.UltraLabel305.Text = "607"
        '
        'UltraLabel306
        '
        appearance195.TextHAlignAsString = "Left"
        appearance195.TextVAlignAsString = "Middle"
        Me.UltraLabel306.Appearance = appearance195
        Me.UltraLabel306.Location = New System.Drawing.Point(704, 54)
        Me.UltraLabel306.Name = "UltraLabel306"
        Me.UltraLabel306.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel306.TabIndex = 17
        Me.UltraLabel306.Text = "601"
        '
        'UltraLabel296
        '
        appearance196.TextHAlignAsString = "Left"
        appearance196.TextVAlignAsString = "Middle"
        Me.UltraLabel296.Appearance = appearance196
        Me.UltraLabel296.Location = New System.Drawing.Point(551, 261)
        Me.UltraLabel296.Name = "UltraLabel296"
        Me.UltraLabel296.Size = New System.Drawing.Size(149, 20)
        Me.UltraLabel296.TabIndex = 16
        Me.UltraLabel296.Text = " (016-019д-029д)"
        '
        'UltraLabel307
        '
        appearance197.TextHAlignAsString = "Left"
        appearance197.TextVAlignAsString = "Middle"
        Me.UltraLabel307.Appearance = appearance197
        Me.UltraLabel307.Location = New System.Drawing.Point(5, 236)
        Me.UltraLabel307.Name = "UltraLabel307"
        Me.UltraLabel307.Size = New System.Drawing.Size(540, 20)
        Me.UltraLabel307.TabIndex = 16
        Me.UltraLabel307.Text = " Шуми"
        '
        'UltraLabel308
        '
        appearance198.TextHAlignAsString = "Left"
        appearance198.TextVAlignAsString = "Middle"
        Me.UltraLabel308.Appearance = appearance198
        Me.UltraLabel308.Location = New System.Drawing.Point(706, 210)
        Me.UltraLabel308.Name = "UltraLabel308"
        Me.UltraLabel308.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel308.TabIndex = 15
        Me.UltraLabel308.Text = "606"
        '
        'UltraLabel281
        '
        appearance199.TextHAlignAsString = "Left"
        appearance199.TextVAlignAsString = "Middle"
        Me.UltraLabel281.Appearance = appearance199
        Me.UltraLabel281.Location = New System.Drawing.Point(549, 54)
        Me.UltraLabel281.Name = "UltraLabel281"
        Me.UltraLabel281.Size = New System.Drawing.Size(149, 20)
        Me.UltraLabel281.TabIndex = 20
        Me.UltraLabel281.Text = "(000-009д-028д)"
        '
        'UltraLabel309
        '
        appearance200.TextHAlignAsString = "Left"
        appearance200.TextVAlignAsString = "Middle"
        Me.UltraLabel309.Appearance = appearance200
        Me.UltraLabel309.Location = New System.Drawing.Point(3, 54)
        Me.UltraLabel309.Name = "UltraLabel309"
        Me.UltraLabel309.Size = New System.Drawing.Size(540, 20)
        Me.UltraLabel309.TabIndex = 20
        Me.UltraLabel309.Text = " Основачки издатоци"
        '
        'UltraLabel279
        '
        appearance201.TextHAlignAsString = "Left"
        appearance201.TextVAlignAsString = "Middle"
        Me.UltraLabel279.Appearance = appearance201
        Me.UltraLabel279.Location = New System.Drawing.Point(551, 235)
        Me.UltraLabel279.Name = "UltraLabel279"
        Me.UltraLabel279.Size = New System.Drawing.Size(149, 20)
        Me.UltraLabel279.TabIndex = 18
        Me.UltraLabel279.Text = " (010д-019д-029д)"
        '
        'UltraLabel311
        '
        appearance202.TextHAlignAsString = "Left"
        appearance202.TextVAlignAsString = "Middle"
        Me.UltraLabel311.Appearance = appearance202
        Me.UltraLabel311.Location = New System.Drawing.Point(5, 210)
        Me.UltraLabel311.Name = "UltraLabel311"
        Me.UltraLabel311.Size = New System.Drawing.Size(540, 20)
        Me.UltraLabel311.TabIndex = 18
        Me.UltraLabel311.Text = " Земјишта "
        '
        'UltraLabel413
        '
        appearance203.TextHAlignAsString = "Left"
        appearance203.TextVAlignAsString = "Middle"
        Me.UltraLabel413.Appearance = appearance203
        Me.UltraLabel413.Location = New System.Drawing.Point(3, 3)
        Me.UltraLabel413.Name = "UltraLabel413"
        Me.UltraLabel413.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel413.TabIndex = 28
        '
        'UltraLabel312
        '
        appearance204.TextHAlignAsString = "Left"
        appearance204.TextVAlignAsString = "Middle"
        Me.UltraLabel312.Appearance = appearance204
        Me.UltraLabel312.Location = New System.Drawing.Point(3, 28)
        Me.UltraLabel312.Name = "UltraLabel312"
        Me.UltraLabel312.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel312.TabIndex = 28
        Me.UltraLabel312.Text = " А.НЕМАТЕРИЈАЛНИ СРЕДСТВА "
        '
        'UltraTabPageControl14
        '
        Me.UltraTabPageControl14.Controls.Add(Me.c628)
        Me.UltraTabPageControl14.Controls.Add(Me.c627)
        Me.UltraTabPageControl14.Controls.Add(Me.c626)
        Me.UltraTabPageControl14.Controls.Add(Me.c625)
        Me.UltraTabPageControl14.Controls.Add(Me.c624)
        Me.UltraTabPageControl14.Controls.Add(Me.c623)
        Me.UltraTabPageControl14.Controls.Add(Me.c622)
        Me.UltraTabPageControl14.Controls.Add(Me.c621)
        Me.UltraTabPageControl14.Controls.Add(Me.c620)
        Me.UltraTabPageControl14.Controls.Add(Me.c619)
        Me.UltraTabPageControl14.Controls.Add(Me.c618)
        Me.UltraTabPageControl14.Controls.Add(Me.c617)
        Me.UltraTabPageControl14.Controls.Add(Me.c616)
        Me.UltraTabPageControl14.Controls.Add(Me.c615)
        Me.UltraTabPageControl14.Controls.Add(Me.pp628)
        Me.UltraTabPageControl14.Controls.Add(Me.pp624)
        Me.UltraTabPageControl14.Controls.Add(Me.pp627)
        Me.UltraTabPageControl14.Controls.Add(Me.pp623)
        Me.UltraTabPageControl14.Controls.Add(Me.pp626)
        Me.UltraTabPageControl14.Controls.Add(Me.pp622)
        Me.UltraTabPageControl14.Controls.Add(Me.pp625)
        Me.UltraTabPageControl14.Controls.Add(Me.pp621)
        Me.UltraTabPageControl14.Controls.Add(Me.pp620)
        Me.UltraTabPageControl14.Controls.Add(Me.pp619)
        Me.UltraTabPageControl14.Controls.Add(Me.pp618)
        Me.UltraTabPageControl14.Controls.Add(Me.pp617)
        Me.UltraTabPageControl14.Controls.Add(Me.pp616)
        Me.UltraTabPageControl14.Controls.Add(Me.pp615)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel398)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel313)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel397)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel314)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel396)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel316)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel317)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel395)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel318)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel319)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel320)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel394)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel321)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel322)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel393)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel323)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel324)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel392)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel325)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel326)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel391)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel327)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel328)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel390)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel329)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel330)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel389)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel331)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel332)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel388)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel333)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel334)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel335)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel387)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel336)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel386)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel338)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel339)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel385)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel340)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel341)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel384)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel343)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel344)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel383)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel345)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel346)
        Me.UltraTabPageControl14.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl14.Name = "UltraTabPageControl14"
        Me.UltraTabPageControl14.Size = New System.Drawing.Size(958, 563)
        '
        'c628
        '
        Me.c628.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.c628.Location = New System.Drawing.Point(637, 436)
        Me.c628.Name = "c628"
        Me.c628.Size = New System.Drawing.Size(81, 25)
        Me.c628.TabIndex = 191
        '
        'c627
        '
        Me.c627.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.c627.Location = New System.Drawing.Point(637, 409)
        Me.c627.Name = "c627"
        Me.c627.Size = New System.Drawing.Size(81, 25)
        Me.c627.TabIndex = 191
        '
        'c626
        '
        Me.c626.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.c626.Location = New System.Drawing.Point(637, 383)
        Me.c626.Name = "c626"
        Me.c626.Size = New System.Drawing.Size(81, 25)
        Me.c626.TabIndex = 191
        '
        'c625
        '
        Me.c625.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.c625.Location = New System.Drawing.Point(637, 357)
        Me.c625.Name = "c625"
        Me.c625.Size = New System.Drawing.Size(81, 25)
        Me.c625.TabIndex = 191
        '
        'c624
        '
        Me.c624.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.c624.Location = New System.Drawing.Point(637, 306)
        Me.c624.Name = "c624"
        Me.c624.Size = New System.Drawing.Size(81, 25)
        Me.c624.TabIndex = 191
        '
        'c623
        '
        Me.c623.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.c623.Location = New System.Drawing.Point(637, 281)
        Me.c623.Name = "c623"
        Me.c623.Size = New System.Drawing.Size(81, 25)
        Me.c623.TabIndex = 191
        '
        'c622
        '
        Me.c622.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.c622.Location = New System.Drawing.Point(637, 256)
        Me.c622.Name = "c622"
        Me.c622.Size = New System.Drawing.Size(81, 25)
        Me.c622.TabIndex = 191
        '
        'c621
        '
        Me.c621.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.c621.Location = New System.Drawing.Point(637, 202)
        Me.c621.Name = "c621"
        Me.c621.Size = New System.Drawing.Size(81, 25)
        Me.c621.TabIndex = 191
        '
        'c620
        '
        Me.c620.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.c620.Location = New System.Drawing.Point(637, 178)
        Me.c620.Name = "c620"
        Me.c620.Size = New System.Drawing.Size(81, 25)
        Me.c620.TabIndex = 191
        '
        'c619
        '
        Me.c619.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.c619.Location = New System.Drawing.Point(637, 151)
        Me.c619.Name = "c619"
        Me.c619.Size = New System.Drawing.Size(81, 25)
        Me.c619.TabIndex = 191
        '
        'c618
        '
        Me.c618.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.c618.Location = New System.Drawing.Point(637, 124)
        Me.c618.Name = "c618"
        Me.c618.Size = New System.Drawing.Size(81, 25)
        Me.c618.TabIndex = 191
        '
        'c617
        '
        Me.c617.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.c617.Location = New System.Drawing.Point(637, 99)
        Me.c617.Name = "c617"
        Me.c617.Size = New System.Drawing.Size(81, 25)
        Me.c617.TabIndex = 191
        '
        'c616
        '
        Me.c616.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.c616.Location = New System.Drawing.Point(637, 74)
        Me.c616.Name = "c616"
        Me.c616.Size = New System.Drawing.Size(81, 25)
        Me.c616.TabIndex = 191
        '
        'c615
        '
        Me.c615.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.c615.Location = New System.Drawing.Point(637, 47)
        Me.c615.Name = "c615"
        Me.c615.Size = New System.Drawing.Size(81, 25)
        Me.c615.TabIndex = 191
        '
        'pp628
        '
        Me.pp628.Location = New System.Drawing.Point(767, 437)
        Me.pp628.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp628.Name = "pp628"
        Me.pp628.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp628.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp628.Size = New System.Drawing.Size(128, 24)
        Me.pp628.TabIndex = 96
        '
        'pp624
        '
        Me.pp624.Location = New System.Drawing.Point(767, 307)
        Me.pp624.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp624.Name = "pp624"
        Me.pp624.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp624.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp624.Size = New System.Drawing.Size(128, 24)
        Me.pp624.TabIndex = 99
        '
        'pp627
        '
        Me.pp627.Location = New System.Drawing.Point(767, 412)
        Me.pp627.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp627.Name = "pp627"
        Me.pp627.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp627.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp627.Size = New System.Drawing.Size(128, 24)
        Me.pp627.TabIndex = 98
        '
        'pp623
        '
        Me.pp623.Location = New System.Drawing.Point(767, 282)
        Me.pp623.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp623.Name = "pp623"
        Me.pp623.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp623.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp623.Size = New System.Drawing.Size(128, 24)
        Me.pp623.TabIndex = 93
        '
        'pp626
        '
        Me.pp626.Location = New System.Drawing.Point(767, 386)
        Me.pp626.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp626.Name = "pp626"
        Me.pp626.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp626.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp626.Size = New System.Drawing.Size(128, 24)
        Me.pp626.TabIndex = 92
        '
        'pp622
        '
        Me.pp622.Location = New System.Drawing.Point(767, 256)
        Me.pp622.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp622.Name = "pp622"
        Me.pp622.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp622.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp622.Size = New System.Drawing.Size(128, 24)
        Me.pp622.TabIndex = 95
        '
        'pp625
        '
        Me.pp625.Location = New System.Drawing.Point(767, 360)
        Me.pp625.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp625.Name = "pp625"
        Me.pp625.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp625.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp625.Size = New System.Drawing.Size(128, 24)
        Me.pp625.TabIndex = 94
        '
        'pp621
        '
        Me.pp621.Location = New System.Drawing.Point(767, 204)
        Me.pp621.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp621.Name = "pp621"
        Me.pp621.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp621.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp621.Size = New System.Drawing.Size(128, 24)
        Me.pp621.TabIndex = 107
        '
        'pp620
        '
        Me.pp620.Location = New System.Drawing.Point(767, 178)
        Me.pp620.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp620.Name = "pp620"
        Me.pp620.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp620.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp620.Size = New System.Drawing.Size(128, 24)
        Me.pp620.TabIndex = 106
        '
        'pp619
        '
        Me.pp619.Location = New System.Drawing.Point(767, 152)
        Me.pp619.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp619.Name = "pp619"
        Me.pp619.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp619.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp619.Size = New System.Drawing.Size(128, 24)
        Me.pp619.TabIndex = 109
        '
        'pp618
        '
        Me.pp618.Location = New System.Drawing.Point(767, 126)
        Me.pp618.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp618.Name = "pp618"
        Me.pp618.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp618.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp618.Size = New System.Drawing.Size(128, 24)
        Me.pp618.TabIndex = 108
        '
        'pp617
        '
        Me.pp617.Location = New System.Drawing.Point(767, 100)
        Me.pp617.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp617.Name = "pp617"
        Me.pp617.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp617.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp617.Size = New System.Drawing.Size(128, 24)
        Me.pp617.TabIndex = 105
        '
        'pp616
        '
        Me.pp616.Location = New System.Drawing.Point(767, 74)
        Me.pp616.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp616.Name = "pp616"
        Me.pp616.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp616.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp616.Size = New System.Drawing.Size(128, 24)
        Me.pp616.TabIndex = 102
        '
        'pp615
        '
        Me.pp615.Location = New System.Drawing.Point(767, 48)
        Me.pp615.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp615.Name = "pp615"
        Me.pp615.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp615.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp615.Size = New System.Drawing.Size(128, 24)
        Me.pp615.TabIndex = 101
        '
        'UltraLabel398
        '
        appearance205.TextHAlignAsString = "Left"
        appearance205.TextVAlignAsString = "Middle"
        Me.UltraLabel398.Appearance = appearance205
        Me.UltraLabel398.Location = New System.Drawing.Point(591, 439)
        Me.UltraLabel398.Name = "UltraLabel398"
        Me.UltraLabel398.Size = New System.Drawing.Size(42, 20)
        Me.UltraLabel398.TabIndex = 84
        Me.UltraLabel398.Text = " 461д"
        '
        'UltraLabel313
        '
        appearance206.TextHAlignAsString = "Left"
        appearance206.TextVAlignAsString = "Middle"
        Me.UltraLabel313.Appearance = appearance206
        Me.UltraLabel313.Location = New System.Drawing.Point(5, 436)
        Me.UltraLabel313.Name = "UltraLabel313"
        Me.UltraLabel313.Size = New System.Drawing.Size(580, 20)
        Me.UltraLabel313.TabIndex = 84
        Me.UltraLabel313.Text = " Надомести на плати (< или = на АОП 232 од БПР)"
        '
        'UltraLabel397
        '
        appearance207.TextHAlignAsString = "Left"
        appearance207.TextVAlignAsString = "Middle"
        Me.UltraLabel397.Appearance = appearance207
        Me.UltraLabel397.Location = New System.Drawing.Point(591, 414)
        Me.UltraLabel397.Name = "UltraLabel397"
        Me.UltraLabel397.Size = New System.Drawing.Size(42, 20)
        Me.UltraLabel397.TabIndex = 85
        Me.UltraLabel397.Text = " 460д"
        '
        'UltraLabel314
        '
        appearance208.TextHAlignAsString = "Left"
        appearance208.TextVAlignAsString = "Middle"
        Me.UltraLabel314.Appearance = appearance208
        Me.UltraLabel314.Location = New System.Drawing.Point(5, 411)
        Me.UltraLabel314.Name = "UltraLabel314"
        Me.UltraLabel314.Size = New System.Drawing.Size(580, 20)
        Me.UltraLabel314.TabIndex = 85
        Me.UltraLabel314.Text = " Даноци на плати (< или = на АОП 231 од БПР)"
        '
        'UltraLabel396
        '
        appearance209.TextHAlignAsString = "Left"
        appearance209.TextVAlignAsString = "Middle"
        Me.UltraLabel396.Appearance = appearance209
        Me.UltraLabel396.Location = New System.Drawing.Point(591, 310)
        Me.UltraLabel396.Name = "UltraLabel396"
        Me.UltraLabel396.Size = New System.Drawing.Size(42, 20)
        Me.UltraLabel396.TabIndex = 82
        Me.UltraLabel396.Text = " 455д"
        '
        'UltraLabel316
        '
        appearance210.TextHAlignAsString = "Left"
        appearance210.TextVAlignAsString = "Middle"
        Me.UltraLabel316.Appearance = appearance210
        Me.UltraLabel316.Location = New System.Drawing.Point(5, 307)
        Me.UltraLabel316.Name = "UltraLabel316"
        Me.UltraLabel316.Size = New System.Drawing.Size(580, 20)
        Me.UltraLabel316.TabIndex = 82
        Me.UltraLabel316.Text = "Други помошти и давања во добра и услуги (< или = на АОП 229 од БПР)"
        '
        'UltraLabel317
        '
        appearance211.TextHAlignAsString = "Left"
        appearance211.TextVAlignAsString = "Middle"
        Me.UltraLabel317.Appearance = appearance211
        Me.UltraLabel317.Location = New System.Drawing.Point(724, 153)
        Me.UltraLabel317.Name = "UltraLabel317"
        Me.UltraLabel317.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel317.TabIndex = 86
        Me.UltraLabel317.Text = "619"
        '
        'UltraLabel395
        '
        appearance212.TextHAlignAsString = "Left"
        appearance212.TextVAlignAsString = "Middle"
        Me.UltraLabel395.Appearance = appearance212
        Me.UltraLabel395.Location = New System.Drawing.Point(589, 155)
        Me.UltraLabel395.Name = "UltraLabel395"
        Me.UltraLabel395.Size = New System.Drawing.Size(42, 20)
        Me.UltraLabel395.TabIndex = 89
        Me.UltraLabel395.Text = " 414д"
        '
        'UltraLabel318
        '
        appearance213.TextHAlignAsString = "Left"
        appearance213.TextVAlignAsString = "Middle"
        Me.UltraLabel318.Appearance = appearance213
        Me.UltraLabel318.Location = New System.Drawing.Point(3, 152)
        Me.UltraLabel318.Name = "UltraLabel318"
        Me.UltraLabel318.Size = New System.Drawing.Size(580, 20)
        Me.UltraLabel318.TabIndex = 89
        Me.UltraLabel318.Text = " Јубилејни награди (< или = на АОП 216 од БПР)"
        '
        'UltraLabel319
        '
        appearance214.TextHAlignAsString = "Left"
        appearance214.TextVAlignAsString = "Middle"
        Me.UltraLabel319.Appearance = appearance214
        Me.UltraLabel319.Location = New System.Drawing.Point(726, 437)
        Me.UltraLabel319.Name = "UltraLabel319"
        Me.UltraLabel319.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel319.TabIndex = 91
        Me.UltraLabel319.Text = "628"
        '
        'UltraLabel320
        '
        appearance215.TextHAlignAsString = "Left"
        appearance215.TextVAlignAsString = "Middle"
        Me.UltraLabel320.Appearance = appearance215
        Me.UltraLabel320.Location = New System.Drawing.Point(724, 412)
        Me.UltraLabel320.Name = "UltraLabel320"
        Me.UltraLabel320.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel320.TabIndex = 90
        Me.UltraLabel320.Text = "627"
        '
        'UltraLabel394
        '
        appearance216.TextHAlignAsString = "Left"
        appearance216.TextVAlignAsString = "Middle"
        Me.UltraLabel394.Appearance = appearance216
        Me.UltraLabel394.Location = New System.Drawing.Point(591, 388)
        Me.UltraLabel394.Name = "UltraLabel394"
        Me.UltraLabel394.Size = New System.Drawing.Size(42, 20)
        Me.UltraLabel394.TabIndex = 87
        Me.UltraLabel394.Text = " 460д"
        '
        'UltraLabel321
        '
        appearance217.TextHAlignAsString = "Left"
        appearance217.TextVAlignAsString = "Middle"
        Me.UltraLabel321.Appearance = appearance217
        Me.UltraLabel321.Location = New System.Drawing.Point(5, 385)
        Me.UltraLabel321.Name = "UltraLabel321"
        Me.UltraLabel321.Size = New System.Drawing.Size(580, 20)
        Me.UltraLabel321.TabIndex = 87
        Me.UltraLabel321.Text = " Придонеси на плати (< или = на АОП 231 од БПР)"
        '
        'UltraLabel322
        '
        appearance218.TextHAlignAsString = "Left"
        appearance218.TextVAlignAsString = "Middle"
        Me.UltraLabel322.Appearance = appearance218
        Me.UltraLabel322.Location = New System.Drawing.Point(726, 309)
        Me.UltraLabel322.Name = "UltraLabel322"
        Me.UltraLabel322.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel322.TabIndex = 88
        Me.UltraLabel322.Text = "624"
        '
        'UltraLabel393
        '
        appearance219.TextHAlignAsString = "Left"
        appearance219.TextVAlignAsString = "Middle"
        Me.UltraLabel393.Appearance = appearance219
        Me.UltraLabel393.Location = New System.Drawing.Point(591, 284)
        Me.UltraLabel393.Name = "UltraLabel393"
        Me.UltraLabel393.Size = New System.Drawing.Size(42, 20)
        Me.UltraLabel393.TabIndex = 83
        Me.UltraLabel393.Text = " 451д"
        '
        'UltraLabel323
        '
        appearance220.TextHAlignAsString = "Left"
        appearance220.TextVAlignAsString = "Middle"
        Me.UltraLabel323.Appearance = appearance220
    End Sub


End Class
