Partial Class Fin_Bilans_Formulari
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'UltraLabel294
        '
        Me.UltraLabel294.Location = New System.Drawing.Point(793, 165)
        Me.UltraLabel294.Name = "UltraLabel294"
        Me.UltraLabel294.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel294.TabIndex = 194
        Me.UltraLabel294.Text = "048"
        '
        'UltraLabel295
        '
        Appearance1.TextHAlignAsString = "Left"
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel295.Appearance = Appearance1
        Me.UltraLabel295.Location = New System.Drawing.Point(19, 139)
        Me.UltraLabel295.Name = "UltraLabel295"
        Me.UltraLabel295.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel295.TabIndex = 197
        Me.UltraLabel295.Text = " Побарувања од купувачи"
        '
        'UltraLabel296
        '
        Appearance2.TextHAlignAsString = "Left"
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel296.Appearance = Appearance2
        Me.UltraLabel296.Location = New System.Drawing.Point(793, 425)
        Me.UltraLabel296.Name = "UltraLabel296"
        Me.UltraLabel296.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel296.TabIndex = 196
        Me.UltraLabel296.Text = "058"
        '
        'UltraLabel297
        '
        Appearance3.TextHAlignAsString = "Left"
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel297.Appearance = Appearance3
        Me.UltraLabel297.Location = New System.Drawing.Point(19, 399)
        Me.UltraLabel297.Name = "UltraLabel297"
        Me.UltraLabel297.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel297.TabIndex = 195
        Me.UltraLabel297.Text = " Побарувања по дадени заеми "
        '
        'UltraLabel298
        '
        Appearance4.TextHAlignAsString = "Left"
        Appearance4.TextVAlignAsString = "Middle"
        Me.UltraLabel298.Appearance = Appearance4
        Me.UltraLabel298.Location = New System.Drawing.Point(795, 321)
        Me.UltraLabel298.Name = "UltraLabel298"
        Me.UltraLabel298.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel298.TabIndex = 206
        Me.UltraLabel298.Text = "054"
        '
        'UltraLabel299
        '
        Appearance5.TextHAlignAsString = "Left"
        Appearance5.TextVAlignAsString = "Middle"
        Me.UltraLabel299.Appearance = Appearance5
        Me.UltraLabel299.Location = New System.Drawing.Point(21, 295)
        Me.UltraLabel299.Name = "UltraLabel299"
        Me.UltraLabel299.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel299.TabIndex = 217
        Me.UltraLabel299.Text = " Вложувања во хартии од вредност  (054+055)"
        '
        'UltraLabel300
        '
        Appearance6.TextHAlignAsString = "Left"
        Appearance6.TextVAlignAsString = "Middle"
        Me.UltraLabel300.Appearance = Appearance6
        Me.UltraLabel300.Location = New System.Drawing.Point(793, 138)
        Me.UltraLabel300.Name = "UltraLabel300"
        Me.UltraLabel300.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel300.TabIndex = 216
        Me.UltraLabel300.Text = "047"
        '
        'UltraLabel301
        '
        Appearance7.TextHAlignAsString = "Left"
        Appearance7.TextVAlignAsString = "Middle"
        Me.UltraLabel301.Appearance = Appearance7
        Me.UltraLabel301.Location = New System.Drawing.Point(793, 113)
        Me.UltraLabel301.Name = "UltraLabel301"
        Me.UltraLabel301.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel301.TabIndex = 215
        Me.UltraLabel301.Text = "046"
        '
        'UltraLabel302
        '
        Appearance8.TextHAlignAsString = "Left"
        Appearance8.TextVAlignAsString = "Middle"
        Me.UltraLabel302.Appearance = Appearance8
        Me.UltraLabel302.Location = New System.Drawing.Point(19, 113)
        Me.UltraLabel302.Name = "UltraLabel302"
        Me.UltraLabel302.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel302.TabIndex = 218
        Me.UltraLabel302.Text = " Побарувања од поврзани друштва "
        '
        'UltraLabel303
        '
        Appearance9.TextHAlignAsString = "Left"
        Appearance9.TextVAlignAsString = "Middle"
        Me.UltraLabel303.Appearance = Appearance9
        Me.UltraLabel303.Location = New System.Drawing.Point(795, 295)
        Me.UltraLabel303.Name = "UltraLabel303"
        Me.UltraLabel303.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel303.TabIndex = 221
        Me.UltraLabel303.Text = "053"
        '
        'UltraLabel304
        '
        Appearance10.TextHAlignAsString = "Left"
        Appearance10.TextVAlignAsString = "Middle"
        Me.UltraLabel304.Appearance = Appearance10
        Me.UltraLabel304.Location = New System.Drawing.Point(21, 269)
        Me.UltraLabel304.Name = "UltraLabel304"
        Me.UltraLabel304.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel304.TabIndex = 220
        Me.UltraLabel304.Text = " IV. КРАТКОРОЧНИ ФИНАНСИСКИ СРЕДСТВА (053+056+057+058)"
        '
        'UltraLabel305
        '
        Appearance11.TextHAlignAsString = "Left"
        Appearance11.TextVAlignAsString = "Middle"
        Me.UltraLabel305.Appearance = Appearance11
        Me.UltraLabel305.Location = New System.Drawing.Point(793, 87)
        Me.UltraLabel305.Name = "UltraLabel305"
        Me.UltraLabel305.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel305.TabIndex = 219
        Me.UltraLabel305.Text = "045"
        '
        'UltraLabel306
        '
        Appearance12.TextHAlignAsString = "Left"
        Appearance12.TextVAlignAsString = "Middle"
        Me.UltraLabel306.Appearance = Appearance12
        Me.UltraLabel306.Location = New System.Drawing.Point(19, 87)
        Me.UltraLabel306.Name = "UltraLabel306"
        Me.UltraLabel306.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel306.TabIndex = 214
        Me.UltraLabel306.Text = "  III. КРАТКОРОЧНИ ПОБАРУВАЊА  (046+047+048+049+050+051)"
        '
        'UltraLabel307
        '
        Appearance13.TextHAlignAsString = "Left"
        Appearance13.TextVAlignAsString = "Middle"
        Me.UltraLabel307.Appearance = Appearance13
        Me.UltraLabel307.Location = New System.Drawing.Point(795, 269)
        Me.UltraLabel307.Name = "UltraLabel307"
        Me.UltraLabel307.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel307.TabIndex = 209
        Me.UltraLabel307.Text = "052"
        '
        'UltraLabel308
        '
        Appearance14.TextHAlignAsString = "Left"
        Appearance14.TextVAlignAsString = "Middle"
        Me.UltraLabel308.Appearance = Appearance14
        Me.UltraLabel308.Location = New System.Drawing.Point(793, 61)
        Me.UltraLabel308.Name = "UltraLabel308"
        Me.UltraLabel308.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel308.TabIndex = 208
        Me.UltraLabel308.Text = "044"
        '
        'UltraLabel309
        '
        Appearance15.TextHAlignAsString = "Left"
        Appearance15.TextVAlignAsString = "Middle"
        Me.UltraLabel309.Appearance = Appearance15
        Me.UltraLabel309.Location = New System.Drawing.Point(21, 243)
        Me.UltraLabel309.Name = "UltraLabel309"
        Me.UltraLabel309.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel309.TabIndex = 207
        Me.UltraLabel309.Text = " Останати краткорочни побарувања"
        '
        'UltraLabel310
        '
        Appearance16.TextHAlignAsString = "Left"
        Appearance16.TextVAlignAsString = "Middle"
        Me.UltraLabel310.Appearance = Appearance16
        Me.UltraLabel310.Location = New System.Drawing.Point(795, 243)
        Me.UltraLabel310.Name = "UltraLabel310"
        Me.UltraLabel310.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel310.TabIndex = 210
        Me.UltraLabel310.Text = "051"
        '
        'UltraLabel311
        '
        Appearance17.TextHAlignAsString = "Left"
        Appearance17.TextVAlignAsString = "Middle"
        Me.UltraLabel311.Appearance = Appearance17
        Me.UltraLabel311.Location = New System.Drawing.Point(19, 61)
        Me.UltraLabel311.Name = "UltraLabel311"
        Me.UltraLabel311.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel311.TabIndex = 213
        Me.UltraLabel311.Text = " II. СРЕДСТВА (ИЛИ ГРУПИ ЗА ОТУЃУВАЊЕ НАМЕНЕТИ ЗА ПРОДАЖБА И ПРЕКИНАТИ РАБОТ" & _
    "ЕЊА"
        '
        'UltraLabel312
        '
        Appearance18.TextHAlignAsString = "Left"
        Appearance18.TextVAlignAsString = "Middle"
        Me.UltraLabel312.Appearance = Appearance18
        Me.UltraLabel312.Location = New System.Drawing.Point(793, 35)
        Me.UltraLabel312.Name = "UltraLabel312"
        Me.UltraLabel312.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel312.TabIndex = 212
        Me.UltraLabel312.Text = "043"
        '
        'UltraLabel313
        '
        Appearance19.TextHAlignAsString = "Left"
        Appearance19.TextVAlignAsString = "Middle"
        Me.UltraLabel313.Appearance = Appearance19
        Me.UltraLabel313.Location = New System.Drawing.Point(21, 217)
        Me.UltraLabel313.Name = "UltraLabel313"
        Me.UltraLabel313.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel313.TabIndex = 211
        Me.UltraLabel313.Text = " Побарувања од вработените"
        '
        'UltraLabel314
        '
        Appearance20.TextHAlignAsString = "Left"
        Appearance20.TextVAlignAsString = "Middle"
        Me.UltraLabel314.Appearance = Appearance20
        Me.UltraLabel314.Location = New System.Drawing.Point(19, 35)
        Me.UltraLabel314.Name = "UltraLabel314"
        Me.UltraLabel314.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel314.TabIndex = 201
        Me.UltraLabel314.Text = "Залихи на биолошки средства"
        '
        'UltraTabPageControl13
        '
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel928)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel929)
        Me.UltraTabPageControl13.Controls.Add(Me.pbs084)
        Me.UltraTabPageControl13.Controls.Add(Me.bs084)
        Me.UltraTabPageControl13.Controls.Add(Me.pbs083)
        Me.UltraTabPageControl13.Controls.Add(Me.bs083)
        Me.UltraTabPageControl13.Controls.Add(Me.pbs082)
        Me.UltraTabPageControl13.Controls.Add(Me.bs082)
        Me.UltraTabPageControl13.Controls.Add(Me.pbs077)
        Me.UltraTabPageControl13.Controls.Add(Me.bs077)
        Me.UltraTabPageControl13.Controls.Add(Me.pbs081)
        Me.UltraTabPageControl13.Controls.Add(Me.bs081)
        Me.UltraTabPageControl13.Controls.Add(Me.pbs076)
        Me.UltraTabPageControl13.Controls.Add(Me.bs076)
        Me.UltraTabPageControl13.Controls.Add(Me.pbs080)
        Me.UltraTabPageControl13.Controls.Add(Me.bs080)
        Me.UltraTabPageControl13.Controls.Add(Me.pbs075)
        Me.UltraTabPageControl13.Controls.Add(Me.bs075)
        Me.UltraTabPageControl13.Controls.Add(Me.pbs079)
        Me.UltraTabPageControl13.Controls.Add(Me.bs079)
        Me.UltraTabPageControl13.Controls.Add(Me.pbs074)
        Me.UltraTabPageControl13.Controls.Add(Me.bs074)
        Me.UltraTabPageControl13.Controls.Add(Me.pbs078)
        Me.UltraTabPageControl13.Controls.Add(Me.bs078)
        Me.UltraTabPageControl13.Controls.Add(Me.pbs073)
        Me.UltraTabPageControl13.Controls.Add(Me.bs073)
        Me.UltraTabPageControl13.Controls.Add(Me.pbs072)
        Me.UltraTabPageControl13.Controls.Add(Me.bs072)
        Me.UltraTabPageControl13.Controls.Add(Me.pbs071)
        Me.UltraTabPageControl13.Controls.Add(Me.bs071)
        Me.UltraTabPageControl13.Controls.Add(Me.pbs070)
        Me.UltraTabPageControl13.Controls.Add(Me.bs070)
        Me.UltraTabPageControl13.Controls.Add(Me.pbs069)
        Me.UltraTabPageControl13.Controls.Add(Me.bs069)
        Me.UltraTabPageControl13.Controls.Add(Me.pbs068)
        Me.UltraTabPageControl13.Controls.Add(Me.bs068)
        Me.UltraTabPageControl13.Controls.Add(Me.pbs067)
        Me.UltraTabPageControl13.Controls.Add(Me.bs067)
        Me.UltraTabPageControl13.Controls.Add(Me.pbs066)
        Me.UltraTabPageControl13.Controls.Add(Me.bs066)
        Me.UltraTabPageControl13.Controls.Add(Me.pbs065)
        Me.UltraTabPageControl13.Controls.Add(Me.bs065)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel315)
        Me.UltraTabPageControl13.Controls.Add(Me.pbs064)
        Me.UltraTabPageControl13.Controls.Add(Me.bs064)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel316)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel317)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel318)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel319)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel320)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel321)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel322)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel323)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel324)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel325)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel326)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel327)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel328)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel329)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel330)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel331)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel332)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel333)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel334)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel335)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel336)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel337)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel338)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel339)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel340)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel341)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel342)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel343)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel344)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel345)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel346)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel347)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel348)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel349)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel350)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel351)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel352)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel353)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel354)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel355)
        Me.UltraTabPageControl13.Controls.Add(Me.UltraLabel356)
        Me.UltraTabPageControl13.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl13.Name = "UltraTabPageControl13"
        Me.UltraTabPageControl13.Size = New System.Drawing.Size(998, 585)
        '
        'UltraLabel928
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.UltraLabel928.Appearance = Appearance21
        Me.UltraLabel928.Location = New System.Drawing.Point(833, 8)
        Me.UltraLabel928.Name = "UltraLabel928"
        Me.UltraLabel928.Size = New System.Drawing.Size(152, 20)
        Me.UltraLabel928.TabIndex = 236
        Me.UltraLabel928.Text = "ТЕКОВНА"
        '
        'UltraLabel929
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.UltraLabel929.Appearance = Appearance22
        Me.UltraLabel929.Location = New System.Drawing.Point(632, 8)
        Me.UltraLabel929.Name = "UltraLabel929"
        Me.UltraLabel929.Size = New System.Drawing.Size(152, 20)
        Me.UltraLabel929.TabIndex = 235
        Me.UltraLabel929.Text = "ПРЕТХОДНА"
        '
        'pbs084
        '
        Me.pbs084.Location = New System.Drawing.Point(632, 555)
        Me.pbs084.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs084.Name = "pbs084"
        Me.pbs084.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs084.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs084.Size = New System.Drawing.Size(152, 21)
        Me.pbs084.TabIndex = 20
        '
        'bs084
        '
        Me.bs084.Location = New System.Drawing.Point(833, 556)
        Me.bs084.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs084.Name = "bs084"
        Me.bs084.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs084.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs084.Size = New System.Drawing.Size(152, 21)
        Me.bs084.TabIndex = 41
        '
        'pbs083
        '
        Me.pbs083.Location = New System.Drawing.Point(632, 528)
        Me.pbs083.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs083.Name = "pbs083"
        Me.pbs083.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs083.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs083.Size = New System.Drawing.Size(152, 21)
        Me.pbs083.TabIndex = 19
        '
        'bs083
        '
        Me.bs083.Location = New System.Drawing.Point(833, 529)
        Me.bs083.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs083.Name = "bs083"
        Me.bs083.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs083.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs083.Size = New System.Drawing.Size(152, 21)
        Me.bs083.TabIndex = 40
        '
        'pbs082
        '
        Me.pbs082.Location = New System.Drawing.Point(632, 501)
        Me.pbs082.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs082.Name = "pbs082"
        Me.pbs082.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs082.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs082.Size = New System.Drawing.Size(152, 21)
        Me.pbs082.TabIndex = 18
        '
        'bs082
        '
        Me.bs082.Location = New System.Drawing.Point(833, 502)
        Me.bs082.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs082.Name = "bs082"
        Me.bs082.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs082.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs082.Size = New System.Drawing.Size(152, 21)
        Me.bs082.TabIndex = 39
        '
        'pbs077
        '
        Me.pbs077.Location = New System.Drawing.Point(632, 371)
        Me.pbs077.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs077.Name = "pbs077"
        Me.pbs077.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs077.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs077.Size = New System.Drawing.Size(152, 21)
        Me.pbs077.TabIndex = 13
        '
        'bs077
        '
        Me.bs077.Location = New System.Drawing.Point(833, 372)
        Me.bs077.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs077.Name = "bs077"
        Me.bs077.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs077.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs077.Size = New System.Drawing.Size(152, 21)
        Me.bs077.TabIndex = 34
        '
        'pbs081
        '
        Me.pbs081.Location = New System.Drawing.Point(632, 474)
        Me.pbs081.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs081.Name = "pbs081"
        Me.pbs081.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs081.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs081.Size = New System.Drawing.Size(152, 21)
        Me.pbs081.TabIndex = 17
        '
        'bs081
        '
        Me.bs081.Location = New System.Drawing.Point(833, 475)
        Me.bs081.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs081.Name = "bs081"
        Me.bs081.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs081.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs081.Size = New System.Drawing.Size(152, 21)
        Me.bs081.TabIndex = 38
        '
        'pbs076
        '
        Me.pbs076.Location = New System.Drawing.Point(632, 344)
        Me.pbs076.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs076.Name = "pbs076"
        Me.pbs076.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs076.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs076.Size = New System.Drawing.Size(152, 21)
        Me.pbs076.TabIndex = 12
        '
        'bs076
        '
        Me.bs076.Location = New System.Drawing.Point(833, 345)
        Me.bs076.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs076.Name = "bs076"
        Me.bs076.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs076.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs076.Size = New System.Drawing.Size(152, 21)
        Me.bs076.TabIndex = 33
        '
        'pbs080
        '
        Me.pbs080.Location = New System.Drawing.Point(632, 449)
        Me.pbs080.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs080.Name = "pbs080"
        Me.pbs080.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs080.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs080.Size = New System.Drawing.Size(152, 21)
        Me.pbs080.TabIndex = 16
        '
        'bs080
        '
        Me.bs080.Location = New System.Drawing.Point(833, 450)
        Me.bs080.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs080.Name = "bs080"
        Me.bs080.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs080.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs080.Size = New System.Drawing.Size(152, 21)
        Me.bs080.TabIndex = 37
        '
        'pbs075
        '
        Me.pbs075.Location = New System.Drawing.Point(632, 319)
        Me.pbs075.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs075.Name = "pbs075"
        Me.pbs075.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs075.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs075.Size = New System.Drawing.Size(152, 21)
        Me.pbs075.TabIndex = 11
        '
        'bs075
        '
        Me.bs075.Location = New System.Drawing.Point(833, 320)
        Me.bs075.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs075.Name = "bs075"
        Me.bs075.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs075.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs075.Size = New System.Drawing.Size(152, 21)
        Me.bs075.TabIndex = 32
        '
        'pbs079
        '
        Me.pbs079.Location = New System.Drawing.Point(632, 423)
        Me.pbs079.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs079.Name = "pbs079"
        Me.pbs079.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs079.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs079.Size = New System.Drawing.Size(152, 21)
        Me.pbs079.TabIndex = 15
        '
        'bs079
        '
        Me.bs079.Location = New System.Drawing.Point(833, 424)
        Me.bs079.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs079.Name = "bs079"
        Me.bs079.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs079.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs079.Size = New System.Drawing.Size(152, 21)
        Me.bs079.TabIndex = 36
        '
        'pbs074
        '
        Me.pbs074.Location = New System.Drawing.Point(632, 293)
        Me.pbs074.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs074.Name = "pbs074"
        Me.pbs074.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs074.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs074.Size = New System.Drawing.Size(152, 21)
        Me.pbs074.TabIndex = 10
        '
        'bs074
        '
        Me.bs074.Location = New System.Drawing.Point(833, 294)
        Me.bs074.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs074.Name = "bs074"
        Me.bs074.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs074.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs074.Size = New System.Drawing.Size(152, 21)
        Me.bs074.TabIndex = 31
        '
        'pbs078
        '
        Me.pbs078.Location = New System.Drawing.Point(632, 397)
        Me.pbs078.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs078.Name = "pbs078"
        Me.pbs078.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs078.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs078.Size = New System.Drawing.Size(152, 21)
        Me.pbs078.TabIndex = 14
        '
        'bs078
        '
        Me.bs078.Location = New System.Drawing.Point(833, 398)
        Me.bs078.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs078.Name = "bs078"
        Me.bs078.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs078.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs078.Size = New System.Drawing.Size(152, 21)
        Me.bs078.TabIndex = 35
        '
        'pbs073
        '
        Me.pbs073.Location = New System.Drawing.Point(632, 267)
        Me.pbs073.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs073.Name = "pbs073"
        Me.pbs073.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs073.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs073.Size = New System.Drawing.Size(152, 21)
        Me.pbs073.TabIndex = 9
        '
        'bs073
        '
        Me.bs073.Location = New System.Drawing.Point(833, 268)
        Me.bs073.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs073.Name = "bs073"
        Me.bs073.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs073.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs073.Size = New System.Drawing.Size(152, 21)
        Me.bs073.TabIndex = 30
        '
        'pbs072
        '
        Me.pbs072.Location = New System.Drawing.Point(632, 241)
        Me.pbs072.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs072.Name = "pbs072"
        Me.pbs072.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs072.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs072.Size = New System.Drawing.Size(152, 21)
        Me.pbs072.TabIndex = 8
        '
        'bs072
        '
        Me.bs072.Location = New System.Drawing.Point(833, 242)
        Me.bs072.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs072.Name = "bs072"
        Me.bs072.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs072.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs072.Size = New System.Drawing.Size(152, 21)
        Me.bs072.TabIndex = 29
        '
        'pbs071
        '
        Me.pbs071.Location = New System.Drawing.Point(632, 215)
        Me.pbs071.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs071.Name = "pbs071"
        Me.pbs071.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs071.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs071.Size = New System.Drawing.Size(152, 21)
        Me.pbs071.TabIndex = 7
        '
        'bs071
        '
        Me.bs071.Location = New System.Drawing.Point(833, 216)
        Me.bs071.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs071.Name = "bs071"
        Me.bs071.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs071.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs071.Size = New System.Drawing.Size(152, 21)
        Me.bs071.TabIndex = 28
        '
        'pbs070
        '
        Me.pbs070.Location = New System.Drawing.Point(632, 189)
        Me.pbs070.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs070.Name = "pbs070"
        Me.pbs070.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs070.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs070.Size = New System.Drawing.Size(152, 21)
        Me.pbs070.TabIndex = 6
        '
        'bs070
        '
        Me.bs070.Location = New System.Drawing.Point(833, 190)
        Me.bs070.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs070.Name = "bs070"
        Me.bs070.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs070.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs070.Size = New System.Drawing.Size(152, 21)
        Me.bs070.TabIndex = 27
        '
        'pbs069
        '
        Me.pbs069.Location = New System.Drawing.Point(632, 163)
        Me.pbs069.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs069.Name = "pbs069"
        Me.pbs069.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs069.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs069.Size = New System.Drawing.Size(152, 21)
        Me.pbs069.TabIndex = 5
        '
        'bs069
        '
        Me.bs069.Location = New System.Drawing.Point(833, 164)
        Me.bs069.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs069.Name = "bs069"
        Me.bs069.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs069.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs069.Size = New System.Drawing.Size(152, 21)
        Me.bs069.TabIndex = 26
        '
        'pbs068
        '
        Me.pbs068.Location = New System.Drawing.Point(632, 137)
        Me.pbs068.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs068.Name = "pbs068"
        Me.pbs068.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs068.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs068.Size = New System.Drawing.Size(152, 21)
        Me.pbs068.TabIndex = 4
        '
        'bs068
        '
        Me.bs068.Location = New System.Drawing.Point(833, 138)
        Me.bs068.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs068.Name = "bs068"
        Me.bs068.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs068.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs068.Size = New System.Drawing.Size(152, 21)
        Me.bs068.TabIndex = 25
        '
        'pbs067
        '
        Me.pbs067.Location = New System.Drawing.Point(632, 111)
        Me.pbs067.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs067.Name = "pbs067"
        Me.pbs067.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs067.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs067.Size = New System.Drawing.Size(152, 21)
        Me.pbs067.TabIndex = 3
        '
        'bs067
        '
        Me.bs067.Location = New System.Drawing.Point(833, 112)
        Me.bs067.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs067.Name = "bs067"
        Me.bs067.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs067.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs067.Size = New System.Drawing.Size(152, 21)
        Me.bs067.TabIndex = 24
        '
        'pbs066
        '
        Me.pbs066.Location = New System.Drawing.Point(632, 85)
        Me.pbs066.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs066.Name = "pbs066"
        Me.pbs066.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs066.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs066.Size = New System.Drawing.Size(152, 21)
        Me.pbs066.TabIndex = 2
        '
        'bs066
        '
        Me.bs066.Location = New System.Drawing.Point(833, 86)
        Me.bs066.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs066.Name = "bs066"
        Me.bs066.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs066.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs066.Size = New System.Drawing.Size(152, 21)
    End Sub

End Class
