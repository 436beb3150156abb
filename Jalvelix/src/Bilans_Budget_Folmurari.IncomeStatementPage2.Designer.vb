Partial Class Bilans_Budget_Folmurari
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim Appearance328 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance329 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance330 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance331 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance332 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance333 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance334 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance335 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance336 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance337 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance338 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance339 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance340 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance341 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance342 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance343 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance344 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance345 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance346 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'pbp32
        '
        Me.pbp32.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp32.Size = New System.Drawing.Size(136, 24)
        Me.pbp32.TabIndex = 187
        '
        'bp31
        '
        Me.bp31.Location = New System.Drawing.Point(856, 335)
        Me.bp31.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp31.Name = "bp31"
        Me.bp31.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp31.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp31.Size = New System.Drawing.Size(136, 24)
        Me.bp31.TabIndex = 188
        '
        'pbp31
        '
        Me.pbp31.Location = New System.Drawing.Point(714, 335)
        Me.pbp31.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp31.Name = "pbp31"
        Me.pbp31.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp31.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp31.Size = New System.Drawing.Size(136, 24)
        Me.pbp31.TabIndex = 203
        '
        'bp30
        '
        Me.bp30.Location = New System.Drawing.Point(856, 305)
        Me.bp30.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp30.Name = "bp30"
        Me.bp30.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp30.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp30.Size = New System.Drawing.Size(136, 24)
        Me.bp30.TabIndex = 216
        '
        'pbp30
        '
        Me.pbp30.Location = New System.Drawing.Point(714, 305)
        Me.pbp30.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp30.Name = "pbp30"
        Me.pbp30.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp30.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp30.Size = New System.Drawing.Size(136, 24)
        Me.pbp30.TabIndex = 213
        '
        'bp29
        '
        Me.bp29.Location = New System.Drawing.Point(856, 275)
        Me.bp29.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp29.Name = "bp29"
        Me.bp29.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp29.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp29.Size = New System.Drawing.Size(136, 24)
        Me.bp29.TabIndex = 214
        '
        'pbp29
        '
        Me.pbp29.Location = New System.Drawing.Point(714, 275)
        Me.pbp29.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp29.Name = "pbp29"
        Me.pbp29.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp29.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp29.Size = New System.Drawing.Size(136, 24)
        Me.pbp29.TabIndex = 220
        '
        'bp28
        '
        Me.bp28.Location = New System.Drawing.Point(856, 245)
        Me.bp28.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp28.Name = "bp28"
        Me.bp28.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp28.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp28.Size = New System.Drawing.Size(136, 24)
        Me.bp28.TabIndex = 221
        '
        'UltraLabel221
        '
        Appearance328.TextHAlignAsString = "Center"
        Me.UltraLabel221.Appearance = Appearance328
        Me.UltraLabel221.Location = New System.Drawing.Point(644, 544)
        Me.UltraLabel221.Name = "UltraLabel221"
        Me.UltraLabel221.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel221.TabIndex = 179
        Me.UltraLabel221.Text = "038"
        '
        'UltraLabel222
        '
        Appearance329.TextHAlignAsString = "Center"
        Me.UltraLabel222.Appearance = Appearance329
        Me.UltraLabel222.Location = New System.Drawing.Point(644, 515)
        Me.UltraLabel222.Name = "UltraLabel222"
        Me.UltraLabel222.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel222.TabIndex = 178
        Me.UltraLabel222.Text = "037"
        '
        'pbp28
        '
        Me.pbp28.Location = New System.Drawing.Point(714, 245)
        Me.pbp28.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp28.Name = "pbp28"
        Me.pbp28.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp28.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp28.Size = New System.Drawing.Size(136, 24)
        Me.pbp28.TabIndex = 219
        '
        'UltraLabel223
        '
        Appearance330.TextHAlignAsString = "Center"
        Me.UltraLabel223.Appearance = Appearance330
        Me.UltraLabel223.Location = New System.Drawing.Point(644, 485)
        Me.UltraLabel223.Name = "UltraLabel223"
        Me.UltraLabel223.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel223.TabIndex = 183
        Me.UltraLabel223.Text = "036"
        '
        'bp27
        '
        Me.bp27.Location = New System.Drawing.Point(856, 215)
        Me.bp27.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp27.Name = "bp27"
        Me.bp27.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp27.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp27.Size = New System.Drawing.Size(136, 24)
        Me.bp27.TabIndex = 206
        '
        'UltraLabel224
        '
        Appearance331.TextHAlignAsString = "Center"
        Me.UltraLabel224.Appearance = Appearance331
        Me.UltraLabel224.Location = New System.Drawing.Point(644, 455)
        Me.UltraLabel224.Name = "UltraLabel224"
        Me.UltraLabel224.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel224.TabIndex = 180
        Me.UltraLabel224.Text = "035"
        '
        'pbp27
        '
        Me.pbp27.Location = New System.Drawing.Point(714, 215)
        Me.pbp27.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp27.Name = "pbp27"
        Me.pbp27.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp27.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp27.Size = New System.Drawing.Size(136, 24)
        Me.pbp27.TabIndex = 204
        '
        'UltraLabel225
        '
        Appearance332.TextHAlignAsString = "Center"
        Me.UltraLabel225.Appearance = Appearance332
        Me.UltraLabel225.Location = New System.Drawing.Point(644, 425)
        Me.UltraLabel225.Name = "UltraLabel225"
        Me.UltraLabel225.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel225.TabIndex = 177
        Me.UltraLabel225.Text = "034"
        '
        'bp26
        '
        Me.bp26.Location = New System.Drawing.Point(856, 185)
        Me.bp26.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp26.Name = "bp26"
        Me.bp26.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp26.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp26.Size = New System.Drawing.Size(136, 24)
        Me.bp26.TabIndex = 208
        '
        'UltraLabel226
        '
        Appearance333.TextHAlignAsString = "Center"
        Me.UltraLabel226.Appearance = Appearance333
        Me.UltraLabel226.Location = New System.Drawing.Point(644, 395)
        Me.UltraLabel226.Name = "UltraLabel226"
        Me.UltraLabel226.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel226.TabIndex = 181
        Me.UltraLabel226.Text = "033"
        '
        'pbp26
        '
        Me.pbp26.Location = New System.Drawing.Point(714, 185)
        Me.pbp26.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp26.Name = "pbp26"
        Me.pbp26.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp26.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp26.Size = New System.Drawing.Size(136, 24)
        Me.pbp26.TabIndex = 209
        '
        'UltraLabel227
        '
        Appearance334.TextHAlignAsString = "Center"
        Me.UltraLabel227.Appearance = Appearance334
        Me.UltraLabel227.Location = New System.Drawing.Point(644, 365)
        Me.UltraLabel227.Name = "UltraLabel227"
        Me.UltraLabel227.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel227.TabIndex = 176
        Me.UltraLabel227.Text = "032"
        '
        'bp25
        '
        Me.bp25.Location = New System.Drawing.Point(856, 155)
        Me.bp25.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp25.Name = "bp25"
        Me.bp25.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp25.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp25.Size = New System.Drawing.Size(136, 24)
        Me.bp25.TabIndex = 210
        '
        'UltraLabel228
        '
        Appearance335.TextHAlignAsString = "Center"
        Me.UltraLabel228.Appearance = Appearance335
        Me.UltraLabel228.Location = New System.Drawing.Point(644, 335)
        Me.UltraLabel228.Name = "UltraLabel228"
        Me.UltraLabel228.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel228.TabIndex = 155
        Me.UltraLabel228.Text = "031"
        '
        'pbp25
        '
        Me.pbp25.Location = New System.Drawing.Point(714, 155)
        Me.pbp25.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp25.Name = "pbp25"
        Me.pbp25.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp25.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp25.Size = New System.Drawing.Size(136, 24)
        Me.pbp25.TabIndex = 212
        '
        'UltraLabel229
        '
        Appearance336.TextHAlignAsString = "Center"
        Me.UltraLabel229.Appearance = Appearance336
        Me.UltraLabel229.Location = New System.Drawing.Point(644, 305)
        Me.UltraLabel229.Name = "UltraLabel229"
        Me.UltraLabel229.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel229.TabIndex = 154
        Me.UltraLabel229.Text = "030"
        '
        'bp24
        '
        Me.bp24.Location = New System.Drawing.Point(856, 125)
        Me.bp24.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp24.Name = "bp24"
        Me.bp24.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp24.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp24.Size = New System.Drawing.Size(136, 24)
        Me.bp24.TabIndex = 211
        '
        'UltraLabel230
        '
        Appearance337.TextHAlignAsString = "Center"
        Me.UltraLabel230.Appearance = Appearance337
        Me.UltraLabel230.Location = New System.Drawing.Point(644, 275)
        Me.UltraLabel230.Name = "UltraLabel230"
        Me.UltraLabel230.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel230.TabIndex = 182
        Me.UltraLabel230.Text = "029"
        '
        'pbp24
        '
        Me.pbp24.Location = New System.Drawing.Point(714, 125)
        Me.pbp24.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp24.Name = "pbp24"
        Me.pbp24.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp24.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp24.Size = New System.Drawing.Size(136, 24)
        Me.pbp24.TabIndex = 205
        '
        'UltraLabel231
        '
        Me.UltraLabel231.Location = New System.Drawing.Point(8, 544)
        Me.UltraLabel231.Name = "UltraLabel231"
        Me.UltraLabel231.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel231.TabIndex = 156
        Me.UltraLabel231.Text = " Исплати по извршни исправи"
        '
        'UltraLabel232
        '
        Me.UltraLabel232.Location = New System.Drawing.Point(8, 515)
        Me.UltraLabel232.Name = "UltraLabel232"
        Me.UltraLabel232.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel232.TabIndex = 157
        Me.UltraLabel232.Text = " Разни трансфери"
        '
        'UltraLabel233
        '
        Appearance338.TextHAlignAsString = "Center"
        Me.UltraLabel233.Appearance = Appearance338
        Me.UltraLabel233.Location = New System.Drawing.Point(644, 245)
        Me.UltraLabel233.Name = "UltraLabel233"
        Me.UltraLabel233.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel233.TabIndex = 160
        Me.UltraLabel233.Text = "028"
        '
        'UltraLabel234
        '
        Me.UltraLabel234.Location = New System.Drawing.Point(8, 485)
        Me.UltraLabel234.Name = "UltraLabel234"
        Me.UltraLabel234.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel234.TabIndex = 159
        Me.UltraLabel234.Text = " Трансфери до невладини организации"
        '
        'bp23
        '
        Me.bp23.Location = New System.Drawing.Point(856, 95)
        Me.bp23.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp23.Name = "bp23"
        Me.bp23.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp23.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp23.Size = New System.Drawing.Size(136, 24)
        Me.bp23.TabIndex = 207
        '
        'UltraLabel235
        '
        Me.UltraLabel235.Location = New System.Drawing.Point(8, 455)
        Me.UltraLabel235.Name = "UltraLabel235"
        Me.UltraLabel235.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel235.TabIndex = 158
        Me.UltraLabel235.Text = " Субвенции за приватни претпријатија"
        '
        'UltraLabel236
        '
        Appearance339.TextHAlignAsString = "Center"
        Me.UltraLabel236.Appearance = Appearance339
        Me.UltraLabel236.Location = New System.Drawing.Point(644, 215)
        Me.UltraLabel236.Name = "UltraLabel236"
        Me.UltraLabel236.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel236.TabIndex = 148
        Me.UltraLabel236.Text = "027"
        '
        'UltraLabel237
        '
        Me.UltraLabel237.Location = New System.Drawing.Point(8, 425)
        Me.UltraLabel237.Name = "UltraLabel237"
        Me.UltraLabel237.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel237.TabIndex = 147
        Me.UltraLabel237.Text = " Субвенции за јавни претпријатија"
        '
        'pbp23
        '
        Me.pbp23.Location = New System.Drawing.Point(714, 95)
        Me.pbp23.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp23.Name = "pbp23"
        Me.pbp23.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp23.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp23.Size = New System.Drawing.Size(136, 24)
        Me.pbp23.TabIndex = 218
        '
        'UltraLabel238
        '
        Me.UltraLabel238.Location = New System.Drawing.Point(8, 395)
        Me.UltraLabel238.Name = "UltraLabel238"
        Me.UltraLabel238.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel238.TabIndex = 146
        Me.UltraLabel238.Text = " е)  СУБВЕНЦИИ И ТРАНСФЕРИ                             (од 034 до 038)"
        '
        'UltraLabel239
        '
        Appearance340.TextHAlignAsString = "Center"
        Me.UltraLabel239.Appearance = Appearance340
        Me.UltraLabel239.Location = New System.Drawing.Point(644, 185)
        Me.UltraLabel239.Name = "UltraLabel239"
        Me.UltraLabel239.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel239.TabIndex = 149
        Me.UltraLabel239.Text = "026"
        '
        'UltraLabel240
        '
        Me.UltraLabel240.Location = New System.Drawing.Point(8, 365)
        Me.UltraLabel240.Name = "UltraLabel240"
        Me.UltraLabel240.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel240.TabIndex = 152
        Me.UltraLabel240.Text = " Каматни  плаќања кон други нивоа на власт"
        '
        'bp22
        '
        Me.bp22.Location = New System.Drawing.Point(856, 65)
        Me.bp22.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp22.Name = "bp22"
        Me.bp22.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp22.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp22.Size = New System.Drawing.Size(136, 24)
        Me.bp22.TabIndex = 217
        '
        'UltraLabel241
        '
        Me.UltraLabel241.Location = New System.Drawing.Point(8, 335)
        Me.UltraLabel241.Name = "UltraLabel241"
        Me.UltraLabel241.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel241.TabIndex = 151
        Me.UltraLabel241.Text = " Каматни  плаќања кон домашни кредитори "
        '
        'UltraLabel242
        '
        Appearance341.TextHAlignAsString = "Center"
        Me.UltraLabel242.Appearance = Appearance341
        Me.UltraLabel242.Location = New System.Drawing.Point(644, 155)
        Me.UltraLabel242.Name = "UltraLabel242"
        Me.UltraLabel242.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel242.TabIndex = 150
        Me.UltraLabel242.Text = "025"
        '
        'UltraLabel243
        '
        Me.UltraLabel243.Location = New System.Drawing.Point(8, 305)
        Me.UltraLabel243.Name = "UltraLabel243"
        Me.UltraLabel243.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel243.TabIndex = 161
        Me.UltraLabel243.Text = " Каматни  плаќања кон нерезидентни кредитори"
        '
        'pbp22
        '
        Me.pbp22.Location = New System.Drawing.Point(714, 65)
        Me.pbp22.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp22.Name = "pbp22"
        Me.pbp22.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp22.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp22.Size = New System.Drawing.Size(136, 24)
        Me.pbp22.TabIndex = 215
        '
        'UltraLabel244
        '
        Me.UltraLabel244.Location = New System.Drawing.Point(8, 275)
        Me.UltraLabel244.Name = "UltraLabel244"
        Me.UltraLabel244.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel244.TabIndex = 171
        Me.UltraLabel244.Text = " ѓ)   КАМАТНИ ПЛАЌАЊА  (од 030 до 032)"
        '
        'UltraLabel245
        '
        Appearance342.TextHAlignAsString = "Center"
        Me.UltraLabel245.Appearance = Appearance342
        Me.UltraLabel245.Location = New System.Drawing.Point(644, 125)
        Me.UltraLabel245.Name = "UltraLabel245"
        Me.UltraLabel245.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel245.TabIndex = 170
        Me.UltraLabel245.Text = "024"
        '
        'UltraLabel246
        '
        Me.UltraLabel246.Location = New System.Drawing.Point(8, 245)
        Me.UltraLabel246.Name = "UltraLabel246"
        Me.UltraLabel246.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel246.TabIndex = 169
        Me.UltraLabel246.Text = " Дотации за делегирани одделни надлежности"
        '
        'bp21
        '
        Me.bp21.Location = New System.Drawing.Point(856, 35)
        Me.bp21.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp21.Name = "bp21"
        Me.bp21.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp21.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp21.Size = New System.Drawing.Size(136, 24)
        Me.bp21.TabIndex = 189
        '
        'UltraLabel247
        '
        Me.UltraLabel247.Location = New System.Drawing.Point(8, 215)
        Me.UltraLabel247.Name = "UltraLabel247"
        Me.UltraLabel247.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel247.TabIndex = 172
        Me.UltraLabel247.Text = " Блок дотации"
        '
        'UltraLabel248
        '
        Appearance343.TextHAlignAsString = "Center"
        Me.UltraLabel248.Appearance = Appearance343
        Me.UltraLabel248.Location = New System.Drawing.Point(644, 95)
        Me.UltraLabel248.Name = "UltraLabel248"
        Me.UltraLabel248.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel248.TabIndex = 175
        Me.UltraLabel248.Text = "023"
        '
        'UltraLabel249
        '
        Me.UltraLabel249.Location = New System.Drawing.Point(8, 185)
        Me.UltraLabel249.Name = "UltraLabel249"
        Me.UltraLabel249.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel249.TabIndex = 174
        Me.UltraLabel249.Text = " Наменски дотации"
        '
        'pbp21
        '
        Me.pbp21.Location = New System.Drawing.Point(714, 35)
        Me.pbp21.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp21.Name = "pbp21"
        Me.pbp21.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp21.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp21.Size = New System.Drawing.Size(136, 24)
        Me.pbp21.TabIndex = 185
        '
        'UltraLabel250
        '
        Me.UltraLabel250.Location = New System.Drawing.Point(8, 155)
        Me.UltraLabel250.Name = "UltraLabel250"
        Me.UltraLabel250.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel250.TabIndex = 173
        Me.UltraLabel250.Text = " Дотации од ДДВ"
        '
        'UltraLabel251
        '
        Appearance344.TextHAlignAsString = "Center"
        Me.UltraLabel251.Appearance = Appearance344
        Me.UltraLabel251.Location = New System.Drawing.Point(644, 65)
        Me.UltraLabel251.Name = "UltraLabel251"
        Me.UltraLabel251.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel251.TabIndex = 164
        Me.UltraLabel251.Text = "022"
        '
        'UltraLabel252
        '
        Me.UltraLabel252.Location = New System.Drawing.Point(8, 125)
        Me.UltraLabel252.Name = "UltraLabel252"
        Me.UltraLabel252.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel252.TabIndex = 163
        Me.UltraLabel252.Text = " д) ТЕКОВНИ ТРАНСФЕРИ ДО ЕЛС                                   (од 025 до 028)"
        '
        'bp20
        '
        Me.bp20.Location = New System.Drawing.Point(856, 5)
        Me.bp20.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp20.Name = "bp20"
        Me.bp20.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp20.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp20.Size = New System.Drawing.Size(136, 24)
        Me.bp20.TabIndex = 202
        '
        'UltraLabel253
        '
        Me.UltraLabel253.Location = New System.Drawing.Point(8, 95)
        Me.UltraLabel253.Name = "UltraLabel253"
        Me.UltraLabel253.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel253.TabIndex = 162
        Me.UltraLabel253.Text = " Трансфери до Фондот за здравствено осигурување"
        '
        'UltraLabel254
        '
        Appearance345.TextHAlignAsString = "Center"
        Me.UltraLabel254.Appearance = Appearance345
        Me.UltraLabel254.Location = New System.Drawing.Point(644, 35)
        Me.UltraLabel254.Name = "UltraLabel254"
        Me.UltraLabel254.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel254.TabIndex = 165
        Me.UltraLabel254.Text = "021"
        '
        'UltraLabel255
        '
        Me.UltraLabel255.Location = New System.Drawing.Point(8, 65)
        Me.UltraLabel255.Name = "UltraLabel255"
        Me.UltraLabel255.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel255.TabIndex = 168
        Me.UltraLabel255.Text = " Трансфери до Агенцијата за вработување "
        '
        'pbp20
        '
        Me.pbp20.Location = New System.Drawing.Point(714, 5)
        Me.pbp20.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp20.Name = "pbp20"
        Me.pbp20.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp20.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp20.Size = New System.Drawing.Size(136, 24)
        Me.pbp20.TabIndex = 192
        '
        'UltraLabel256
        '
        Me.UltraLabel256.Location = New System.Drawing.Point(8, 35)
        Me.UltraLabel256.Name = "UltraLabel256"
        Me.UltraLabel256.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel256.TabIndex = 167
        Me.UltraLabel256.Text = " Трансфери до Фондот за ПИОМ"
        '
        'UltraLabel257
        '
        Appearance346.TextHAlignAsString = "Center"
        Me.UltraLabel257.Appearance = Appearance346
        Me.UltraLabel257.Location = New System.Drawing.Point(644, 5)
        Me.UltraLabel257.Name = "UltraLabel257"
        Me.UltraLabel257.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel257.TabIndex = 166
        Me.UltraLabel257.Text = "020"
        '
        'UltraLabel258
        '
        Me.UltraLabel258.Location = New System.Drawing.Point(8, 5)
        Me.UltraLabel258.Name = "UltraLabel258"
        Me.UltraLabel258.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel258.TabIndex = 153
        Me.UltraLabel258.Text = " г)  ТЕКОВНИ ТРАНСФЕРИ ДО    ВОНБУЏЕТСКИ ФОНДОВИ  ( од 021 до 023)"
        '
        'UltraTabPageControl10
        '
        Me.UltraTabPageControl10.Controls.Add(Me.bp57)
        Me.UltraTabPageControl10.Controls.Add(Me.bp56)
        Me.UltraTabPageControl10.Controls.Add(Me.pbp57)
        Me.UltraTabPageControl10.Controls.Add(Me.pbp56)
        Me.UltraTabPageControl10.Controls.Add(Me.bp55)
        Me.UltraTabPageControl10.Controls.Add(Me.pbp55)
        Me.UltraTabPageControl10.Controls.Add(Me.bp54)
        Me.UltraTabPageControl10.Controls.Add(Me.pbp54)
        Me.UltraTabPageControl10.Controls.Add(Me.bp53)
        Me.UltraTabPageControl10.Controls.Add(Me.pbp53)
        Me.UltraTabPageControl10.Controls.Add(Me.bp52)
        Me.UltraTabPageControl10.Controls.Add(Me.pbp52)
        Me.UltraTabPageControl10.Controls.Add(Me.bp51)
        Me.UltraTabPageControl10.Controls.Add(Me.pbp51)
        Me.UltraTabPageControl10.Controls.Add(Me.bp50)
        Me.UltraTabPageControl10.Controls.Add(Me.pbp50)
        Me.UltraTabPageControl10.Controls.Add(Me.bp49)
        Me.UltraTabPageControl10.Controls.Add(Me.pbp49)
        Me.UltraTabPageControl10.Controls.Add(Me.bp48)
        Me.UltraTabPageControl10.Controls.Add(Me.pbp48)
        Me.UltraTabPageControl10.Controls.Add(Me.bp47)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel259)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel260)
        Me.UltraTabPageControl10.Controls.Add(Me.pbp47)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel261)
        Me.UltraTabPageControl10.Controls.Add(Me.bp46)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel262)
        Me.UltraTabPageControl10.Controls.Add(Me.pbp46)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel263)
        Me.UltraTabPageControl10.Controls.Add(Me.bp45)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel264)
        Me.UltraTabPageControl10.Controls.Add(Me.pbp45)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel265)
        Me.UltraTabPageControl10.Controls.Add(Me.bp44)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel266)
        Me.UltraTabPageControl10.Controls.Add(Me.pbp44)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel267)
        Me.UltraTabPageControl10.Controls.Add(Me.bp43)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel268)
        Me.UltraTabPageControl10.Controls.Add(Me.pbp43)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel269)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel270)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel271)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel272)
        Me.UltraTabPageControl10.Controls.Add(Me.bp42)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel273)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel274)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel275)
        Me.UltraTabPageControl10.Controls.Add(Me.pbp42)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel276)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel277)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel278)
        Me.UltraTabPageControl10.Controls.Add(Me.bp41)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel279)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel280)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel281)
        Me.UltraTabPageControl10.Controls.Add(Me.pbp41)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel282)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel283)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel284)
        Me.UltraTabPageControl10.Controls.Add(Me.bp40)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel285)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel286)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel287)
        Me.UltraTabPageControl10.Controls.Add(Me.pbp40)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel288)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel289)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel290)
        Me.UltraTabPageControl10.Controls.Add(Me.bp39)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel291)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel292)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel293)
        Me.UltraTabPageControl10.Controls.Add(Me.pbp39)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel294)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel295)
        Me.UltraTabPageControl10.Controls.Add(Me.UltraLabel296)
        Me.UltraTabPageControl10.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl10.Name = "UltraTabPageControl10"
        Me.UltraTabPageControl10.Size = New System.Drawing.Size(1000, 573)
        '
        'bp57
        '
        Me.bp57.Location = New System.Drawing.Point(856, 544)
        Me.bp57.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp57.Name = "bp57"
        Me.bp57.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp57.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp57.Size = New System.Drawing.Size(136, 24)
        Me.bp57.TabIndex = 194
        '
        'bp56
        '
        Me.bp56.Location = New System.Drawing.Point(856, 515)
        Me.bp56.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp56.Name = "bp56"
        Me.bp56.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp56.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp56.Size = New System.Drawing.Size(136, 24)
        Me.bp56.TabIndex = 195
        '
        'pbp57
        '
        Me.pbp57.Location = New System.Drawing.Point(714, 544)
        Me.pbp57.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp57.Name = "pbp57"
        Me.pbp57.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp57.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp57.Size = New System.Drawing.Size(136, 24)
        Me.pbp57.TabIndex = 197
        '
        'pbp56
        '
        Me.pbp56.Location = New System.Drawing.Point(714, 515)
        Me.pbp56.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp56.Name = "pbp56"
        Me.pbp56.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp56.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp56.Size = New System.Drawing.Size(136, 24)
        Me.pbp56.TabIndex = 196
        '
        'bp55
        '
        Me.bp55.Location = New System.Drawing.Point(856, 485)
        Me.bp55.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp55.Name = "bp55"
        Me.bp55.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp55.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp55.Size = New System.Drawing.Size(136, 24)
        Me.bp55.TabIndex = 193
        '
        'pbp55
        '
        Me.pbp55.Location = New System.Drawing.Point(714, 485)
        Me.pbp55.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp55.Name = "pbp55"
        Me.pbp55.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp55.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp55.Size = New System.Drawing.Size(136, 24)
        Me.pbp55.TabIndex = 198
        '
        'bp54
        '
        Me.bp54.Location = New System.Drawing.Point(856, 455)
        Me.bp54.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp54.Name = "bp54"
        Me.bp54.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp54.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    End Sub
End Class
