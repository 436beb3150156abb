Partial Class Bilans_Budget_Folmurari
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()

        Dim Appearance392 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance393 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance394 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance395 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance396 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance397 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance398 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance399 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance400 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance401 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance402 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance403 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance404 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance405 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance406 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance407 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance408 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance409 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance410 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance

        pbp10.TabIndex = 220
        bp9.Location = New System.Drawing.Point(856, 245)
        bp9.MaskInput = "nnn,nnn,nnn,nnn"
        bp9.Name = "bp9"
        bp9.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bp9.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp9.Size = New System.Drawing.Size(136, 24)
        bp9.TabIndex = 221
        Appearance392.TextHAlignAsString = "Center"
        UltraLabel183.Appearance = Appearance392
        UltraLabel183.Location = New System.Drawing.Point(644, 544)
        UltraLabel183.Name = "UltraLabel183"
        UltraLabel183.Size = New System.Drawing.Size(64, 23)
        UltraLabel183.TabIndex = 179
        UltraLabel183.Text = "019"
        Appearance393.TextHAlignAsString = "Center"
        UltraLabel184.Appearance = Appearance393
        UltraLabel184.Location = New System.Drawing.Point(644, 515)
        UltraLabel184.Name = "UltraLabel184"
        UltraLabel184.Size = New System.Drawing.Size(64, 23)
        UltraLabel184.TabIndex = 178
        UltraLabel184.Text = "018"
        pbp9.Location = New System.Drawing.Point(714, 245)
        pbp9.MaskInput = "nnn,nnn,nnn,nnn"
        pbp9.Name = "pbp9"
        pbp9.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbp9.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp9.Size = New System.Drawing.Size(136, 24)
        pbp9.TabIndex = 219
        Appearance394.TextHAlignAsString = "Center"
        UltraLabel185.Appearance = Appearance394
        UltraLabel185.Location = New System.Drawing.Point(644, 485)
        UltraLabel185.Name = "UltraLabel185"
        UltraLabel185.Size = New System.Drawing.Size(64, 23)
        UltraLabel185.TabIndex = 183
        UltraLabel185.Text = "017"
        bp8.Location = New System.Drawing.Point(856, 215)
        bp8.MaskInput = "nnn,nnn,nnn,nnn"
        bp8.Name = "bp8"
        bp8.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bp8.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp8.Size = New System.Drawing.Size(136, 24)
        bp8.TabIndex = 206
        Appearance395.TextHAlignAsString = "Center"
        UltraLabel186.Appearance = Appearance395
        UltraLabel186.Location = New System.Drawing.Point(644, 455)
        UltraLabel186.Name = "UltraLabel186"
        UltraLabel186.Size = New System.Drawing.Size(64, 23)
        UltraLabel186.TabIndex = 180
        UltraLabel186.Text = "016"
        pbp8.Location = New System.Drawing.Point(714, 215)
        pbp8.MaskInput = "nnn,nnn,nnn,nnn"
        pbp8.Name = "pbp8"
        pbp8.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbp8.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp8.Size = New System.Drawing.Size(136, 24)
        pbp8.TabIndex = 204
        Appearance396.TextHAlignAsString = "Center"
        UltraLabel187.Appearance = Appearance396
        UltraLabel187.Location = New System.Drawing.Point(644, 425)
        UltraLabel187.Name = "UltraLabel187"
        UltraLabel187.Size = New System.Drawing.Size(64, 23)
        UltraLabel187.TabIndex = 177
        UltraLabel187.Text = "015"
        bp7.Location = New System.Drawing.Point(856, 185)
        bp7.MaskInput = "nnn,nnn,nnn,nnn"
        bp7.Name = "bp7"
        bp7.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bp7.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp7.Size = New System.Drawing.Size(136, 24)
        bp7.TabIndex = 208
        Appearance397.TextHAlignAsString = "Center"
        UltraLabel188.Appearance = Appearance397
        UltraLabel188.Location = New System.Drawing.Point(644, 395)
        UltraLabel188.Name = "UltraLabel188"
        UltraLabel188.Size = New System.Drawing.Size(64, 23)
        UltraLabel188.TabIndex = 181
        UltraLabel188.Text = "014"
        pbp7.Location = New System.Drawing.Point(714, 185)
        pbp7.MaskInput = "nnn,nnn,nnn,nnn"
        pbp7.Name = "pbp7"
        pbp7.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbp7.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp7.Size = New System.Drawing.Size(136, 24)
        pbp7.TabIndex = 209
        Appearance398.TextHAlignAsString = "Center"
        UltraLabel189.Appearance = Appearance398
        UltraLabel189.Location = New System.Drawing.Point(644, 365)
        UltraLabel189.Name = "UltraLabel189"
        UltraLabel189.Size = New System.Drawing.Size(64, 23)
        UltraLabel189.TabIndex = 176
        UltraLabel189.Text = "013"
        bp6.Location = New System.Drawing.Point(856, 155)
        bp6.MaskInput = "nnn,nnn,nnn,nnn"
        bp6.Name = "bp6"
        bp6.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bp6.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp6.Size = New System.Drawing.Size(136, 24)
        bp6.TabIndex = 210
        Appearance399.TextHAlignAsString = "Center"
        UltraLabel190.Appearance = Appearance399
        UltraLabel190.Location = New System.Drawing.Point(644, 335)
        UltraLabel190.Name = "UltraLabel190"
        UltraLabel190.Size = New System.Drawing.Size(64, 23)
        UltraLabel190.TabIndex = 155
        UltraLabel190.Text = "012"
        pbp6.Location = New System.Drawing.Point(714, 155)
        pbp6.MaskInput = "nnn,nnn,nnn,nnn"
        pbp6.Name = "pbp6"
        pbp6.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbp6.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp6.Size = New System.Drawing.Size(136, 24)
        pbp6.TabIndex = 212
        Appearance400.TextHAlignAsString = "Center"
        UltraLabel191.Appearance = Appearance400
        UltraLabel191.Location = New System.Drawing.Point(644, 305)
        UltraLabel191.Name = "UltraLabel191"
        UltraLabel191.Size = New System.Drawing.Size(64, 23)
        UltraLabel191.TabIndex = 154
        UltraLabel191.Text = "011"
        bp5.Location = New System.Drawing.Point(856, 125)
        bp5.MaskInput = "nnn,nnn,nnn,nnn"
        bp5.Name = "bp5"
        bp5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bp5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp5.Size = New System.Drawing.Size(136, 24)
        bp5.TabIndex = 211
        Appearance401.TextHAlignAsString = "Center"
        UltraLabel192.Appearance = Appearance401
        UltraLabel192.Location = New System.Drawing.Point(644, 275)
        UltraLabel192.Name = "UltraLabel192"
        UltraLabel192.Size = New System.Drawing.Size(64, 23)
        UltraLabel192.TabIndex = 182
        UltraLabel192.Text = "010"
        pbp5.Location = New System.Drawing.Point(714, 125)
        pbp5.MaskInput = "nnn,nnn,nnn,nnn"
        pbp5.Name = "pbp5"
        pbp5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbp5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp5.Size = New System.Drawing.Size(136, 24)
        pbp5.TabIndex = 205
        UltraLabel193.Location = New System.Drawing.Point(8, 544)
        UltraLabel193.Name = "UltraLabel193"
        UltraLabel193.Size = New System.Drawing.Size(630, 23)
        UltraLabel193.TabIndex = 156
        UltraLabel193.Text = " Привремени вработувања"
        UltraLabel194.Location = New System.Drawing.Point(8, 515)
        UltraLabel194.Name = "UltraLabel194"
        UltraLabel194.Size = New System.Drawing.Size(630, 23)
        UltraLabel194.TabIndex = 157
        UltraLabel194.Text = " Други тековни расходи "
        Appearance402.TextHAlignAsString = "Center"
        UltraLabel195.Appearance = Appearance402
        UltraLabel195.Location = New System.Drawing.Point(644, 245)
        UltraLabel195.Name = "UltraLabel195"
        UltraLabel195.Size = New System.Drawing.Size(64, 23)
        UltraLabel195.TabIndex = 160
        UltraLabel195.Text = "009"
        UltraLabel196.Location = New System.Drawing.Point(8, 485)
        UltraLabel196.Name = "UltraLabel196"
        UltraLabel196.Size = New System.Drawing.Size(630, 23)
        UltraLabel196.TabIndex = 159
        UltraLabel196.Text = " Договорни услуги"
        bp4.Location = New System.Drawing.Point(856, 95)
        bp4.MaskInput = "nnn,nnn,nnn,nnn"
        bp4.Name = "bp4"
        bp4.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bp4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp4.Size = New System.Drawing.Size(136, 24)
        bp4.TabIndex = 207
        UltraLabel197.Location = New System.Drawing.Point(8, 455)
        UltraLabel197.Name = "UltraLabel197"
        UltraLabel197.Size = New System.Drawing.Size(630, 23)
        UltraLabel197.TabIndex = 158
        UltraLabel197.Text = " Поправки и тековно одржување"
        Appearance403.TextHAlignAsString = "Center"
        UltraLabel198.Appearance = Appearance403
        UltraLabel198.Location = New System.Drawing.Point(644, 215)
        UltraLabel198.Name = "UltraLabel198"
        UltraLabel198.Size = New System.Drawing.Size(64, 23)
        UltraLabel198.TabIndex = 148
        UltraLabel198.Text = "008"
        UltraLabel199.Location = New System.Drawing.Point(8, 425)
        UltraLabel199.Name = "UltraLabel199"
        UltraLabel199.Size = New System.Drawing.Size(630, 23)
        UltraLabel199.TabIndex = 147
        UltraLabel199.Text = " Материјали и ситен инвентар"
        pbp4.Location = New System.Drawing.Point(714, 95)
        pbp4.MaskInput = "nnn,nnn,nnn,nnn"
        pbp4.Name = "pbp4"
        pbp4.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbp4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp4.Size = New System.Drawing.Size(136, 24)
        pbp4.TabIndex = 218
        UltraLabel200.Location = New System.Drawing.Point(8, 395)
        UltraLabel200.Name = "UltraLabel200"
        UltraLabel200.Size = New System.Drawing.Size(630, 23)
        UltraLabel200.TabIndex = 146
        UltraLabel200.Text = " Комунални услуги, греење, комуникација и транспорт"
        Appearance404.TextHAlignAsString = "Center"
        UltraLabel201.Appearance = Appearance404
        UltraLabel201.Location = New System.Drawing.Point(644, 185)
        UltraLabel201.Name = "UltraLabel201"
        UltraLabel201.Size = New System.Drawing.Size(64, 23)
        UltraLabel201.TabIndex = 149
        UltraLabel201.Text = "007"
        UltraLabel202.Location = New System.Drawing.Point(8, 365)
        UltraLabel202.Name = "UltraLabel202"
        UltraLabel202.Size = New System.Drawing.Size(630, 23)
        UltraLabel202.TabIndex = 152
        UltraLabel202.Text = " Патни и дневни расходи"
        bp3.Location = New System.Drawing.Point(856, 65)
        bp3.MaskInput = "nnn,nnn,nnn,nnn"
        bp3.Name = "bp3"
        bp3.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bp3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp3.Size = New System.Drawing.Size(136, 24)
        bp3.TabIndex = 217
        UltraLabel203.Location = New System.Drawing.Point(8, 335)
        UltraLabel203.Name = "UltraLabel203"
        UltraLabel203.Size = New System.Drawing.Size(630, 23)
        UltraLabel203.TabIndex = 151
        UltraLabel203.Text = " в) СТОКИ И УСЛУГИ (од 013 до 019)"
        Appearance405.TextHAlignAsString = "Center"
        UltraLabel204.Appearance = Appearance405
        UltraLabel204.Location = New System.Drawing.Point(644, 155)
        UltraLabel204.Name = "UltraLabel204"
        UltraLabel204.Size = New System.Drawing.Size(64, 23)
        UltraLabel204.TabIndex = 150
        UltraLabel204.Text = "006"
        UltraLabel205.Location = New System.Drawing.Point(8, 305)
        UltraLabel205.Name = "UltraLabel205"
        UltraLabel205.Size = New System.Drawing.Size(630, 23)
        UltraLabel205.TabIndex = 161
        UltraLabel205.Text = " Резерви за капитални расходи"
        pbp3.Location = New System.Drawing.Point(714, 65)
        pbp3.MaskInput = "nnn,nnn,nnn,nnn"
        pbp3.Name = "pbp3"
        pbp3.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbp3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp3.Size = New System.Drawing.Size(136, 24)
        pbp3.TabIndex = 215
        UltraLabel206.Location = New System.Drawing.Point(8, 275)
        UltraLabel206.Name = "UltraLabel206"
        UltraLabel206.Size = New System.Drawing.Size(630, 23)
        UltraLabel206.TabIndex = 171
        UltraLabel206.Text = " Тековни резерви (разновидни расходи)"
        Appearance406.TextHAlignAsString = "Center"
        UltraLabel207.Appearance = Appearance406
        UltraLabel207.Location = New System.Drawing.Point(644, 125)
        UltraLabel207.Name = "UltraLabel207"
        UltraLabel207.Size = New System.Drawing.Size(64, 23)
        UltraLabel207.TabIndex = 170
        UltraLabel207.Text = "005"
        UltraLabel208.Location = New System.Drawing.Point(8, 245)
        UltraLabel208.Name = "UltraLabel208"
        UltraLabel208.Size = New System.Drawing.Size(630, 23)
        UltraLabel208.TabIndex = 169
        UltraLabel208.Text = " Постојана резерва (непредвидливи расходи)"
        bp2.Location = New System.Drawing.Point(856, 35)
        bp2.MaskInput = "nnn,nnn,nnn,nnn"
        bp2.Name = "bp2"
        bp2.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bp2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp2.Size = New System.Drawing.Size(136, 24)
        bp2.TabIndex = 189
        UltraLabel209.Location = New System.Drawing.Point(8, 215)
        UltraLabel209.Name = "UltraLabel209"
        UltraLabel209.Size = New System.Drawing.Size(630, 23)
        UltraLabel209.TabIndex = 172
        UltraLabel209.Text = " Финансирање на нови програми и потпрограми"
        Appearance407.TextHAlignAsString = "Center"
        UltraLabel210.Appearance = Appearance407
        UltraLabel210.Location = New System.Drawing.Point(644, 95)
        UltraLabel210.Name = "UltraLabel210"
        UltraLabel210.Size = New System.Drawing.Size(64, 23)
        UltraLabel210.TabIndex = 175
        UltraLabel210.Text = "004"
        UltraLabel211.Location = New System.Drawing.Point(8, 185)
        UltraLabel211.Name = "UltraLabel211"
        UltraLabel211.Size = New System.Drawing.Size(630, 23)
        UltraLabel211.TabIndex = 174
        UltraLabel211.Text = " б) РЕЗЕРВИ И НЕДЕФИНИРАНИ РАСХОДИ (од 008 до 011)"
        pbp2.Location = New System.Drawing.Point(714, 35)
        pbp2.MaskInput = "nnn,nnn,nnn,nnn"
        pbp2.Name = "pbp2"
        pbp2.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbp2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp2.Size = New System.Drawing.Size(136, 24)
        pbp2.TabIndex = 185
        UltraLabel212.Location = New System.Drawing.Point(8, 155)
        UltraLabel212.Name = "UltraLabel212"
        UltraLabel212.Size = New System.Drawing.Size(630, 23)
        UltraLabel212.TabIndex = 173
        UltraLabel212.Text = " Надоместоци"
        Appearance408.TextHAlignAsString = "Center"
        UltraLabel213.Appearance = Appearance408
        UltraLabel213.Location = New System.Drawing.Point(644, 65)
        UltraLabel213.Name = "UltraLabel213"
        UltraLabel213.Size = New System.Drawing.Size(64, 23)
        UltraLabel213.TabIndex = 164
        UltraLabel213.Text = "003"
        UltraLabel214.Location = New System.Drawing.Point(8, 125)
        UltraLabel214.Name = "UltraLabel214"
        UltraLabel214.Size = New System.Drawing.Size(630, 23)
        UltraLabel214.TabIndex = 163
        UltraLabel214.Text = " Останати придонеси од плати"
        bp1.Location = New System.Drawing.Point(856, 5)
        bp1.MaskInput = "nnn,nnn,nnn,nnn"
        bp1.Name = "bp1"
        bp1.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bp1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp1.Size = New System.Drawing.Size(136, 24)
        bp1.TabIndex = 202
        UltraLabel215.Location = New System.Drawing.Point(8, 95)
        UltraLabel215.Name = "UltraLabel215"
        UltraLabel215.Size = New System.Drawing.Size(630, 23)
        UltraLabel215.TabIndex = 162
        UltraLabel215.Text = " Придонеси за социјално осигурување"
        Appearance409.TextHAlignAsString = "Center"
        UltraLabel216.Appearance = Appearance409
        UltraLabel216.Location = New System.Drawing.Point(644, 35)
        UltraLabel216.Name = "UltraLabel216"
        UltraLabel216.Size = New System.Drawing.Size(64, 23)
        UltraLabel216.TabIndex = 165
        UltraLabel216.Text = "002"
        UltraLabel217.Location = New System.Drawing.Point(8, 65)
        UltraLabel217.Name = "UltraLabel217"
        UltraLabel217.Size = New System.Drawing.Size(630, 23)
        UltraLabel217.TabIndex = 168
        UltraLabel217.Text = " Плати и надоместоци "
        pbp1.Location = New System.Drawing.Point(714, 5)
        pbp1.MaskInput = "nnn,nnn,nnn,nnn"
        pbp1.Name = "pbp1"
        pbp1.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbp1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp1.Size = New System.Drawing.Size(136, 24)
        pbp1.TabIndex = 192
        UltraLabel218.Location = New System.Drawing.Point(8, 35)
        UltraLabel218.Name = "UltraLabel218"
        UltraLabel218.Size = New System.Drawing.Size(630, 23)
        UltraLabel218.TabIndex = 167
        UltraLabel218.Text = " а) ПЛАТИ И НАДОМЕСТОЦИ          (од 003 до 006)"
        Appearance410.TextHAlignAsString = "Center"
        UltraLabel219.Appearance = Appearance410
        UltraLabel219.Location = New System.Drawing.Point(644, 5)
        UltraLabel219.Name = "UltraLabel219"
        UltraLabel219.Size = New System.Drawing.Size(64, 23)
        UltraLabel219.TabIndex = 166
        UltraLabel219.Text = "001"
        UltraLabel220.Location = New System.Drawing.Point(8, 5)
        UltraLabel220.Name = "UltraLabel220"
        UltraLabel220.Size = New System.Drawing.Size(630, 23)
        UltraLabel220.TabIndex = 153
        UltraLabel220.Text = " ТЕКОВНИ РАСХОДИ  (002+007+012+020+024+029+033+039) "
        UltraTabPageControl9.Controls.Add(Me.bp38)
        UltraTabPageControl9.Controls.Add(Me.bp37)
        UltraTabPageControl9.Controls.Add(Me.pbp38)
        UltraTabPageControl9.Controls.Add(Me.pbp37)
        UltraTabPageControl9.Controls.Add(Me.bp36)
        UltraTabPageControl9.Controls.Add(Me.pbp36)
        UltraTabPageControl9.Controls.Add(Me.bp35)
        UltraTabPageControl9.Controls.Add(Me.pbp35)
        UltraTabPageControl9.Controls.Add(Me.bp34)
        UltraTabPageControl9.Controls.Add(Me.pbp34)
        UltraTabPageControl9.Controls.Add(Me.bp33)
        UltraTabPageControl9.Controls.Add(Me.pbp33)
        UltraTabPageControl9.Controls.Add(Me.bp32)
        UltraTabPageControl9.Controls.Add(Me.pbp32)
        UltraTabPageControl9.Controls.Add(Me.bp31)
        UltraTabPageControl9.Controls.Add(Me.pbp31)
        UltraTabPageControl9.Controls.Add(Me.bp30)
        UltraTabPageControl9.Controls.Add(Me.pbp30)
        UltraTabPageControl9.Controls.Add(Me.bp29)
        UltraTabPageControl9.Controls.Add(Me.pbp29)
        UltraTabPageControl9.Controls.Add(Me.bp28)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel221)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel222)
        UltraTabPageControl9.Controls.Add(Me.pbp28)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel223)
        UltraTabPageControl9.Controls.Add(Me.bp27)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel224)
        UltraTabPageControl9.Controls.Add(Me.pbp27)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel225)
        UltraTabPageControl9.Controls.Add(Me.bp26)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel226)
        UltraTabPageControl9.Controls.Add(Me.pbp26)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel227)
        UltraTabPageControl9.Controls.Add(Me.bp25)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel228)
        UltraTabPageControl9.Controls.Add(Me.pbp25)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel229)
        UltraTabPageControl9.Controls.Add(Me.bp24)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel230)
        UltraTabPageControl9.Controls.Add(Me.pbp24)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel231)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel232)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel233)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel234)
        UltraTabPageControl9.Controls.Add(Me.bp23)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel235)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel236)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel237)
        UltraTabPageControl9.Controls.Add(Me.pbp23)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel238)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel239)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel240)
        UltraTabPageControl9.Controls.Add(Me.bp22)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel241)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel242)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel243)
        UltraTabPageControl9.Controls.Add(Me.pbp22)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel244)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel245)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel246)
        UltraTabPageControl9.Controls.Add(Me.bp21)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel247)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel248)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel249)
        UltraTabPageControl9.Controls.Add(Me.pbp21)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel250)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel251)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel252)
        UltraTabPageControl9.Controls.Add(Me.bp20)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel253)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel254)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel255)
        UltraTabPageControl9.Controls.Add(Me.pbp20)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel256)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel257)
        UltraTabPageControl9.Controls.Add(Me.UltraLabel258)
        UltraTabPageControl9.Location = New System.Drawing.Point(-10000, -10000)
        UltraTabPageControl9.Name = "UltraTabPageControl9"
        UltraTabPageControl9.Size = New System.Drawing.Size(1000, 573)
        bp38.Location = New System.Drawing.Point(856, 544)
        bp38.MaskInput = "nnn,nnn,nnn,nnn"
        bp38.Name = "bp38"
        bp38.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bp38.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp38.Size = New System.Drawing.Size(136, 24)
        bp38.TabIndex = 194
        bp37.Location = New System.Drawing.Point(856, 515)
        bp37.MaskInput = "nnn,nnn,nnn,nnn"
        bp37.Name = "bp37"
        bp37.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bp37.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp37.Size = New System.Drawing.Size(136, 24)
        bp37.TabIndex = 195
        pbp38.Location = New System.Drawing.Point(714, 544)
        pbp38.MaskInput = "nnn,nnn,nnn,nnn"
        pbp38.Name = "pbp38"
        pbp38.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbp38.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp38.Size = New System.Drawing.Size(136, 24)
        pbp38.TabIndex = 197
        pbp37.Location = New System.Drawing.Point(714, 515)
        pbp37.MaskInput = "nnn,nnn,nnn,nnn"
        pbp37.Name = "pbp37"
        pbp37.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbp37.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp37.Size = New System.Drawing.Size(136, 24)
        pbp37.TabIndex = 196
        bp36.Location = New System.Drawing.Point(856, 485)
        bp36.MaskInput = "nnn,nnn,nnn,nnn"
        bp36.Name = "bp36"
        bp36.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bp36.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp36.Size = New System.Drawing.Size(136, 24)
        bp36.TabIndex = 193
        pbp36.Location = New System.Drawing.Point(714, 485)
        pbp36.MaskInput = "nnn,nnn,nnn,nnn"
        pbp36.Name = "pbp36"
        pbp36.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbp36.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp36.Size = New System.Drawing.Size(136, 24)
        pbp36.TabIndex = 198
        bp35.Location = New System.Drawing.Point(856, 455)
        bp35.MaskInput = "nnn,nnn,nnn,nnn"
        bp35.Name = "bp35"
        bp35.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bp35.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp35.Size = New System.Drawing.Size(136, 24)
        bp35.TabIndex = 201
        pbp35.Location = New System.Drawing.Point(714, 455)
        pbp35.MaskInput = "nnn,nnn,nnn,nnn"
        pbp35.Name = "pbp35"
        pbp35.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbp35.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp35.Size = New System.Drawing.Size(136, 24)
        pbp35.TabIndex = 199
        bp34.Location = New System.Drawing.Point(856, 425)
        bp34.MaskInput = "nnn,nnn,nnn,nnn"
        bp34.Name = "bp34"
        bp34.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bp34.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp34.Size = New System.Drawing.Size(136, 24)
        bp34.TabIndex = 200
        pbp34.Location = New System.Drawing.Point(714, 425)
        pbp34.MaskInput = "nnn,nnn,nnn,nnn"
        pbp34.Name = "pbp34"
        pbp34.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbp34.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp34.Size = New System.Drawing.Size(136, 24)
        pbp34.TabIndex = 184
        bp33.Location = New System.Drawing.Point(856, 395)
        bp33.MaskInput = "nnn,nnn,nnn,nnn"
        bp33.Name = "bp33"
        bp33.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bp33.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp33.Size = New System.Drawing.Size(136, 24)
        bp33.TabIndex = 186
        pbp33.Location = New System.Drawing.Point(714, 395)
        pbp33.MaskInput = "nnn,nnn,nnn,nnn"
        pbp33.Name = "pbp33"
        pbp33.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        pbp33.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp33.Size = New System.Drawing.Size(136, 24)
        pbp33.TabIndex = 190
        bp32.Location = New System.Drawing.Point(856, 365)
        bp32.MaskInput = "nnn,nnn,nnn,nnn"
        bp32.Name = "bp32"
        bp32.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        bp32.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp32.Size = New System.Drawing.Size(136, 24)
        bp32.TabIndex = 191
        pbp32.Location = New System.Drawing.Point(714, 365)
        pbp32.MaskInput = "nnn,nnn,nnn,nnn"
        pbp32.Name = "pbp32"
        pbp32.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]

    End Sub


End Class
