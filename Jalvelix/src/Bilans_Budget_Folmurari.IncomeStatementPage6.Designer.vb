Partial Class Bilans_Budget_Folmurari
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim AppearanceP153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppearanceP154 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppearanceP155 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppearanceP156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppearanceP157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppearanceP158 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppearanceP159 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppearanceP160 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppearanceP161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppearanceP162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppearanceP163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppearanceP164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppearanceP165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppearanceP166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppearanceP167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppearanceP168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppearanceP169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppearanceP170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppearanceP171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppearanceP172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppearanceP173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppearanceP174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppearanceP175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'UltraLabel372
        '
        Me.UltraLabel372.Location = New System.Drawing.Point(8, 5)
        Me.UltraLabel372.Name = "UltraLabel372"
        Me.UltraLabel372.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel372.TabIndex = 229
        Me.UltraLabel372.Text = " II.НЕДАНОЧНИ ПРИХОДИ (од 078 до 082)"
        '
        'UltraTabPageControl18
        '
        Me.UltraTabPageControl18.Controls.Add(Me.bp106)
        Me.UltraTabPageControl18.Controls.Add(Me.pbp106)
        Me.UltraTabPageControl18.Controls.Add(Me.bp105)
        Me.UltraTabPageControl18.Controls.Add(Me.pbp105)
        Me.UltraTabPageControl18.Controls.Add(Me.bp104)
        Me.UltraTabPageControl18.Controls.Add(Me.pbp104)
        Me.UltraTabPageControl18.Controls.Add(Me.bp103)
        Me.UltraTabPageControl18.Controls.Add(Me.pbp103)
        Me.UltraTabPageControl18.Controls.Add(Me.bp102)
        Me.UltraTabPageControl18.Controls.Add(Me.pbp102)
        Me.UltraTabPageControl18.Controls.Add(Me.bp101)
        Me.UltraTabPageControl18.Controls.Add(Me.pbp101)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel381)
        Me.UltraTabPageControl18.Controls.Add(Me.bp100)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel382)
        Me.UltraTabPageControl18.Controls.Add(Me.pbp100)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel385)
        Me.UltraTabPageControl18.Controls.Add(Me.bp99)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel388)
        Me.UltraTabPageControl18.Controls.Add(Me.pbp99)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel391)
        Me.UltraTabPageControl18.Controls.Add(Me.bp98)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel394)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel395)
        Me.UltraTabPageControl18.Controls.Add(Me.pbp98)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel396)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel397)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel398)
        Me.UltraTabPageControl18.Controls.Add(Me.bp97)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel399)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel400)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel401)
        Me.UltraTabPageControl18.Controls.Add(Me.pbp97)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel402)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel403)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel404)
        Me.UltraTabPageControl18.Controls.Add(Me.bp96)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel405)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel406)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel407)
        Me.UltraTabPageControl18.Controls.Add(Me.pbp96)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel408)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel409)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel410)
        Me.UltraTabPageControl18.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl18.Name = "UltraTabPageControl18"
        Me.UltraTabPageControl18.Size = New System.Drawing.Size(1000, 573)
        '
        'bp106
        '
        Me.bp106.Location = New System.Drawing.Point(856, 305)
        Me.bp106.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp106.Name = "bp106"
        Me.bp106.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp106.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp106.Size = New System.Drawing.Size(136, 24)
        Me.bp106.TabIndex = 368
        '
        'pbp106
        '
        Me.pbp106.Location = New System.Drawing.Point(714, 305)
        Me.pbp106.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp106.Name = "pbp106"
        Me.pbp106.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp106.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp106.Size = New System.Drawing.Size(136, 24)
        Me.pbp106.TabIndex = 365
        '
        'bp105
        '
        Me.bp105.Location = New System.Drawing.Point(856, 275)
        Me.bp105.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp105.Name = "bp105"
        Me.bp105.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp105.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp105.Size = New System.Drawing.Size(136, 24)
        Me.bp105.TabIndex = 366
        '
        'pbp105
        '
        Me.pbp105.Location = New System.Drawing.Point(714, 275)
        Me.pbp105.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp105.Name = "pbp105"
        Me.pbp105.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp105.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp105.Size = New System.Drawing.Size(136, 24)
        Me.pbp105.TabIndex = 372
        '
        'bp104
        '
        Me.bp104.Location = New System.Drawing.Point(856, 245)
        Me.bp104.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp104.Name = "bp104"
        Me.bp104.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp104.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp104.Size = New System.Drawing.Size(136, 24)
        Me.bp104.TabIndex = 373
        '
        'pbp104
        '
        Me.pbp104.Location = New System.Drawing.Point(714, 245)
        Me.pbp104.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp104.Name = "pbp104"
        Me.pbp104.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp104.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp104.Size = New System.Drawing.Size(136, 24)
        Me.pbp104.TabIndex = 371
        '
        'bp103
        '
        Me.bp103.Location = New System.Drawing.Point(856, 215)
        Me.bp103.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp103.Name = "bp103"
        Me.bp103.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp103.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp103.Size = New System.Drawing.Size(136, 24)
        Me.bp103.TabIndex = 358
        '
        'pbp103
        '
        Me.pbp103.Location = New System.Drawing.Point(714, 215)
        Me.pbp103.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp103.Name = "pbp103"
        Me.pbp103.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp103.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp103.Size = New System.Drawing.Size(136, 24)
        Me.pbp103.TabIndex = 356
        '
        'bp102
        '
        Me.bp102.Location = New System.Drawing.Point(856, 185)
        Me.bp102.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp102.Name = "bp102"
        Me.bp102.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp102.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp102.Size = New System.Drawing.Size(136, 24)
        Me.bp102.TabIndex = 360
        '
        'pbp102
        '
        Me.pbp102.Location = New System.Drawing.Point(714, 185)
        Me.pbp102.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp102.Name = "pbp102"
        Me.pbp102.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp102.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp102.Size = New System.Drawing.Size(136, 24)
        Me.pbp102.TabIndex = 361
        '
        'bp101
        '
        Me.bp101.Location = New System.Drawing.Point(856, 155)
        Me.bp101.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp101.Name = "bp101"
        Me.bp101.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp101.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp101.Size = New System.Drawing.Size(136, 24)
        Me.bp101.TabIndex = 362
        '
        'pbp101
        '
        Me.pbp101.Location = New System.Drawing.Point(714, 155)
        Me.pbp101.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp101.Name = "pbp101"
        Me.pbp101.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp101.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp101.Size = New System.Drawing.Size(136, 24)
        Me.pbp101.TabIndex = 364
        '
        'UltraLabel381
        '
        AppearanceP153.TextHAlignAsString = "Center"
        Me.UltraLabel381.Appearance = AppearanceP153
        Me.UltraLabel381.Location = New System.Drawing.Point(644, 305)
        Me.UltraLabel381.Name = "UltraLabel381"
        Me.UltraLabel381.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel381.TabIndex = 306
        Me.UltraLabel381.Text = "106"
        '
        'bp100
        '
        Me.bp100.Location = New System.Drawing.Point(856, 125)
        Me.bp100.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp100.Name = "bp100"
        Me.bp100.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp100.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp100.Size = New System.Drawing.Size(136, 24)
        Me.bp100.TabIndex = 363
        '
        'UltraLabel382
        '
        AppearanceP154.TextHAlignAsString = "Center"
        Me.UltraLabel382.Appearance = AppearanceP154
        Me.UltraLabel382.Location = New System.Drawing.Point(644, 275)
        Me.UltraLabel382.Name = "UltraLabel382"
        Me.UltraLabel382.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel382.TabIndex = 334
        Me.UltraLabel382.Text = "105"
        '
        'pbp100
        '
        Me.pbp100.Location = New System.Drawing.Point(714, 125)
        Me.pbp100.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp100.Name = "pbp100"
        Me.pbp100.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp100.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp100.Size = New System.Drawing.Size(136, 24)
        Me.pbp100.TabIndex = 357
        '
        'UltraLabel385
        '
        AppearanceP155.TextHAlignAsString = "Center"
        Me.UltraLabel385.Appearance = AppearanceP155
        Me.UltraLabel385.Location = New System.Drawing.Point(644, 245)
        Me.UltraLabel385.Name = "UltraLabel385"
        Me.UltraLabel385.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel385.TabIndex = 312
        Me.UltraLabel385.Text = "104"
        '
        'bp99
        '
        Me.bp99.Location = New System.Drawing.Point(856, 95)
        Me.bp99.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp99.Name = "bp99"
        Me.bp99.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp99.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp99.Size = New System.Drawing.Size(136, 24)
        Me.bp99.TabIndex = 359
        '
        'UltraLabel388
        '
        AppearanceP156.TextHAlignAsString = "Center"
        Me.UltraLabel388.Appearance = AppearanceP156
        Me.UltraLabel388.Location = New System.Drawing.Point(644, 215)
        Me.UltraLabel388.Name = "UltraLabel388"
        Me.UltraLabel388.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel388.TabIndex = 300
        Me.UltraLabel388.Text = "103"
        '
        'pbp99
        '
        Me.pbp99.Location = New System.Drawing.Point(714, 95)
        Me.pbp99.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp99.Name = "pbp99"
        Me.pbp99.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp99.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp99.Size = New System.Drawing.Size(136, 24)
        Me.pbp99.TabIndex = 370
        '
        'UltraLabel391
        '
        AppearanceP157.TextHAlignAsString = "Center"
        Me.UltraLabel391.Appearance = AppearanceP157
        Me.UltraLabel391.Location = New System.Drawing.Point(644, 185)
        Me.UltraLabel391.Name = "UltraLabel391"
        Me.UltraLabel391.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel391.TabIndex = 301
        Me.UltraLabel391.Text = "102"
        '
        'bp98
        '
        Me.bp98.Location = New System.Drawing.Point(856, 65)
        Me.bp98.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp98.Name = "bp98"
        Me.bp98.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp98.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp98.Size = New System.Drawing.Size(136, 24)
        Me.bp98.TabIndex = 369
        '
        'UltraLabel394
        '
        AppearanceP158.TextHAlignAsString = "Center"
        Me.UltraLabel394.Appearance = AppearanceP158
        Me.UltraLabel394.Location = New System.Drawing.Point(644, 155)
        Me.UltraLabel394.Name = "UltraLabel394"
        Me.UltraLabel394.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel394.TabIndex = 302
        Me.UltraLabel394.Text = "101"
        '
        'UltraLabel395
        '
        Me.UltraLabel395.Location = New System.Drawing.Point(8, 305)
        Me.UltraLabel395.Name = "UltraLabel395"
        Me.UltraLabel395.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel395.TabIndex = 313
        Me.UltraLabel395.Text = " Просечен број на вработени врз основа на часовите на работа во пресметковниот пе" & _
            "риод "
        '
        'pbp98
        '
        Me.pbp98.Location = New System.Drawing.Point(714, 65)
        Me.pbp98.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp98.Name = "pbp98"
        Me.pbp98.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp98.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp98.Size = New System.Drawing.Size(136, 24)
        Me.pbp98.TabIndex = 367
        '
        'UltraLabel396
        '
        Me.UltraLabel396.Location = New System.Drawing.Point(8, 275)
        Me.UltraLabel396.Name = "UltraLabel396"
        Me.UltraLabel396.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel396.TabIndex = 323
        Me.UltraLabel396.Text = " В.   ВКУПНО:     (103+104 = 067)"
        '
        'UltraLabel397
        '
        AppearanceP159.TextHAlignAsString = "Center"
        Me.UltraLabel397.Appearance = AppearanceP159
        Me.UltraLabel397.Location = New System.Drawing.Point(644, 125)
        Me.UltraLabel397.Name = "UltraLabel397"
        Me.UltraLabel397.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel397.TabIndex = 322
        Me.UltraLabel397.Text = "100"
        '
        'UltraLabel398
        '
        Me.UltraLabel398.Location = New System.Drawing.Point(8, 245)
        Me.UltraLabel398.Name = "UltraLabel398"
        Me.UltraLabel398.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel398.TabIndex = 321
        Me.UltraLabel398.Text = " Б.   НЕПОКРИЕНИ РАСХОДИ (059+ 061 минус 103)"
        '
        'bp97
        '
        Me.bp97.Location = New System.Drawing.Point(856, 35)
        Me.bp97.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp97.Name = "bp97"
        Me.bp97.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp97.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp97.Size = New System.Drawing.Size(136, 24)
        Me.bp97.TabIndex = 341
        '
        'UltraLabel399
        '
        Me.UltraLabel399.Location = New System.Drawing.Point(8, 215)
        Me.UltraLabel399.Name = "UltraLabel399"
        Me.UltraLabel399.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel399.TabIndex = 324
        Me.UltraLabel399.Text = " А.   ВКУПНО ПРИХОДИ (068+077+083+088+093+097+101+102)"
        '
        'UltraLabel400
        '
        AppearanceP160.TextHAlignAsString = "Center"
        Me.UltraLabel400.Appearance = AppearanceP160
        Me.UltraLabel400.Location = New System.Drawing.Point(644, 95)
        Me.UltraLabel400.Name = "UltraLabel400"
        Me.UltraLabel400.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel400.TabIndex = 327
        Me.UltraLabel400.Text = "099"
        '
        'UltraLabel401
        '
        Me.UltraLabel401.Location = New System.Drawing.Point(8, 185)
        Me.UltraLabel401.Name = "UltraLabel401"
        Me.UltraLabel401.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel401.TabIndex = 326
        Me.UltraLabel401.Text = " VIII. ПРИХОДИ ОД OTПЛАТА НА ЗАЕМИ Приходи од наплатени дадени заеми"
        '
        'pbp97
        '
        Me.pbp97.Location = New System.Drawing.Point(714, 35)
        Me.pbp97.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp97.Name = "pbp97"
        Me.pbp97.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp97.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp97.Size = New System.Drawing.Size(136, 24)
        Me.pbp97.TabIndex = 337
        '
        'UltraLabel402
        '
        Me.UltraLabel402.Location = New System.Drawing.Point(8, 155)
        Me.UltraLabel402.Name = "UltraLabel402"
        Me.UltraLabel402.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel402.TabIndex = 325
        Me.UltraLabel402.Text = " VII. ПРОДАЖБА НА ХАРТИИ ОД ВРЕДНОСТ Продажба на хартии од вредност"
        '
        'UltraLabel403
        '
        AppearanceP161.TextHAlignAsString = "Center"
        Me.UltraLabel403.Appearance = AppearanceP161
        Me.UltraLabel403.Location = New System.Drawing.Point(644, 65)
        Me.UltraLabel403.Name = "UltraLabel403"
        Me.UltraLabel403.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel403.TabIndex = 316
        Me.UltraLabel403.Text = "098"
        '
        'UltraLabel404
        '
        Me.UltraLabel404.Location = New System.Drawing.Point(8, 125)
        Me.UltraLabel404.Name = "UltraLabel404"
        Me.UltraLabel404.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel404.TabIndex = 315
        Me.UltraLabel404.Text = " Други задолжувања во странство"
        '
        'bp96
        '
        Me.bp96.Location = New System.Drawing.Point(856, 5)
        Me.bp96.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp96.Name = "bp96"
        Me.bp96.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp96.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp96.Size = New System.Drawing.Size(136, 24)
        Me.bp96.TabIndex = 354
        '
        'UltraLabel405
        '
        Me.UltraLabel405.Location = New System.Drawing.Point(8, 95)
        Me.UltraLabel405.Name = "UltraLabel405"
        Me.UltraLabel405.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel405.TabIndex = 314
        Me.UltraLabel405.Text = " Странски влади"
        '
        'UltraLabel406
        '
        AppearanceP162.TextHAlignAsString = "Center"
        Me.UltraLabel406.Appearance = AppearanceP162
        Me.UltraLabel406.Location = New System.Drawing.Point(644, 35)
        Me.UltraLabel406.Name = "UltraLabel406"
        Me.UltraLabel406.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel406.TabIndex = 317
        Me.UltraLabel406.Text = "097"
        '
        'UltraLabel407
        '
        Me.UltraLabel407.Location = New System.Drawing.Point(8, 65)
        Me.UltraLabel407.Name = "UltraLabel407"
        Me.UltraLabel407.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel407.TabIndex = 320
        Me.UltraLabel407.Text = " Меѓународни развојни агенции "
        '
        'pbp96
        '
        Me.pbp96.Location = New System.Drawing.Point(714, 5)
        Me.pbp96.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp96.Name = "pbp96"
        Me.pbp96.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp96.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp96.Size = New System.Drawing.Size(136, 24)
        Me.pbp96.TabIndex = 344
        '
        'UltraLabel408
        '
        Me.UltraLabel408.Location = New System.Drawing.Point(8, 35)
        Me.UltraLabel408.Name = "UltraLabel408"
        Me.UltraLabel408.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel408.TabIndex = 319
        Me.UltraLabel408.Text = " VI. ЗАДОЛЖУВАЊЕ ВО СТРАНСТВО (од 098 до 100)"
        '
        'UltraLabel409
        '
        AppearanceP163.TextHAlignAsString = "Center"
        Me.UltraLabel409.Appearance = AppearanceP163
        Me.UltraLabel409.Location = New System.Drawing.Point(644, 5)
        Me.UltraLabel409.Name = "UltraLabel409"
        Me.UltraLabel409.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel409.TabIndex = 318
        Me.UltraLabel409.Text = "096"
        '
        'UltraLabel410
        '
        Me.UltraLabel410.Location = New System.Drawing.Point(8, 5)
        Me.UltraLabel410.Name = "UltraLabel410"
        Me.UltraLabel410.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel410.TabIndex = 305
        Me.UltraLabel410.Text = " Друго домашно задолжување "
        '
        'UltraTabPageControl21
        '
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel952)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel953)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel547)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel548)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel549)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel550)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel551)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel552)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel553)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel554)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel557)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel558)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel560)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel561)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel563)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel564)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel566)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel567)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel585)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel586)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel587)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel588)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp619)
        Me.UltraTabPageControl21.Controls.Add(Me.pp619)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp618)
        Me.UltraTabPageControl21.Controls.Add(Me.pp618)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp617)
        Me.UltraTabPageControl21.Controls.Add(Me.pp617)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp612)
        Me.UltraTabPageControl21.Controls.Add(Me.pp612)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp616)
        Me.UltraTabPageControl21.Controls.Add(Me.pp616)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp611)
        Me.UltraTabPageControl21.Controls.Add(Me.pp611)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp615)
        Me.UltraTabPageControl21.Controls.Add(Me.pp615)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp610)
        Me.UltraTabPageControl21.Controls.Add(Me.pp610)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp614)
        Me.UltraTabPageControl21.Controls.Add(Me.pp614)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp609)
        Me.UltraTabPageControl21.Controls.Add(Me.pp609)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp613)
        Me.UltraTabPageControl21.Controls.Add(Me.pp613)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp608)
        Me.UltraTabPageControl21.Controls.Add(Me.pp608)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp607)
        Me.UltraTabPageControl21.Controls.Add(Me.pp607)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp606)
        Me.UltraTabPageControl21.Controls.Add(Me.pp606)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp605)
        Me.UltraTabPageControl21.Controls.Add(Me.pp605)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp604)
        Me.UltraTabPageControl21.Controls.Add(Me.pp604)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp603)
        Me.UltraTabPageControl21.Controls.Add(Me.pp603)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp602)
        Me.UltraTabPageControl21.Controls.Add(Me.ppp601)
        Me.UltraTabPageControl21.Controls.Add(Me.pp602)
        Me.UltraTabPageControl21.Controls.Add(Me.pp601)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel589)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel590)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel591)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel592)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel593)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel594)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel595)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel596)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel597)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel598)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel599)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel600)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel601)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel602)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel603)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel604)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel605)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel606)
        Me.UltraTabPageControl21.Controls.Add(Me.UltraLabel607)
        Me.UltraTabPageControl21.Location = New System.Drawing.Point(1, 24)
        Me.UltraTabPageControl21.Name = "UltraTabPageControl21"
        Me.UltraTabPageControl21.Size = New System.Drawing.Size(1000, 573)
        '
        'UltraLabel952
        '
        AppearanceP164.TextHAlignAsString = "Center"
        AppearanceP164.TextVAlignAsString = "Middle"
        Me.UltraLabel952.Appearance = AppearanceP164
        Me.UltraLabel952.Location = New System.Drawing.Point(830, 13)
        Me.UltraLabel952.Name = "UltraLabel952"
        Me.UltraLabel952.Size = New System.Drawing.Size(152, 20)
        Me.UltraLabel952.TabIndex = 468
        Me.UltraLabel952.Text = "ТЕКОВНА"
        '
        'UltraLabel953
        '
        AppearanceP165.TextHAlignAsString = "Center"
        AppearanceP165.TextVAlignAsString = "Middle"
        Me.UltraLabel953.Appearance = AppearanceP165
        Me.UltraLabel953.Location = New System.Drawing.Point(629, 13)
        Me.UltraLabel953.Name = "UltraLabel953"
        Me.UltraLabel953.Size = New System.Drawing.Size(152, 20)
        Me.UltraLabel953.TabIndex = 467
        Me.UltraLabel953.Text = "ПРЕТХОДНА"
        '
        'UltraLabel547
        '
        AppearanceP166.TextHAlignAsString = "Left"
        AppearanceP166.TextVAlignAsString = "Middle"
        Me.UltraLabel547.Appearance = AppearanceP166
        Me.UltraLabel547.Location = New System.Drawing.Point(19, 535)
        Me.UltraLabel547.Name = "UltraLabel547"
        Me.UltraLabel547.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel547.TabIndex = 463
        Me.UltraLabel547.Text = "Акумулирана амортизација (исправка на вредноста) на софтвер со лиценца"
        '
        'UltraLabel548
        '
        AppearanceP167.TextHAlignAsString = "Left"
        AppearanceP167.TextVAlignAsString = "Middle"
        Me.UltraLabel548.Appearance = AppearanceP167
        Me.UltraLabel548.Location = New System.Drawing.Point(19, 508)
        Me.UltraLabel548.Name = "UltraLabel548"
        Me.UltraLabel548.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel548.TabIndex = 461
        Me.UltraLabel548.Text = "Вредносно усогласување (ревалоризација) на софтвер со лиценца"
        '
        'UltraLabel549
        '
        AppearanceP168.TextHAlignAsString = "Left"
        AppearanceP168.TextVAlignAsString = "Middle"
        Me.UltraLabel549.Appearance = AppearanceP168
        Me.UltraLabel549.Location = New System.Drawing.Point(19, 481)
        Me.UltraLabel549.Name = "UltraLabel549"
        Me.UltraLabel549.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel549.TabIndex = 464
        Me.UltraLabel549.Text = "Набавна вредност на софтвер со лиценца"
        '
        'UltraLabel550
        '
        AppearanceP169.TextHAlignAsString = "Left"
        AppearanceP169.TextVAlignAsString = "Middle"
        Me.UltraLabel550.Appearance = AppearanceP169
        Me.UltraLabel550.Location = New System.Drawing.Point(19, 455)
        Me.UltraLabel550.Name = "UltraLabel550"
        Me.UltraLabel550.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel550.TabIndex = 466
        Me.UltraLabel550.Text = "Сегашна вредност на патенти, лиценци, концесии и други права"
        '
        'UltraLabel551
        '
        AppearanceP170.TextHAlignAsString = "Left"
        AppearanceP170.TextVAlignAsString = "Middle"
        Me.UltraLabel551.Appearance = AppearanceP170
        Me.UltraLabel551.Location = New System.Drawing.Point(21, 351)
        Me.UltraLabel551.Name = "UltraLabel551"
        Me.UltraLabel551.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel551.TabIndex = 465
        Me.UltraLabel551.Text = "Сегашна вредност на издатоци за истражување и развој"
        '
        'UltraLabel552
        '
        AppearanceP171.TextHAlignAsString = "Left"
        AppearanceP171.TextVAlignAsString = "Middle"
        Me.UltraLabel552.Appearance = AppearanceP171
        Me.UltraLabel552.Location = New System.Drawing.Point(19, 169)
        Me.UltraLabel552.Name = "UltraLabel552"
        Me.UltraLabel552.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel552.TabIndex = 462
        Me.UltraLabel552.Text = "Набавна вредност на издатоци во истражувања и развој"
        '
        'UltraLabel553
        '
        AppearanceP172.TextHAlignAsString = "Left"
        AppearanceP172.TextVAlignAsString = "Middle"
        Me.UltraLabel553.Appearance = AppearanceP172
        Me.UltraLabel553.Location = New System.Drawing.Point(19, 429)
        Me.UltraLabel553.Name = "UltraLabel553"
        Me.UltraLabel553.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel553.TabIndex = 451
        Me.UltraLabel553.Text = "Акумулирана амортизација (исправка на вредноста) на патенти, лиценци, концесии и " & _
            "други права"
        '
        'UltraLabel554
        '
        AppearanceP173.TextHAlignAsString = "Left"
        AppearanceP173.TextVAlignAsString = "Middle"
        Me.UltraLabel554.Appearance = AppearanceP173
        Me.UltraLabel554.Location = New System.Drawing.Point(21, 325)
        Me.UltraLabel554.Name = "UltraLabel554"
        Me.UltraLabel554.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel554.TabIndex = 453
        Me.UltraLabel554.Text = "Акумулирана амортизација (исправка на вредноста) на издатоци во истражување и " & _
            "развој"
        '
        'UltraLabel557
        '
        AppearanceP174.TextHAlignAsString = "Left"
        AppearanceP174.TextVAlignAsString = "Middle"
        Me.UltraLabel557.Appearance = AppearanceP174
        Me.UltraLabel557.Location = New System.Drawing.Point(19, 403)
        Me.UltraLabel557.Name = "UltraLabel557"
        Me.UltraLabel557.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel557.TabIndex = 448
        Me.UltraLabel557.Text = "Вредносно усогласување (ревалоризација) на патенти, лиценци, концесии и други " & _
            "права"
        '
        'UltraLabel558
        '
        AppearanceP175.TextHAlignAsString = "Left"
        AppearanceP175.TextVAlignAsString = "Middle"
        Me.UltraLabel558.Appearance = AppearanceP175
        Me.UltraLabel558.Location = New System.Drawing.Point(21, 299)
        Me.UltraLabel558.Name = "UltraLabel558"
    End Sub

End Class
