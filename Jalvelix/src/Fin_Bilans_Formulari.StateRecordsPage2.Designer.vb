Partial Class Fin_Bilans_Formulari
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fin_Bilans_Formulari))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel457)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel459)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel461)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel463)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel465)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel467)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel470)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel472)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel474)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel477)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel479)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel482)
        Me.UltraTabPageControl16.Controls.Add(Me.ppp639)
        Me.UltraTabPageControl16.Controls.Add(Me.pp639)
        Me.UltraTabPageControl16.Controls.Add(Me.ppp638)
        Me.UltraTabPageControl16.Controls.Add(Me.pp638)
        Me.UltraTabPageControl16.Controls.Add(Me.ppp637)
        Me.UltraTabPageControl16.Controls.Add(Me.pp637)
        Me.UltraTabPageControl16.Controls.Add(Me.ppp632)
        Me.UltraTabPageControl16.Controls.Add(Me.pp632)
        Me.UltraTabPageControl16.Controls.Add(Me.ppp636)
        Me.UltraTabPageControl16.Controls.Add(Me.pp636)
        Me.UltraTabPageControl16.Controls.Add(Me.ppp631)
        Me.UltraTabPageControl16.Controls.Add(Me.pp631)
        Me.UltraTabPageControl16.Controls.Add(Me.ppp635)
        Me.UltraTabPageControl16.Controls.Add(Me.pp635)
        Me.UltraTabPageControl16.Controls.Add(Me.ppp630)
        Me.UltraTabPageControl16.Controls.Add(Me.pp630)
        Me.UltraTabPageControl16.Controls.Add(Me.ppp634)
        Me.UltraTabPageControl16.Controls.Add(Me.pp634)
        Me.UltraTabPageControl16.Controls.Add(Me.ppp629)
        Me.UltraTabPageControl16.Controls.Add(Me.pp629)
        Me.UltraTabPageControl16.Controls.Add(Me.ppp633)
        Me.UltraTabPageControl16.Controls.Add(Me.pp633)
        Me.UltraTabPageControl16.Controls.Add(Me.ppp628)
        Me.UltraTabPageControl16.Controls.Add(Me.pp628)
        Me.UltraTabPageControl16.Controls.Add(Me.ppp627)
        Me.UltraTabPageControl16.Controls.Add(Me.pp627)
        Me.UltraTabPageControl16.Controls.Add(Me.ppp626)
        Me.UltraTabPageControl16.Controls.Add(Me.pp626)
        Me.UltraTabPageControl16.Controls.Add(Me.ppp625)
        Me.UltraTabPageControl16.Controls.Add(Me.pp625)
        Me.UltraTabPageControl16.Controls.Add(Me.ppp624)
        Me.UltraTabPageControl16.Controls.Add(Me.pp624)
        Me.UltraTabPageControl16.Controls.Add(Me.ppp623)
        Me.UltraTabPageControl16.Controls.Add(Me.pp623)
        Me.UltraTabPageControl16.Controls.Add(Me.ppp622)
        Me.UltraTabPageControl16.Controls.Add(Me.pp622)
        Me.UltraTabPageControl16.Controls.Add(Me.ppp621)
        Me.UltraTabPageControl16.Controls.Add(Me.pp621)
        Me.UltraTabPageControl16.Controls.Add(Me.ppp620)
        Me.UltraTabPageControl16.Controls.Add(Me.pp620)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel442)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel444)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel446)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel448)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel452)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel454)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel456)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel458)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel460)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel462)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel464)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel466)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel468)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel469)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel471)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel473)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel475)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel476)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel478)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel480)
        Me.UltraTabPageControl16.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl16.Name = "UltraTabPageControl16"
        Me.UltraTabPageControl16.Size = New System.Drawing.Size(998, 585)
        '
        'UltraLabel950
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel950.Appearance = Appearance1
        Me.UltraLabel950.Location = New System.Drawing.Point(823, 7)
        Me.UltraLabel950.Name = "UltraLabel950"
        Me.UltraLabel950.Size = New System.Drawing.Size(152, 20)
        Me.UltraLabel950.TabIndex = 389
        Me.UltraLabel950.Text = "ТЕКОВНА"
        '
        'UltraLabel951
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel951.Appearance = Appearance2
        Me.UltraLabel951.Location = New System.Drawing.Point(622, 7)
        Me.UltraLabel951.Name = "UltraLabel951"
        Me.UltraLabel951.Size = New System.Drawing.Size(152, 20)
        Me.UltraLabel951.TabIndex = 388
        Me.UltraLabel951.Text = "ПРЕТХОДНА"
        '
        'UltraLabel441
        '
        Appearance21.TextHAlignAsString = "Left"
        Appearance21.TextVAlignAsString = "Middle"
        Me.UltraLabel441.Appearance = Appearance21
        Me.UltraLabel441.Location = New System.Drawing.Point(32, 554)
        Me.UltraLabel441.Name = "UltraLabel441"
        Me.UltraLabel441.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel441.TabIndex = 249
        Me.UltraLabel441.Text = "Обврски по основ на трговски кредити, аванси и останати обврски кон сите субјект" & _
    "и во земјата и странство (вкупно)"
        '
        'UltraLabel443
        '
        Appearance22.TextHAlignAsString = "Left"
        Appearance22.TextVAlignAsString = "Middle"
        Me.UltraLabel443.Appearance = Appearance22
        Me.UltraLabel443.Location = New System.Drawing.Point(32, 527)
        Me.UltraLabel443.Name = "UltraLabel443"
        Me.UltraLabel443.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel443.TabIndex = 247
        Me.UltraLabel443.Text = "Останати обврски кон органи на законодавна, извршна и судска власт, ФПИОСМ, ФЗОР" & _
    "СМ, АВРСМ, единици на локална самоуправа и други правни лица финансирани од буџ" & _
    "ет"
        '
        'UltraLabel445
        '
        Appearance3.TextHAlignAsString = "Left"
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel445.Appearance = Appearance3
        Me.UltraLabel445.Location = New System.Drawing.Point(32, 500)
        Me.UltraLabel445.Name = "UltraLabel445"
        Me.UltraLabel445.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel445.TabIndex = 250
        Me.UltraLabel445.Text = "Останати обврски кон нефинансиски трговски друштва6 во приватна и државна сопстве" & _
    "ност и јавни претпријатија, во земјата7"
        '
        'UltraLabel447
        '
        Appearance4.TextHAlignAsString = "Left"
        Appearance4.TextVAlignAsString = "Middle"
        Me.UltraLabel447.Appearance = Appearance4
        Me.UltraLabel447.Location = New System.Drawing.Point(32, 474)
        Me.UltraLabel447.Name = "UltraLabel447"
        Me.UltraLabel447.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel447.TabIndex = 252
        Me.UltraLabel447.Text = resources.GetString("UltraLabel447.Text")
        '
        'UltraLabel449
        '
        Appearance23.TextHAlignAsString = "Left"
        Appearance23.TextVAlignAsString = "Middle"
        Me.UltraLabel449.Appearance = Appearance23
        Me.UltraLabel449.Location = New System.Drawing.Point(34, 370)
        Me.UltraLabel449.Name = "UltraLabel449"
        Me.UltraLabel449.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel449.TabIndex = 251
        Me.UltraLabel449.Text = resources.GetString("UltraLabel449.Text")
        '
        'UltraLabel451
        '
        Appearance24.TextHAlignAsString = "Left"
        Appearance24.TextVAlignAsString = "Middle"
        Me.UltraLabel451.Appearance = Appearance24
        Me.UltraLabel451.Location = New System.Drawing.Point(32, 188)
        Me.UltraLabel451.Name = "UltraLabel451"
        Me.UltraLabel451.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel451.TabIndex = 248
        Me.UltraLabel451.Text = "Побарувања по основ на продажба на стоки и услуги и аванси (краткорочни трговски " & _
    "кредити) дадени на нефинансиски трговски друштва6 во приватна и државна сопстве" & _
    "ност и јавни претпријатија, во земјата"
        '
        'UltraLabel453
        '
        Appearance25.TextHAlignAsString = "Left"
        Appearance25.TextVAlignAsString = "Middle"
        Me.UltraLabel453.Appearance = Appearance25
        Me.UltraLabel453.Location = New System.Drawing.Point(32, 448)
        Me.UltraLabel453.Name = "UltraLabel453"
        Me.UltraLabel453.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel453.TabIndex = 237
        Me.UltraLabel453.Text = resources.GetString("UltraLabel453.Text")
        '
        'UltraLabel455
        '
        Appearance26.TextHAlignAsString = "Left"
        Appearance26.TextVAlignAsString = "Middle"
        Me.UltraLabel455.Appearance = Appearance26
        Me.UltraLabel455.Location = New System.Drawing.Point(34, 344)
        Me.UltraLabel455.Name = "UltraLabel455"
        Me.UltraLabel455.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel455.TabIndex = 240
        Me.UltraLabel455.Text = "Основна главнина (сопственички капитал) во удели поседувани од други трговски друш" & _
    "тва во приватна и државна сопственост и јавни претпријатија регистрирани во зем" & _
    "јата7(< или =АОП 065 од БС)"
        '
        'UltraLabel457
        '
        Appearance27.TextHAlignAsString = "Left"
        Appearance27.TextVAlignAsString = "Middle"
        Me.UltraLabel457.Appearance = Appearance27
        Me.UltraLabel457.Location = New System.Drawing.Point(32, 162)
        Me.UltraLabel457.Name = "UltraLabel457"
        Me.UltraLabel457.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel457.TabIndex = 239
        Me.UltraLabel457.Text = "Заеми и кредити дадени на нефинансиски трговски друштва во приватна и државна соп" & _
    "ственост и јавни претпријатија, во земјата"
        '
        'UltraLabel459
        '
        Appearance28.TextHAlignAsString = "Left"
        Appearance28.TextVAlignAsString = "Middle"
        Me.UltraLabel459.Appearance = Appearance28
        Me.UltraLabel459.Location = New System.Drawing.Point(32, 422)
        Me.UltraLabel459.Name = "UltraLabel459"
        Me.UltraLabel459.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel459.TabIndex = 234
        Me.UltraLabel459.Text = resources.GetString("UltraLabel459.Text")
        '
        'UltraLabel461
        '
        Appearance29.TextHAlignAsString = "Left"
        Appearance29.TextVAlignAsString = "Middle"
        Me.UltraLabel461.Appearance = Appearance29
        Me.UltraLabel461.Location = New System.Drawing.Point(34, 318)
        Me.UltraLabel461.Name = "UltraLabel461"
        Me.UltraLabel461.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel461.TabIndex = 233
        Me.UltraLabel461.Text = "Побарувања по основ на продажба на стоки и услуги и аванси (краткорочни трговски " & _
    "кредити) и останати побарувања од сите субјекти во земјата и странство (вкупно)"
        '
        'UltraLabel463
        '
        Appearance30.TextHAlignAsString = "Left"
        Appearance30.TextVAlignAsString = "Middle"
        Me.UltraLabel463.Appearance = Appearance30
        Me.UltraLabel463.Location = New System.Drawing.Point(32, 136)
        Me.UltraLabel463.Name = "UltraLabel463"
        Me.UltraLabel463.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel463.TabIndex = 236
        Me.UltraLabel463.Text = "Подобрување на земјиштето (< или = АОП 018 од БС)"
        '
        'UltraLabel465
        '
        Appearance31.TextHAlignAsString = "Left"
        Appearance31.TextVAlignAsString = "Middle"
        Me.UltraLabel465.Appearance = Appearance31
        Me.UltraLabel465.Location = New System.Drawing.Point(32, 396)
        Me.UltraLabel465.Name = "UltraLabel465"
        Me.UltraLabel465.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel465.TabIndex = 235
        Me.UltraLabel465.Text = resources.GetString("UltraLabel465.Text")
        '
        'UltraLabel467
        '
        Appearance32.TextHAlignAsString = "Left"
        Appearance32.TextVAlignAsString = "Middle"
        Me.UltraLabel467.Appearance = Appearance32
        Me.UltraLabel467.Location = New System.Drawing.Point(34, 292)
        Me.UltraLabel467.Name = "UltraLabel467"
        Me.UltraLabel467.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel467.TabIndex = 244
        Me.UltraLabel467.Text = resources.GetString("UltraLabel467.Text")
        '
        'UltraLabel470
        '
        Appearance33.TextHAlignAsString = "Left"
        Appearance33.TextVAlignAsString = "Middle"
        Me.UltraLabel470.Appearance = Appearance33
        Me.UltraLabel470.Location = New System.Drawing.Point(32, 110)
        Me.UltraLabel470.Name = "UltraLabel470"
        Me.UltraLabel470.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel470.TabIndex = 245
        Me.UltraLabel470.Text = "Вложувања во природни богатства во подготовка (< или = АОП 018 од БС)"
        '
        'UltraLabel472
        '
        Appearance34.TextHAlignAsString = "Left"
        Appearance34.TextVAlignAsString = "Middle"
        Me.UltraLabel472.Appearance = Appearance34
        Me.UltraLabel472.Location = New System.Drawing.Point(34, 266)
        Me.UltraLabel472.Name = "UltraLabel472"
        Me.UltraLabel472.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel472.TabIndex = 246
        Me.UltraLabel472.Text = "Останати побарувања од нефинансиски трговски друштва6 во приватна и државна сопст" & _
    "веност и јавни претпријатија, во земјата  (< или = АОП 034+ АОП 046+АОП 047+АОП" & _
    " 051+АОП 062 од БС)"
        '
        'UltraLabel474
        '
        Appearance9.TextHAlignAsString = "Left"
        Appearance9.TextVAlignAsString = "Middle"
        Me.UltraLabel474.Appearance = Appearance9
        Me.UltraLabel474.Location = New System.Drawing.Point(32, 84)
        Me.UltraLabel474.Name = "UltraLabel474"
        Me.UltraLabel474.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel474.TabIndex = 243
        Me.UltraLabel474.Text = "Други скапоцености (< или = АОП 019 од БС)"
        '
        'UltraLabel477
        '
        Appearance5.TextHAlignAsString = "Left"
        Appearance5.TextVAlignAsString = "Middle"
        Me.UltraLabel477.Appearance = Appearance5
        Me.UltraLabel477.Location = New System.Drawing.Point(34, 240)
        Me.UltraLabel477.Name = "UltraLabel477"
        Me.UltraLabel477.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel477.TabIndex = 241
        Me.UltraLabel477.Text = resources.GetString("UltraLabel477.Text")
        '
        'UltraLabel479
        '
        Appearance6.TextHAlignAsString = "Left"
        Appearance6.TextVAlignAsString = "Middle"
        Me.UltraLabel479.Appearance = Appearance6
        Me.UltraLabel479.Location = New System.Drawing.Point(32, 58)
        Me.UltraLabel479.Name = "UltraLabel479"
        Me.UltraLabel479.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel479.TabIndex = 242
        Me.UltraLabel479.Text = "Антиквитети и други уметнички дела (< или = АОП 019 од БС)"
        '
        'UltraLabel482
        '
        Appearance7.TextHAlignAsString = "Left"
        Appearance7.TextVAlignAsString = "Middle"
        Me.UltraLabel482.Appearance = Appearance7
        Me.UltraLabel482.Location = New System.Drawing.Point(32, 32)
        Me.UltraLabel482.Name = "UltraLabel482"
        Me.UltraLabel482.Size = New System.Drawing.Size(566, 20)
        Me.UltraLabel482.TabIndex = 238
        Me.UltraLabel482.Text = "Драгоцени метали и камења (< или = АОП 019 од БС)"
        '
        'ppp639
        '
        Me.ppp639.Location = New System.Drawing.Point(622, 554)
        Me.ppp639.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp639.Name = "ppp639"
        Me.ppp639.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.ppp639.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp639.Size = New System.Drawing.Size(152, 21)
        Me.ppp639.TabIndex = 19
        '
        'pp639
        '
        Me.pp639.Location = New System.Drawing.Point(823, 554)
        Me.pp639.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp639.Name = "pp639"
        Me.pp639.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.pp639.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp639.Size = New System.Drawing.Size(152, 21)
        Me.pp639.TabIndex = 39
        '
        'ppp638
        '
        Me.ppp638.Location = New System.Drawing.Point(622, 527)
        Me.ppp638.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp638.Name = "ppp638"
        Me.ppp638.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.ppp638.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp638.Size = New System.Drawing.Size(152, 21)
        Me.ppp638.TabIndex = 18
        '
        'pp638
        '
        Me.pp638.Location = New System.Drawing.Point(823, 527)
        Me.pp638.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp638.Name = "pp638"
        Me.pp638.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.pp638.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp638.Size = New System.Drawing.Size(152, 21)
        Me.pp638.TabIndex = 38
        '
        'ppp637
        '
        Me.ppp637.Location = New System.Drawing.Point(622, 500)
        Me.ppp637.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp637.Name = "ppp637"
        Me.ppp637.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.ppp637.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp637.Size = New System.Drawing.Size(152, 21)
        Me.ppp637.TabIndex = 17
        '
        'pp637
        '
        Me.pp637.Location = New System.Drawing.Point(823, 500)
        Me.pp637.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp637.Name = "pp637"
        Me.pp637.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.pp637.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp637.Size = New System.Drawing.Size(152, 21)
        Me.pp637.TabIndex = 37
        '
        'ppp632
        '
        Me.ppp632.Location = New System.Drawing.Point(622, 370)
        Me.ppp632.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp632.Name = "ppp632"
        Me.ppp632.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.ppp632.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp632.Size = New System.Drawing.Size(152, 21)
        Me.ppp632.TabIndex = 12
        '
        'pp632
        '
        Me.pp632.Location = New System.Drawing.Point(823, 370)
        Me.pp632.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp632.Name = "pp632"
        Me.pp632.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.pp632.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp632.Size = New System.Drawing.Size(152, 21)
        Me.pp632.TabIndex = 32
        '
        'ppp636
        '
        Me.ppp636.Location = New System.Drawing.Point(622, 473)
        Me.ppp636.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp636.Name = "ppp636"
        Me.ppp636.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.ppp636.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp636.Size = New System.Drawing.Size(152, 21)
        Me.ppp636.TabIndex = 16
        '
        'pp636
        '
        Me.pp636.Location = New System.Drawing.Point(823, 473)
        Me.pp636.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp636.Name = "pp636"
        Me.pp636.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.pp636.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp636.Size = New System.Drawing.Size(152, 21)
        Me.pp636.TabIndex = 36
        '
        'ppp631
        '
        Me.ppp631.Location = New System.Drawing.Point(622, 343)
        Me.ppp631.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp631.Name = "ppp631"
        Me.ppp631.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.ppp631.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp631.Size = New System.Drawing.Size(152, 21)
        Me.ppp631.TabIndex = 11
        '
        'pp631
        '
        Me.pp631.Location = New System.Drawing.Point(823, 343)
        Me.pp631.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp631.Name = "pp631"
        Me.pp631.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.pp631.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp631.Size = New System.Drawing.Size(152, 21)
        Me.pp631.TabIndex = 31
        '
        'ppp635
        '
        Me.ppp635.Location = New System.Drawing.Point(622, 448)
        Me.ppp635.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp635.Name = "ppp635"
        Me.ppp635.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.ppp635.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp635.Size = New System.Drawing.Size(152, 21)
        Me.ppp635.TabIndex = 15
        '
        'pp635
        '
        Me.pp635.Location = New System.Drawing.Point(823, 448)
        Me.pp635.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp635.Name = "pp635"
        Me.pp635.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.pp635.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp635.Size = New System.Drawing.Size(152, 21)
        Me.pp635.TabIndex = 35
        '
        'ppp630
        '
        Me.ppp630.Location = New System.Drawing.Point(622, 318)
        Me.ppp630.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp630.Name = "ppp630"
        Me.ppp630.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.ppp630.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp630.Size = New System.Drawing.Size(152, 21)
        Me.ppp630.TabIndex = 10
        '
        'pp630
        '
        Me.pp630.Location = New System.Drawing.Point(823, 318)
        Me.pp630.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp630.Name = "pp630"
        Me.pp630.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.pp630.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp630.Size = New System.Drawing.Size(152, 21)
        Me.pp630.TabIndex = 30
        '
        'ppp634
        '
        Me.ppp634.Location = New System.Drawing.Point(622, 422)
        Me.ppp634.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp634.Name = "ppp634"
        Me.ppp634.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.ppp634.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp634.Size = New System.Drawing.Size(152, 21)
        Me.ppp634.TabIndex = 14
        '
        'pp634
        '
        Me.pp634.Location = New System.Drawing.Point(823, 422)
        Me.pp634.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp634.Name = "pp634"
        Me.pp634.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.pp634.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp634.Size = New System.Drawing.Size(152, 21)
        Me.pp634.TabIndex = 34
        '
        'ppp629
        '
        Me.ppp629.Location = New System.Drawing.Point(622, 292)
        Me.ppp629.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp629.Name = "ppp629"
        Me.ppp629.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.ppp629.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp629.Size = New System.Drawing.Size(152, 21)
        Me.ppp629.TabIndex = 9
        '
        'pp629
        '
        Me.pp629.Location = New System.Drawing.Point(823, 292)
        Me.pp629.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp629.Name = "pp629"
        Me.pp629.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.pp629.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp629.Size = New System.Drawing.Size(152, 21)
        Me.pp629.TabIndex = 29
        '
        'ppp633
        '
        Me.ppp633.Location = New System.Drawing.Point(622, 396)
        Me.ppp633.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp633.Name = "ppp633"
        Me.ppp633.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.ppp633.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp633.Size = New System.Drawing.Size(152, 21)
        Me.ppp633.TabIndex = 13
        '
        'pp633
        '
        Me.pp633.Location = New System.Drawing.Point(823, 396)
        Me.pp633.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp633.Name = "pp633"
        Me.pp633.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.pp633.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp633.Size = New System.Drawing.Size(152, 21)
        Me.pp633.TabIndex = 33
        '
        'ppp628
        '
        Me.ppp628.Location = New System.Drawing.Point(622, 266)
        Me.ppp628.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp628.Name = "ppp628"
        Me.ppp628.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.ppp628.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp628.Size = New System.Drawing.Size(152, 21)
        Me.ppp628.TabIndex = 8
        '
        'pp628
        '
        Me.pp628.Location = New System.Drawing.Point(823, 266)
        Me.pp628.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp628.Name = "pp628"
        Me.pp628.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.pp628.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp628.Size = New System.Drawing.Size(152, 21)
        Me.pp628.TabIndex = 28
        '
        'ppp627
        '
        Me.ppp627.Location = New System.Drawing.Point(622, 240)
        Me.ppp627.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp627.Name = "ppp627"
        Me.ppp627.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.ppp627.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp627.Size = New System.Drawing.Size(152, 21)
        Me.ppp627.TabIndex = 7
        '
        'pp627
        '
        Me.pp627.Location = New System.Drawing.Point(823, 240)
        Me.pp627.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp627.Name = "pp627"
        Me.pp627.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.pp627.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp627.Size = New System.Drawing.Size(152, 21)
        Me.pp627.TabIndex = 27
        '
        'ppp626
        '
        Me.ppp626.Location = New System.Drawing.Point(622, 188)
        Me.ppp626.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp626.Name = "ppp626"
        Me.ppp626.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.ppp626.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp626.Size = New System.Drawing.Size(152, 21)
        Me.ppp626.TabIndex = 6
        '
        'pp626
        '
        Me.pp626.Location = New System.Drawing.Point(823, 188)
        Me.pp626.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp626.Name = "pp626"
        Me.pp626.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.pp626.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp626.Size = New System.Drawing.Size(152, 21)
        Me.pp626.TabIndex = 26
        '
        'ppp625
        '
        Me.ppp625.Location = New System.Drawing.Point(622, 162)
        Me.ppp625.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp625.Name = "ppp625"
        Me.ppp625.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.ppp625.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp625.Size = New System.Drawing.Size(152, 21)
        Me.ppp625.TabIndex = 5
        '
        'pp625
        '
        Me.pp625.Location = New System.Drawing.Point(823, 162)
        Me.pp625.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp625.Name = "pp625"
        Me.pp625.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.pp625.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp625.Size = New System.Drawing.Size(152, 21)
        Me.pp625.TabIndex = 25
        '
        'ppp624
        '
        Me.ppp624.Location = New System.Drawing.Point(622, 136)
        Me.ppp624.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp624.Name = "ppp624"
        Me.ppp624.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.ppp624.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp624.Size = New System.Drawing.Size(152, 21)
        Me.ppp624.TabIndex = 4
        '
        'pp624
        '
        Me.pp624.Location = New System.Drawing.Point(823, 136)
        Me.pp624.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp624.Name = "pp624"
        Me.pp624.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.pp624.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp624.Size = New System.Drawing.Size(152, 21)
        Me.pp624.TabIndex = 24
        '
        'ppp623
        '
        Me.ppp623.Location = New System.Drawing.Point(622, 110)
        Me.ppp623.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp623.Name = "ppp623"
        Me.ppp623.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.ppp623.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp623.Size = New System.Drawing.Size(152, 21)
        Me.ppp623.TabIndex = 3
        '
        'pp623
        '
        Me.pp623.Location = New System.Drawing.Point(823, 110)
        Me.pp623.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp623.Name = "pp623"
        Me.pp623.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.pp623.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp623.Size = New System.Drawing.Size(152, 21)
        Me.pp623.TabIndex = 23
        '
        'ppp622
        '
        Me.ppp622.Location = New System.Drawing.Point(622, 84)
        Me.ppp622.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp622.Name = "ppp622"
        Me.ppp622.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.ppp622.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp622.Size = New System.Drawing.Size(152, 21)
        Me.ppp622.TabIndex = 2
        '
        'pp622
        '
        Me.pp622.Location = New System.Drawing.Point(823, 84)
        Me.pp622.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp622.Name = "pp622"
        Me.pp622.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.pp622.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp622.Size = New System.Drawing.Size(152, 21)
        Me.pp622.TabIndex = 22
        '
        'ppp621
        '
        Me.ppp621.Location = New System.Drawing.Point(622, 58)
        Me.ppp621.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp621.Name = "ppp621"
        Me.ppp621.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.ppp621.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp621.Size = New System.Drawing.Size(152, 21)
        Me.ppp621.TabIndex = 1
        '
        'pp621
        '
        Me.pp621.Location = New System.Drawing.Point(823, 58)
        Me.pp621.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp621.Name = "pp621"
        Me.pp621.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.pp621.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp621.Size = New System.Drawing.Size(152, 21)
        Me.pp621.TabIndex = 21
        '
        'ppp620
        '
        Me.ppp620.Location = New System.Drawing.Point(622, 33)
        Me.ppp620.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp620.Name = "ppp620"
        Me.ppp620.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Long]
        Me.ppp620.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp620.Size = New System.Drawing.Size(152, 21)
        Me.ppp620.TabIndex = 0
        '
        'pp620
        '
        Me.pp620.Location = New System.Drawing.Point(823, 33)
        Me.pp620.MaskInput = "-nnn,nnn,nnn,nnn"
    End Sub

End Class
