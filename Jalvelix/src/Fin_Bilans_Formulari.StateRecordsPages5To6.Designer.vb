Partial Class Fin_Bilans_Formulari
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart27()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance236 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance237 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance238 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance239 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance240 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance241 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance242 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance243 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance244 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance245 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance246 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance247 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance248 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance264 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance265 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance266 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance268 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance249 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance250 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance251 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance252 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance253 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance254 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance255 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance256 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance257 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance258 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance259 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance260 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance261 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance262 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance263 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance272 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance273 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance274 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance267 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance269 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance270 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance271 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance275 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance276 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance277 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'ppp685
        '
        Me.ppp685.Location = New System.Drawing.Point(623, 139)
        Me.ppp685.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp685.Name = "ppp685"
        Me.ppp685.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.ppp685.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp685.Size = New System.Drawing.Size(152, 21)
        Me.ppp685.TabIndex = 4
        '
        'pp685
        '
        Me.pp685.Location = New System.Drawing.Point(824, 140)
        Me.pp685.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp685.Name = "pp685"
        Me.pp685.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pp685.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp685.Size = New System.Drawing.Size(152, 21)
        Me.pp685.TabIndex = 25
        '
        'ppp684
        '
        Me.ppp684.Location = New System.Drawing.Point(623, 113)
        Me.ppp684.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp684.Name = "ppp684"
        Me.ppp684.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.ppp684.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp684.Size = New System.Drawing.Size(152, 21)
        Me.ppp684.TabIndex = 3
        '
        'pp684
        '
        Me.pp684.Location = New System.Drawing.Point(824, 114)
        Me.pp684.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp684.Name = "pp684"
        Me.pp684.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pp684.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp684.Size = New System.Drawing.Size(152, 21)
        Me.pp684.TabIndex = 24
        '
        'ppp683
        '
        Me.ppp683.Location = New System.Drawing.Point(623, 87)
        Me.ppp683.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp683.Name = "ppp683"
        Me.ppp683.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.ppp683.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp683.Size = New System.Drawing.Size(152, 21)
        Me.ppp683.TabIndex = 2
        '
        'pp683
        '
        Me.pp683.Location = New System.Drawing.Point(824, 88)
        Me.pp683.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp683.Name = "pp683"
        Me.pp683.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pp683.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp683.Size = New System.Drawing.Size(152, 21)
        Me.pp683.TabIndex = 23
        '
        'ppp682
        '
        Me.ppp682.Location = New System.Drawing.Point(623, 61)
        Me.ppp682.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp682.Name = "ppp682"
        Me.ppp682.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.ppp682.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp682.Size = New System.Drawing.Size(152, 21)
        Me.ppp682.TabIndex = 1
        '
        'pp682
        '
        Me.pp682.Location = New System.Drawing.Point(824, 62)
        Me.pp682.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp682.Name = "pp682"
        Me.pp682.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pp682.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp682.Size = New System.Drawing.Size(152, 21)
        Me.pp682.TabIndex = 22
        '
        'ppp681
        '
        Me.ppp681.Location = New System.Drawing.Point(623, 36)
        Me.ppp681.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp681.Name = "ppp681"
        Me.ppp681.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.ppp681.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp681.Size = New System.Drawing.Size(152, 21)
        Me.ppp681.TabIndex = 0
        '
        'pp681
        '
        Me.pp681.Location = New System.Drawing.Point(824, 37)
        Me.pp681.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp681.Name = "pp681"
        Me.pp681.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pp681.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp681.Size = New System.Drawing.Size(152, 21)
        Me.pp681.TabIndex = 21
        '
        'UltraLabel568
        '
        Appearance4.TextHAlignAsString = "Left"
        Appearance4.TextVAlignAsString = "Middle"
        Me.UltraLabel568.Appearance = Appearance4
        Me.UltraLabel568.Location = New System.Drawing.Point(781, 558)
        Me.UltraLabel568.Name = "UltraLabel568"
        Me.UltraLabel568.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel568.TabIndex = 224
        Me.UltraLabel568.Text = "701"
        '
        'UltraLabel570
        '
        Appearance236.TextHAlignAsString = "Left"
        Appearance236.TextVAlignAsString = "Middle"
        Me.UltraLabel570.Appearance = Appearance236
        Me.UltraLabel570.Location = New System.Drawing.Point(781, 531)
        Me.UltraLabel570.Name = "UltraLabel570"
        Me.UltraLabel570.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel570.TabIndex = 223
        Me.UltraLabel570.Text = "700"
        '
        'UltraLabel572
        '
        Appearance237.TextHAlignAsString = "Left"
        Appearance237.TextVAlignAsString = "Middle"
        Me.UltraLabel572.Appearance = Appearance237
        Me.UltraLabel572.Location = New System.Drawing.Point(781, 505)
        Me.UltraLabel572.Name = "UltraLabel572"
        Me.UltraLabel572.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel572.TabIndex = 231
        Me.UltraLabel572.Text = "699"
        '
        'UltraLabel574
        '
        Appearance238.TextHAlignAsString = "Left"
        Appearance238.TextVAlignAsString = "Middle"
        Me.UltraLabel574.Appearance = Appearance238
        Me.UltraLabel574.Location = New System.Drawing.Point(783, 401)
        Me.UltraLabel574.Name = "UltraLabel574"
        Me.UltraLabel574.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel574.TabIndex = 230
        Me.UltraLabel574.Text = "695"
        '
        'UltraLabel576
        '
        Appearance239.TextHAlignAsString = "Left"
        Appearance239.TextVAlignAsString = "Middle"
        Me.UltraLabel576.Appearance = Appearance239
        Me.UltraLabel576.Location = New System.Drawing.Point(781, 219)
        Me.UltraLabel576.Name = "UltraLabel576"
        Me.UltraLabel576.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel576.TabIndex = 229
        Me.UltraLabel576.Text = "688"
        '
        'UltraLabel578
        '
        Appearance240.TextHAlignAsString = "Left"
        Appearance240.TextVAlignAsString = "Middle"
        Me.UltraLabel578.Appearance = Appearance240
        Me.UltraLabel578.Location = New System.Drawing.Point(781, 479)
        Me.UltraLabel578.Name = "UltraLabel578"
        Me.UltraLabel578.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel578.TabIndex = 200
        Me.UltraLabel578.Text = "698"
        '
        'UltraLabel580
        '
        Appearance241.TextHAlignAsString = "Left"
        Appearance241.TextVAlignAsString = "Middle"
        Me.UltraLabel580.Appearance = Appearance241
        Me.UltraLabel580.Location = New System.Drawing.Point(783, 375)
        Me.UltraLabel580.Name = "UltraLabel580"
        Me.UltraLabel580.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel580.TabIndex = 202
        Me.UltraLabel580.Text = "694"
        '
        'UltraLabel582
        '
        Appearance242.TextHAlignAsString = "Left"
        Appearance242.TextVAlignAsString = "Middle"
        Me.UltraLabel582.Appearance = Appearance242
        Me.UltraLabel582.Location = New System.Drawing.Point(781, 193)
        Me.UltraLabel582.Name = "UltraLabel582"
        Me.UltraLabel582.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel582.TabIndex = 204
        Me.UltraLabel582.Text = "687"
        '
        'UltraLabel584
        '
        Appearance243.TextHAlignAsString = "Left"
        Appearance243.TextVAlignAsString = "Middle"
        Me.UltraLabel584.Appearance = Appearance243
        Me.UltraLabel584.Location = New System.Drawing.Point(781, 453)
        Me.UltraLabel584.Name = "UltraLabel584"
        Me.UltraLabel584.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel584.TabIndex = 198
        Me.UltraLabel584.Text = "697"
        '
        'UltraLabel586
        '
        Appearance244.TextHAlignAsString = "Left"
        Appearance244.TextVAlignAsString = "Middle"
        Me.UltraLabel586.Appearance = Appearance244
        Me.UltraLabel586.Location = New System.Drawing.Point(783, 349)
        Me.UltraLabel586.Name = "UltraLabel586"
        Me.UltraLabel586.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel586.TabIndex = 192
        Me.UltraLabel586.Text = "693"
        '
        'UltraLabel588
        '
        Appearance245.TextHAlignAsString = "Left"
        Appearance245.TextVAlignAsString = "Middle"
        Me.UltraLabel588.Appearance = Appearance245
        Me.UltraLabel588.Location = New System.Drawing.Point(781, 167)
        Me.UltraLabel588.Name = "UltraLabel588"
        Me.UltraLabel588.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel588.TabIndex = 194
        Me.UltraLabel588.Text = "686"
        '
        'UltraLabel590
        '
        Appearance246.TextHAlignAsString = "Left"
        Appearance246.TextVAlignAsString = "Middle"
        Me.UltraLabel590.Appearance = Appearance246
        Me.UltraLabel590.Location = New System.Drawing.Point(781, 427)
        Me.UltraLabel590.Name = "UltraLabel590"
        Me.UltraLabel590.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel590.TabIndex = 196
        Me.UltraLabel590.Text = "696"
        '
        'UltraLabel592
        '
        Appearance247.TextHAlignAsString = "Left"
        Appearance247.TextVAlignAsString = "Middle"
        Me.UltraLabel592.Appearance = Appearance247
        Me.UltraLabel592.Location = New System.Drawing.Point(783, 323)
        Me.UltraLabel592.Name = "UltraLabel592"
        Me.UltraLabel592.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel592.TabIndex = 206
        Me.UltraLabel592.Text = "692"
        '
        'UltraLabel594
        '
        Appearance248.TextHAlignAsString = "Left"
        Appearance248.TextVAlignAsString = "Middle"
        Me.UltraLabel594.Appearance = Appearance248
        Me.UltraLabel594.Location = New System.Drawing.Point(781, 140)
        Me.UltraLabel594.Name = "UltraLabel594"
        Me.UltraLabel594.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel594.TabIndex = 216
        Me.UltraLabel594.Text = "685"
        '
        'UltraLabel595
        '
        Appearance264.TextHAlignAsString = "Left"
        Appearance264.TextVAlignAsString = "Middle"
        Me.UltraLabel595.Appearance = Appearance264
        Me.UltraLabel595.Location = New System.Drawing.Point(781, 115)
        Me.UltraLabel595.Name = "UltraLabel595"
        Me.UltraLabel595.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel595.TabIndex = 215
        Me.UltraLabel595.Text = "684"
        '
        'UltraLabel597
        '
        Appearance265.TextHAlignAsString = "Left"
        Appearance265.TextVAlignAsString = "Middle"
        Me.UltraLabel597.Appearance = Appearance265
        Me.UltraLabel597.Location = New System.Drawing.Point(783, 297)
        Me.UltraLabel597.Name = "UltraLabel597"
        Me.UltraLabel597.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel597.TabIndex = 221
        Me.UltraLabel597.Text = "691"
        '
        'UltraLabel599
        '
        Appearance266.TextHAlignAsString = "Left"
        Appearance266.TextVAlignAsString = "Middle"
        Me.UltraLabel599.Appearance = Appearance266
        Me.UltraLabel599.Location = New System.Drawing.Point(781, 89)
        Me.UltraLabel599.Name = "UltraLabel599"
        Me.UltraLabel599.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel599.TabIndex = 219
        Me.UltraLabel599.Text = "683"
        '
        'UltraLabel601
        '
        Appearance268.TextHAlignAsString = "Left"
        Appearance268.TextVAlignAsString = "Middle"
        Me.UltraLabel601.Appearance = Appearance268
        Me.UltraLabel601.Location = New System.Drawing.Point(783, 271)
        Me.UltraLabel601.Name = "UltraLabel601"
        Me.UltraLabel601.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel601.TabIndex = 209
        Me.UltraLabel601.Text = "690"
        '
        'UltraLabel602
        '
        Appearance249.TextHAlignAsString = "Left"
        Appearance249.TextVAlignAsString = "Middle"
        Me.UltraLabel602.Appearance = Appearance249
        Me.UltraLabel602.Location = New System.Drawing.Point(781, 63)
        Me.UltraLabel602.Name = "UltraLabel602"
        Me.UltraLabel602.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel602.TabIndex = 208
        Me.UltraLabel602.Text = "682"
        '
        'UltraLabel604
        '
        Appearance250.TextHAlignAsString = "Left"
        Appearance250.TextVAlignAsString = "Middle"
        Me.UltraLabel604.Appearance = Appearance250
        Me.UltraLabel604.Location = New System.Drawing.Point(783, 245)
        Me.UltraLabel604.Name = "UltraLabel604"
        Me.UltraLabel604.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel604.TabIndex = 210
        Me.UltraLabel604.Text = "689"
        '
        'UltraLabel606
        '
        Appearance251.TextHAlignAsString = "Left"
        Appearance251.TextVAlignAsString = "Middle"
        Me.UltraLabel606.Appearance = Appearance251
        Me.UltraLabel606.Location = New System.Drawing.Point(781, 37)
        Me.UltraLabel606.Name = "UltraLabel606"
        Me.UltraLabel606.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel606.TabIndex = 212
        Me.UltraLabel606.Text = "681"
        '
        'UltraTabPageControl21
        '
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel942)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel943)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel525)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel527)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel529)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel531)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel537)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel543)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel549)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel577)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel581)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel583)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel587)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel589)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel593)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel596)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel598)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel600)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel603)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel605)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel607)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel608)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp721)
        Me.UltraTabPageControl21.Controls.Add(Me.pp721)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel839)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp720)
        Me.UltraTabPageControl21.Controls.Add(Me.pp720)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp719)
        Me.UltraTabPageControl21.Controls.Add(Me.pp719)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp718)
        Me.UltraTabPageControl21.Controls.Add(Me.pp718)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp717)
        Me.UltraTabPageControl21.Controls.Add(Me.pp717)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp716)
        Me.UltraTabPageControl21.Controls.Add(Me.pp716)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp715)
        Me.UltraTabPageControl21.Controls.Add(Me.pp715)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel617)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel647)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel830)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel832)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel834)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel836)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp714)
        Me.UltraTabPageControl21.Controls.Add(Me.pp714)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp713)
        Me.UltraTabPageControl21.Controls.Add(Me.pp713)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp712)
        Me.UltraTabPageControl21.Controls.Add(Me.pp712)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp711)
        Me.UltraTabPageControl21.Controls.Add(Me.pp711)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp710)
        Me.UltraTabPageControl21.Controls.Add(Me.pp710)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp709)
        Me.UltraTabPageControl21.Controls.Add(Me.pp709)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp708)
        Me.UltraTabPageControl21.Controls.Add(Me.pp708)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp707)
        Me.UltraTabPageControl21.Controls.Add(Me.pp707)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp706)
        Me.UltraTabPageControl21.Controls.Add(Me.pp706)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp705)
        Me.UltraTabPageControl21.Controls.Add(Me.pp705)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp704)
        Me.UltraTabPageControl21.Controls.Add(Me.pp704)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp703)
        Me.UltraTabPageControl21.Controls.Add(Me.pp703)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp702)
        Me.UltraTabPageControl21.Controls.Add(Me.pp702)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel621)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel629)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel639)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel643)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel648)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel650)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel651)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel653)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel655)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel657)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel658)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel660)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel662)
        Me.UltraTabPageControl21.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl21.Name = "UltraTabPageControl21"
        Me.UltraTabPageControl21.Size = New System.Drawing.Size(998, 585)
        '
        'UltraLabel942
        '
        Appearance252.TextHAlignAsString = "Center"
        Appearance252.TextVAlignAsString = "Middle"
        Me.UltraLabel942.Appearance = Appearance252
        Me.UltraLabel942.Location = New System.Drawing.Point(824, 10)
        Me.UltraLabel942.Name = "UltraLabel942"
        Me.UltraLabel942.Size = New System.Drawing.Size(152, 20)
        Me.UltraLabel942.TabIndex = 368
        Me.UltraLabel942.Text = "ТЕКОВНА"
        '
        'UltraLabel943
        '
        Appearance253.TextHAlignAsString = "Center"
        Appearance253.TextVAlignAsString = "Middle"
        Me.UltraLabel943.Appearance = Appearance253
        Me.UltraLabel943.Location = New System.Drawing.Point(623, 10)
        Me.UltraLabel943.Name = "UltraLabel943"
        Me.UltraLabel943.Size = New System.Drawing.Size(152, 20)
        Me.UltraLabel943.TabIndex = 367
        Me.UltraLabel943.Text = "ПРЕТХОДНА"
        '
        'UltraLabel525
        '
        Appearance254.TextHAlignAsString = "Left"
        Appearance254.TextVAlignAsString = "Middle"
        Me.UltraLabel525.Appearance = Appearance254
        Me.UltraLabel525.Location = New System.Drawing.Point(40, 194)
        Me.UltraLabel525.Name = "UltraLabel525"
        Me.UltraLabel525.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel525.TabIndex = 364
        Me.UltraLabel525.Text = "Трошоци за спонзорства (< или = АОП 212 од БУ)"
        '
        'UltraLabel527
        '
        Appearance255.TextHAlignAsString = "Left"
        Appearance255.TextVAlignAsString = "Middle"
        Me.UltraLabel527.Appearance = Appearance255
        Me.UltraLabel527.Location = New System.Drawing.Point(40, 167)
        Me.UltraLabel527.Name = "UltraLabel527"
        Me.UltraLabel527.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel527.TabIndex = 363
        Me.UltraLabel527.Text = "Трошоци за надомест и други примања на надворешни членови на управен и надзорен о" & _
    "дбор, одбор на директори и управители"
        '
        'UltraLabel529
        '
        Appearance256.TextHAlignAsString = "Left"
        Appearance256.TextVAlignAsString = "Middle"
        Me.UltraLabel529.Appearance = Appearance256
        Me.UltraLabel529.Location = New System.Drawing.Point(40, 140)
        Me.UltraLabel529.Name = "UltraLabel529"
        Me.UltraLabel529.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel529.TabIndex = 365
        Me.UltraLabel529.Text = "Надоместоци на ангажирана работна сила преку Агенциите за привремени вработувања " & _
    "(< или = АОП 217 од БУ)"
        '
        'UltraLabel531
        '
        Appearance257.TextHAlignAsString = "Left"
        Appearance257.TextVAlignAsString = "Middle"
        Me.UltraLabel531.Appearance = Appearance257
        Me.UltraLabel531.Location = New System.Drawing.Point(40, 114)
        Me.UltraLabel531.Name = "UltraLabel531"
        Me.UltraLabel531.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel531.TabIndex = 366
        Me.UltraLabel531.Text = "Трошоци за организиран превоз до и од работа (< или = АОП 217 од БУ)"
        '
        'UltraLabel537
        '
        Appearance258.TextHAlignAsString = "Left"
        Appearance258.TextVAlignAsString = "Middle"
        Me.UltraLabel537.Appearance = Appearance258
        Me.UltraLabel537.Location = New System.Drawing.Point(40, 88)
        Me.UltraLabel537.Name = "UltraLabel537"
        Me.UltraLabel537.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel537.TabIndex = 362
        Me.UltraLabel537.Text = "Трошоци за организирана исхрана во текот на работа  (< или = АОП 217 од БУ) "
        '
        'UltraLabel543
        '
        Appearance259.TextHAlignAsString = "Left"
        Appearance259.TextVAlignAsString = "Middle"
        Me.UltraLabel543.Appearance = Appearance259
        Me.UltraLabel543.Location = New System.Drawing.Point(40, 62)
        Me.UltraLabel543.Name = "UltraLabel543"
        Me.UltraLabel543.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel543.TabIndex = 360
        Me.UltraLabel543.Text = "Подароци на вработените(< или = АОП 217 од БУ)" & Global.Microsoft.VisualBasic.ChrW(9)
        '
        'UltraLabel549
        '
        Appearance260.TextHAlignAsString = "Left"
        Appearance260.TextVAlignAsString = "Middle"
        Me.UltraLabel549.Appearance = Appearance260
        Me.UltraLabel549.Location = New System.Drawing.Point(40, 36)
        Me.UltraLabel549.Name = "UltraLabel549"
        Me.UltraLabel549.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel549.TabIndex = 361
        Me.UltraLabel549.Text = "Надомести за одвоен живот (< или = АОП 217 од БУ)"
        '
        'UltraLabel577
        '
        Appearance261.TextHAlignAsString = "Left"
        Appearance261.TextVAlignAsString = "Middle"
        Me.UltraLabel577.Appearance = Appearance261
        Me.UltraLabel577.Location = New System.Drawing.Point(44, 372)
        Me.UltraLabel577.Name = "UltraLabel577"
        Me.UltraLabel577.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel577.TabIndex = 358
        Me.UltraLabel577.Text = "Надомести за повремени и привремени работи  (< или = АОП 217 од БУ)"
        '
        'UltraLabel581
        '
        Appearance262.TextHAlignAsString = "Left"
        Appearance262.TextVAlignAsString = "Middle"
        Me.UltraLabel581.Appearance = Appearance262
        Me.UltraLabel581.Location = New System.Drawing.Point(46, 528)
        Me.UltraLabel581.Name = "UltraLabel581"
        Me.UltraLabel581.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel581.TabIndex = 350
        Me.UltraLabel581.Text = "Исплатени дивиденди"
        '
        'UltraLabel583
        '
        Appearance263.TextHAlignAsString = "Left"
        Appearance263.TextVAlignAsString = "Middle"
        Me.UltraLabel583.Appearance = Appearance263
        Me.UltraLabel583.Location = New System.Drawing.Point(44, 346)
        Me.UltraLabel583.Name = "UltraLabel583"
        Me.UltraLabel583.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel583.TabIndex = 349
        Me.UltraLabel583.Text = "Членарини на здруженијата во земјата и странство (< или = АОП 212 од БУ)"
        '
        'UltraLabel587
        '
        Appearance272.TextHAlignAsString = "Left"
        Appearance272.TextVAlignAsString = "Middle"
        Me.UltraLabel587.Appearance = Appearance272
        Me.UltraLabel587.Location = New System.Drawing.Point(46, 502)
        Me.UltraLabel587.Name = "UltraLabel587"
        Me.UltraLabel587.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel587.TabIndex = 346
        Me.UltraLabel587.Text = "Вредносно усогласување на долгорочни финансиски пласмани  и други хартии од вредн" & _
    "ост расположливи за продажба ( = АОП 242 од БУ)"
        '
        'UltraLabel589
        '
        Appearance273.TextHAlignAsString = "Left"
        Appearance273.TextVAlignAsString = "Middle"
        Me.UltraLabel589.Appearance = Appearance273
        Me.UltraLabel589.Location = New System.Drawing.Point(44, 320)
        Me.UltraLabel589.Name = "UltraLabel589"
        Me.UltraLabel589.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel589.TabIndex = 347
        Me.UltraLabel589.Text = " Придонеси кои не зависат од резултатот (< или = АОП 212 од БУ)"
        '
        'UltraLabel593
        '
        Appearance274.TextHAlignAsString = "Left"
        Appearance274.TextVAlignAsString = "Middle"
        Me.UltraLabel593.Appearance = Appearance274
        Me.UltraLabel593.Location = New System.Drawing.Point(46, 476)
        Me.UltraLabel593.Name = "UltraLabel593"
        Me.UltraLabel593.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel593.TabIndex = 355
        Me.UltraLabel593.Text = "Надоместоци за штети(< или = АОП 222 од БУ)"
        '
        'UltraLabel596
        '
        Appearance267.TextHAlignAsString = "Left"
        Appearance267.TextVAlignAsString = "Middle"
        Me.UltraLabel596.Appearance = Appearance267
        Me.UltraLabel596.Location = New System.Drawing.Point(44, 294)
        Me.UltraLabel596.Name = "UltraLabel596"
        Me.UltraLabel596.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel596.TabIndex = 356
        Me.UltraLabel596.Text = "Даноци кои не зависат од резултатот(< или = АОП 212 од БУ)"
        '
        'UltraLabel598
        '
        Appearance269.TextHAlignAsString = "Left"
        Appearance269.TextVAlignAsString = "Middle"
        Me.UltraLabel598.Appearance = Appearance269
        Me.UltraLabel598.Location = New System.Drawing.Point(46, 450)
        Me.UltraLabel598.Name = "UltraLabel598"
        Me.UltraLabel598.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel598.TabIndex = 357
        Me.UltraLabel598.Text = "Казни, пенали надоместоци за штети и друго (< или = АОП 222 од БУ)"
        '
        'UltraLabel600
        '
        Appearance270.TextHAlignAsString = "Left"
        Appearance270.TextVAlignAsString = "Middle"
        Me.UltraLabel600.Appearance = Appearance270
        Me.UltraLabel600.Location = New System.Drawing.Point(44, 268)
        Me.UltraLabel600.Name = "UltraLabel600"
        Me.UltraLabel600.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel600.TabIndex = 354
        Me.UltraLabel600.Text = "Надомест за банкарски услуги (< или = АОП 212 од БУ)"
        '
        'UltraLabel603
        '
        Appearance271.TextHAlignAsString = "Left"
        Appearance271.TextVAlignAsString = "Middle"
        Me.UltraLabel603.Appearance = Appearance271
        Me.UltraLabel603.Location = New System.Drawing.Point(46, 424)
        Me.UltraLabel603.Name = "UltraLabel603"
        Me.UltraLabel603.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel603.TabIndex = 351
        Me.UltraLabel603.Text = "Останати трошоци на работењето(< или = АОП 212 од БУ)"
        '
        'UltraLabel605
        '
        Appearance275.TextHAlignAsString = "Left"
        Appearance275.TextVAlignAsString = "Middle"
        Me.UltraLabel605.Appearance = Appearance275
        Me.UltraLabel605.Location = New System.Drawing.Point(44, 242)
        Me.UltraLabel605.Name = "UltraLabel605"
        Me.UltraLabel605.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel605.TabIndex = 353
        Me.UltraLabel605.Text = "Премии за осигурување на имот(< или = АОП 212 од БУ)"
        '
        'UltraLabel607
        '
        Appearance276.TextHAlignAsString = "Left"
        Appearance276.TextVAlignAsString = "Middle"
        Me.UltraLabel607.Appearance = Appearance276
        Me.UltraLabel607.Location = New System.Drawing.Point(46, 398)
        Me.UltraLabel607.Name = "UltraLabel607"
        Me.UltraLabel607.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel607.TabIndex = 352
        Me.UltraLabel607.Text = "Надомести на име авторски хонорари (< или = АОП 217 од БУ)"
        '
        'UltraLabel608
        '
        Appearance277.TextHAlignAsString = "Left"
        Appearance277.TextVAlignAsString = "Middle"
        Me.UltraLabel608.Appearance = Appearance277
        Me.UltraLabel608.Location = New System.Drawing.Point(44, 216)
        Me.UltraLabel608.Name = "UltraLabel608"
        Me.UltraLabel608.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel608.TabIndex = 348
        Me.UltraLabel608.Text = "Репрезентација(< или = АОП 212 од БУ)"
        '
        'ppp721
        '
        Me.ppp721.Location = New System.Drawing.Point(623, 528)
        Me.ppp721.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp721.Name = "ppp721"
        Me.ppp721.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.ppp721.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp721.Size = New System.Drawing.Size(152, 21)
        Me.ppp721.TabIndex = 19
        '
        'pp721
        '
        Me.pp721.Location = New System.Drawing.Point(824, 529)
        Me.pp721.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp721.Name = "pp721"
        Me.pp721.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
    End Sub
    
End Class
