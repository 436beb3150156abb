Partial Class Bilans_Budget_Folmurari
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        bp54.Size = New System.Drawing.Size(136, 24)
        bp54.TabIndex = 201
        pbp54.Location = New System.Drawing.Point(714, 455)
        pbp54.MaskInput = "nnn,nnn,nnn,nnn"
        pbp54.Name = "pbp54"
        pbp54.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbp54.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp54.Size = New System.Drawing.Size(136, 24)
        pbp54.TabIndex = 199
        bp53.Location = New System.Drawing.Point(856, 425)
        bp53.MaskInput = "nnn,nnn,nnn,nnn"
        bp53.Name = "bp53"
        bp53.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        bp53.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp53.Size = New System.Drawing.Size(136, 24)
        bp53.TabIndex = 200
        pbp53.Location = New System.Drawing.Point(714, 425)
        pbp53.MaskInput = "nnn,nnn,nnn,nnn"
        pbp53.Name = "pbp53"
        pbp53.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbp53.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp53.Size = New System.Drawing.Size(136, 24)
        pbp53.TabIndex = 184
        bp52.Location = New System.Drawing.Point(856, 395)
        bp52.MaskInput = "nnn,nnn,nnn,nnn"
        bp52.Name = "bp52"
        bp52.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        bp52.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp52.Size = New System.Drawing.Size(136, 24)
        bp52.TabIndex = 186
        pbp52.Location = New System.Drawing.Point(714, 395)
        pbp52.MaskInput = "nnn,nnn,nnn,nnn"
        pbp52.Name = "pbp52"
        pbp52.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbp52.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp52.Size = New System.Drawing.Size(136, 24)
        pbp52.TabIndex = 190
        bp51.Location = New System.Drawing.Point(856, 365)
        bp51.MaskInput = "nnn,nnn,nnn,nnn"
        bp51.Name = "bp51"
        bp51.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        bp51.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp51.Size = New System.Drawing.Size(136, 24)
        bp51.TabIndex = 191
        pbp51.Location = New System.Drawing.Point(714, 365)
        pbp51.MaskInput = "nnn,nnn,nnn,nnn"
        pbp51.Name = "pbp51"
        pbp51.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbp51.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp51.Size = New System.Drawing.Size(136, 24)
        pbp51.TabIndex = 187
        bp50.Location = New System.Drawing.Point(856, 335)
        bp50.MaskInput = "nnn,nnn,nnn,nnn"
        bp50.Name = "bp50"
        bp50.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        bp50.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp50.Size = New System.Drawing.Size(136, 24)
        bp50.TabIndex = 188
        pbp50.Location = New System.Drawing.Point(714, 335)
        pbp50.MaskInput = "nnn,nnn,nnn,nnn"
        pbp50.Name = "pbp50"
        pbp50.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbp50.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp50.Size = New System.Drawing.Size(136, 24)
        pbp50.TabIndex = 203
        bp49.Location = New System.Drawing.Point(856, 305)
        bp49.MaskInput = "nnn,nnn,nnn,nnn"
        bp49.Name = "bp49"
        bp49.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        bp49.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp49.Size = New System.Drawing.Size(136, 24)
        bp49.TabIndex = 216
        pbp49.Location = New System.Drawing.Point(714, 305)
        pbp49.MaskInput = "nnn,nnn,nnn,nnn"
        pbp49.Name = "pbp49"
        pbp49.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbp49.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp49.Size = New System.Drawing.Size(136, 24)
        pbp49.TabIndex = 213
        bp48.Location = New System.Drawing.Point(856, 275)
        bp48.MaskInput = "nnn,nnn,nnn,nnn"
        bp48.Name = "bp48"
        bp48.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        bp48.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp48.Size = New System.Drawing.Size(136, 24)
        bp48.TabIndex = 214
        pbp48.Location = New System.Drawing.Point(714, 275)
        pbp48.MaskInput = "nnn,nnn,nnn,nnn"
        pbp48.Name = "pbp48"
        pbp48.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbp48.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp48.Size = New System.Drawing.Size(136, 24)
        pbp48.TabIndex = 220
        bp47.Location = New System.Drawing.Point(856, 245)
        bp47.MaskInput = "nnn,nnn,nnn,nnn"
        bp47.Name = "bp47"
        bp47.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        bp47.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp47.Size = New System.Drawing.Size(136, 24)
        bp47.TabIndex = 221
        Appearance90.TextHAlignAsString = "Center"
        Me.UltraLabel259.Appearance = Appearance90
        Me.UltraLabel259.Location = New System.Drawing.Point(644, 544)
        Me.UltraLabel259.Name = "UltraLabel259"
        Me.UltraLabel259.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel259.TabIndex = 179
        Me.UltraLabel259.Text = "057"
        Appearance91.TextHAlignAsString = "Center"
        Me.UltraLabel260.Appearance = Appearance91
        Me.UltraLabel260.Location = New System.Drawing.Point(644, 515)
        Me.UltraLabel260.Name = "UltraLabel260"
        Me.UltraLabel260.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel260.TabIndex = 178
        Me.UltraLabel260.Text = "056"
        pbp47.Location = New System.Drawing.Point(714, 245)
        pbp47.MaskInput = "nnn,nnn,nnn,nnn"
        pbp47.Name = "pbp47"
        pbp47.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbp47.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp47.Size = New System.Drawing.Size(136, 24)
        pbp47.TabIndex = 219
        Appearance92.TextHAlignAsString = "Center"
        Me.UltraLabel261.Appearance = Appearance92
        Me.UltraLabel261.Location = New System.Drawing.Point(644, 485)
        Me.UltraLabel261.Name = "UltraLabel261"
        Me.UltraLabel261.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel261.TabIndex = 183
        Me.UltraLabel261.Text = "055"
        bp46.Location = New System.Drawing.Point(856, 215)
        bp46.MaskInput = "nnn,nnn,nnn,nnn"
        bp46.Name = "bp46"
        bp46.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        bp46.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp46.Size = New System.Drawing.Size(136, 24)
        bp46.TabIndex = 206
        Appearance93.TextHAlignAsString = "Center"
        Me.UltraLabel262.Appearance = Appearance93
        Me.UltraLabel262.Location = New System.Drawing.Point(644, 455)
        Me.UltraLabel262.Name = "UltraLabel262"
        Me.UltraLabel262.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel262.TabIndex = 180
        Me.UltraLabel262.Text = "054"
        pbp46.Location = New System.Drawing.Point(714, 215)
        pbp46.MaskInput = "nnn,nnn,nnn,nnn"
        pbp46.Name = "pbp46"
        pbp46.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbp46.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp46.Size = New System.Drawing.Size(136, 24)
        pbp46.TabIndex = 204
        Appearance94.TextHAlignAsString = "Center"
        Me.UltraLabel263.Appearance = Appearance94
        Me.UltraLabel263.Location = New System.Drawing.Point(644, 425)
        Me.UltraLabel263.Name = "UltraLabel263"
        Me.UltraLabel263.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel263.TabIndex = 177
        Me.UltraLabel263.Text = "053"
        bp45.Location = New System.Drawing.Point(856, 185)
        bp45.MaskInput = "nnn,nnn,nnn,nnn"
        bp45.Name = "bp45"
        bp45.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        bp45.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp45.Size = New System.Drawing.Size(136, 24)
        bp45.TabIndex = 208
        Appearance95.TextHAlignAsString = "Center"
        Me.UltraLabel264.Appearance = Appearance95
        Me.UltraLabel264.Location = New System.Drawing.Point(644, 395)
        Me.UltraLabel264.Name = "UltraLabel264"
        Me.UltraLabel264.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel264.TabIndex = 181
        Me.UltraLabel264.Text = "052"
        pbp45.Location = New System.Drawing.Point(714, 185)
        pbp45.MaskInput = "nnn,nnn,nnn,nnn"
        pbp45.Name = "pbp45"
        pbp45.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbp45.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp45.Size = New System.Drawing.Size(136, 24)
        pbp45.TabIndex = 209
        Appearance96.TextHAlignAsString = "Center"
        Me.UltraLabel265.Appearance = Appearance96
        Me.UltraLabel265.Location = New System.Drawing.Point(644, 365)
        Me.UltraLabel265.Name = "UltraLabel265"
        Me.UltraLabel265.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel265.TabIndex = 176
        Me.UltraLabel265.Text = "051"
        bp44.Location = New System.Drawing.Point(856, 155)
        bp44.MaskInput = "nnn,nnn,nnn,nnn"
        bp44.Name = "bp44"
        bp44.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        bp44.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp44.Size = New System.Drawing.Size(136, 24)
        bp44.TabIndex = 210
        Appearance97.TextHAlignAsString = "Center"
        Me.UltraLabel266.Appearance = Appearance97
        Me.UltraLabel266.Location = New System.Drawing.Point(644, 335)
        Me.UltraLabel266.Name = "UltraLabel266"
        Me.UltraLabel266.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel266.TabIndex = 155
        Me.UltraLabel266.Text = "050"
        pbp44.Location = New System.Drawing.Point(714, 155)
        pbp44.MaskInput = "nnn,nnn,nnn,nnn"
        pbp44.Name = "pbp44"
        pbp44.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbp44.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp44.Size = New System.Drawing.Size(136, 24)
        pbp44.TabIndex = 212
        Appearance98.TextHAlignAsString = "Center"
        Me.UltraLabel267.Appearance = Appearance98
        Me.UltraLabel267.Location = New System.Drawing.Point(644, 305)
        Me.UltraLabel267.Name = "UltraLabel267"
        Me.UltraLabel267.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel267.TabIndex = 154
        Me.UltraLabel267.Text = "049"
        bp43.Location = New System.Drawing.Point(856, 125)
        bp43.MaskInput = "nnn,nnn,nnn,nnn"
        bp43.Name = "bp43"
        bp43.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        bp43.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp43.Size = New System.Drawing.Size(136, 24)
        bp43.TabIndex = 211
        Appearance99.TextHAlignAsString = "Center"
        Me.UltraLabel268.Appearance = Appearance99
        Me.UltraLabel268.Location = New System.Drawing.Point(644, 275)
        Me.UltraLabel268.Name = "UltraLabel268"
        Me.UltraLabel268.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel268.TabIndex = 182
        Me.UltraLabel268.Text = "048"
        pbp43.Location = New System.Drawing.Point(714, 125)
        pbp43.MaskInput = "nnn,nnn,nnn,nnn"
        pbp43.Name = "pbp43"
        pbp43.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbp43.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp43.Size = New System.Drawing.Size(136, 24)
        pbp43.TabIndex = 205
        Me.UltraLabel269.Location = New System.Drawing.Point(8, 544)
        Me.UltraLabel269.Name = "UltraLabel269"
        Me.UltraLabel269.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel269.TabIndex = 156
        Me.UltraLabel269.Text = " Отплата на главнина кон домашни институции"
        Me.UltraLabel270.Location = New System.Drawing.Point(8, 515)
        Me.UltraLabel270.Name = "UltraLabel270"
        Me.UltraLabel270.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel270.TabIndex = 157
        Me.UltraLabel270.Text = " Отплата на главнина до нерезидентни кредитори "
        Appearance100.TextHAlignAsString = "Center"
        Me.UltraLabel271.Appearance = Appearance100
        Me.UltraLabel271.Location = New System.Drawing.Point(644, 245)
        Me.UltraLabel271.Name = "UltraLabel271"
        Me.UltraLabel271.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel271.TabIndex = 160
        Me.UltraLabel271.Text = "047"
        Me.UltraLabel272.Location = New System.Drawing.Point(8, 485)
        Me.UltraLabel272.Name = "UltraLabel272"
        Me.UltraLabel272.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel272.TabIndex = 159
        Me.UltraLabel272.Text = " III.  ОТПЛАТА НА ГЛАВНИНА                       (од 056 до 058)"
        bp42.Location = New System.Drawing.Point(856, 95)
        bp42.MaskInput = "nnn,nnn,nnn,nnn"
        bp42.Name = "bp42"
        bp42.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        bp42.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp42.Size = New System.Drawing.Size(136, 24)
        bp42.TabIndex = 207
        Me.UltraLabel273.Location = New System.Drawing.Point(8, 455)
        Me.UltraLabel273.Name = "UltraLabel273"
        Me.UltraLabel273.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel273.TabIndex = 158
        Me.UltraLabel273.Text = " Капитални субвенции за претпријатија и невладини организации"
        Appearance101.TextHAlignAsString = "Center"
        Me.UltraLabel274.Appearance = Appearance101
        Me.UltraLabel274.Location = New System.Drawing.Point(644, 215)
        Me.UltraLabel274.Name = "UltraLabel274"
        Me.UltraLabel274.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel274.TabIndex = 148
        Me.UltraLabel274.Text = "046"
        Me.UltraLabel275.Location = New System.Drawing.Point(8, 425)
        Me.UltraLabel275.Name = "UltraLabel275"
        Me.UltraLabel275.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel275.TabIndex = 147
        Me.UltraLabel275.Text = " Капитални дотации до ЕЛС"
        pbp42.Location = New System.Drawing.Point(714, 95)
        pbp42.MaskInput = "nnn,nnn,nnn,nnn"
        pbp42.Name = "pbp42"
        pbp42.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbp42.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp42.Size = New System.Drawing.Size(136, 24)
        pbp42.TabIndex = 218
        Me.UltraLabel276.Location = New System.Drawing.Point(8, 395)
        Me.UltraLabel276.Name = "UltraLabel276"
        Me.UltraLabel276.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel276.TabIndex = 146
        Me.UltraLabel276.Text = " Капитални трансфери до вонбуџетски фондови"
        Appearance102.TextHAlignAsString = "Center"
        Me.UltraLabel277.Appearance = Appearance102
        Me.UltraLabel277.Location = New System.Drawing.Point(644, 185)
        Me.UltraLabel277.Name = "UltraLabel277"
        Me.UltraLabel277.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel277.TabIndex = 149
        Me.UltraLabel277.Text = "045"
        Me.UltraLabel278.Location = New System.Drawing.Point(8, 365)
        Me.UltraLabel278.Name = "UltraLabel278"
        Me.UltraLabel278.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel278.TabIndex = 152
        Me.UltraLabel278.Text = " Купување на возила "
        bp41.Location = New System.Drawing.Point(856, 65)
        bp41.MaskInput = "nnn,nnn,nnn,nnn"
        bp41.Name = "bp41"
        bp41.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        bp41.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp41.Size = New System.Drawing.Size(136, 24)
        bp41.TabIndex = 217
        Me.UltraLabel279.Location = New System.Drawing.Point(8, 335)
        Me.UltraLabel279.Name = "UltraLabel279"
        Me.UltraLabel279.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel279.TabIndex = 151
        Me.UltraLabel279.Text = " Вложувања и нефинансиски средства"
        Appearance103.TextHAlignAsString = "Center"
        Me.UltraLabel280.Appearance = Appearance103
        Me.UltraLabel280.Location = New System.Drawing.Point(644, 155)
        Me.UltraLabel280.Name = "UltraLabel280"
        Me.UltraLabel280.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel280.TabIndex = 150
        Me.UltraLabel280.Text = "044"
        Me.UltraLabel281.Location = New System.Drawing.Point(8, 305)
        Me.UltraLabel281.Name = "UltraLabel281"
        Me.UltraLabel281.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel281.TabIndex = 161
        Me.UltraLabel281.Text = " Стратешки стоки и други резерви"
        pbp41.Location = New System.Drawing.Point(714, 65)
        pbp41.MaskInput = "nnn,nnn,nnn,nnn"
        pbp41.Name = "pbp41"
        pbp41.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Integer
        pbp41.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp41.Size = New System.Drawing.Size(136, 24)
        pbp41.TabIndex = 215
        Me.UltraLabel282.Location = New System.Drawing.Point(8, 275)
        Me.UltraLabel282.Name = "UltraLabel282"
        Me.UltraLabel282.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel282.TabIndex = 171
        Me.UltraLabel282.Text = " Купување на мебел"
        Appearance104.TextHAlignAsString = "Center"
        Me.UltraLabel283.Appearance = Appearance104
        Me.UltraLabel283.Location = New System.Drawing.Point(644, 125)
        Me.UltraLabel283.Name = "UltraLabel283"
        Me.UltraLabel283.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel283.TabIndex = 170
        Me.UltraLabel283.Text = "043"
        Me.UltraLabel284.Location = New System.Drawing.Point(8, 245)
        Me.UltraLabel284.Name = "UltraLabel284"
        Me.UltraLabel284.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel284.TabIndex = 169
        Me.UltraLabel284.Text = " Други градежни објекти"
        bp40.Location = New System.Drawing.Point(856, 35)
        bp40.MaskInput = "nnn,nnn,nnn,nnn"
        bp40.Name = "bp40"
        bp40.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        bp40.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp40.Size = New System.Drawing.Size(136, 24)
        bp40.TabIndex = 189
        Me.UltraLabel285.Location = New System.Drawing.Point(8, 215)
        Me.UltraLabel285.Name = "UltraLabel285"
        Me.UltraLabel285.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel285.TabIndex = 172
        Me.UltraLabel285.Text = " Градежни објекти "
        Appearance105.TextHAlignAsString = "Center"
        Me.UltraLabel286.Appearance = Appearance105
        Me.UltraLabel286.Location = New System.Drawing.Point(644, 95)
        Me.UltraLabel286.Name = "UltraLabel286"
        Me.UltraLabel286.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel286.TabIndex = 175
        Me.UltraLabel286.Text = "042"
        Me.UltraLabel287.Location = New System.Drawing.Point(8, 185)
        Me.UltraLabel287.Name = "UltraLabel287"
        Me.UltraLabel287.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel287.TabIndex = 174
        Me.UltraLabel287.Text = " Купување на опрема и машини"
        pbp40.Location = New System.Drawing.Point(714, 35)
        pbp40.MaskInput = "nnn,nnn,nnn,nnn"
        pbp40.Name = "pbp40"
        pbp40.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        pbp40.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp40.Size = New System.Drawing.Size(136, 24)
        pbp40.TabIndex = 185
        Me.UltraLabel288.Location = New System.Drawing.Point(8, 155)
        Me.UltraLabel288.Name = "UltraLabel288"
        Me.UltraLabel288.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel288.TabIndex = 173
        Me.UltraLabel288.Text = " II.  КАПИТАЛНИ РАСХОДИ   (од 045 до 054)"
        Appearance106.TextHAlignAsString = "Center"
        Me.UltraLabel289.Appearance = Appearance106
        Me.UltraLabel289.Location = New System.Drawing.Point(644, 65)
        Me.UltraLabel289.Name = "UltraLabel289"
        Me.UltraLabel289.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel289.TabIndex = 164
        Me.UltraLabel289.Text = "041"
        Me.UltraLabel290.Location = New System.Drawing.Point(8, 125)
        Me.UltraLabel290.Name = "UltraLabel290"
        Me.UltraLabel290.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel290.TabIndex = 163
        Me.UltraLabel290.Text = " Плаќање на надоместоци од Фондот за здравствено осигурување"
        bp39.Location = New System.Drawing.Point(856, 5)
        bp39.MaskInput = "nnn,nnn,nnn,nnn"
        bp39.Name = "bp39"
        bp39.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        bp39.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bp39.Size = New System.Drawing.Size(136, 24)
        bp39.TabIndex = 202
        Me.UltraLabel291.Location = New System.Drawing.Point(8, 95)
        Me.UltraLabel291.Name = "UltraLabel291"
        Me.UltraLabel291.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel291.TabIndex = 162
        Me.UltraLabel291.Text = " Плаќање на надоместоци од Агенцијата за вработување"
        Appearance107.TextHAlignAsString = "Center"
        Me.UltraLabel292.Appearance = Appearance107
        Me.UltraLabel292.Location = New System.Drawing.Point(644, 35)
        Me.UltraLabel292.Name = "UltraLabel292"
        Me.UltraLabel292.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel292.TabIndex = 165
        Me.UltraLabel292.Text = "040"
        Me.UltraLabel293.Location = New System.Drawing.Point(8, 65)
        Me.UltraLabel293.Name = "UltraLabel293"
        Me.UltraLabel293.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel293.TabIndex = 168
        Me.UltraLabel293.Text = " Плаќања на бенефиции од Фондот за ПИОМ"
        pbp39.Location = New System.Drawing.Point(714, 5)
        pbp39.MaskInput = "nnn,nnn,nnn,nnn"
        pbp39.Name = "pbp39"
        pbp39.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        pbp39.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        pbp39.Size = New System.Drawing.Size(136, 24)
        pbp39.TabIndex = 192
        Me.UltraLabel294.Location = New System.Drawing.Point(8, 35)
        Me.UltraLabel294.Name = "UltraLabel294"
        Me.UltraLabel294.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel294.TabIndex = 167
        Me.UltraLabel294.Text = " Социјални надоместоци" & vbTab
        Appearance108.TextHAlignAsString = "Center"
        Me.UltraLabel295.Appearance = Appearance108
        Me.UltraLabel295.Location = New System.Drawing.Point(644, 5)
        Me.UltraLabel295.Name = "UltraLabel295"
        Me.UltraLabel295.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel295.TabIndex = 166
        Me.UltraLabel295.Text = "039"
        Me.UltraLabel296.Location = New System.Drawing.Point(8, 5)
        Me.UltraLabel296.Name = "UltraLabel296"
        Me.UltraLabel296.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel296.TabIndex = 153
        Me.UltraLabel296.Text = " ж)  СОЦИЈАЛНИ БЕНЕФИЦИИ                             (од 040 до 043)"
        Me.UltraTabPageControl11.Controls.Add(Me.bp76)
        Me.UltraTabPageControl11.Controls.Add(Me.bp75)
        Me.UltraTabPageControl11.Controls.Add(Me.pbp76)
        Me.UltraTabPageControl11.Controls.Add(Me.pbp75)
        Me.UltraTabPageControl11.Controls.Add(Me.bp74)
        Me.UltraTabPageControl11.Controls.Add(Me.pbp74)
        Me.UltraTabPageControl11.Controls.Add(Me.bp73)
        Me.UltraTabPageControl11.Controls.Add(Me.pbp73)
        Me.UltraTabPageControl11.Controls.Add(Me.bp72)
        Me.UltraTabPageControl11.Controls.Add(Me.pbp72)
        Me.UltraTabPageControl11.Controls.Add(Me.bp71)
        Me.UltraTabPageControl11.Controls.Add(Me.pbp71)
        Me.UltraTabPageControl11.Controls.Add(Me.bp70)
        Me.UltraTabPageControl11.Controls.Add(Me.pbp70)
        Me.UltraTabPageControl11.Controls.Add(Me.bp69)
        Me.UltraTabPageControl11.Controls.Add(Me.pbp69)
        Me.UltraTabPageControl11.Controls.Add(Me.bp68)
        Me.UltraTabPageControl11.Controls.Add(Me.pbp68)
        Me.UltraTabPageControl11.Controls.Add(Me.bp67)
        Me.UltraTabPageControl11.Controls.Add(Me.pbp67)
        Me.UltraTabPageControl11.Controls.Add(Me.bp66)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel297)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel298)
        Me.UltraTabPageControl11.Controls.Add(Me.pbp66)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel299)
        Me.UltraTabPageControl11.Controls.Add(Me.bp65)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel300)
        Me.UltraTabPageControl11.Controls.Add(Me.pbp65)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel301)
        Me.UltraTabPageControl11.Controls.Add(Me.bp64)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel302)
        Me.UltraTabPageControl11.Controls.Add(Me.pbp64)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel303)
        Me.UltraTabPageControl11.Controls.Add(Me.bp63)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel304)
        Me.UltraTabPageControl11.Controls.Add(Me.pbp63)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel305)
        Me.UltraTabPageControl11.Controls.Add(Me.bp62)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel306)
        Me.UltraTabPageControl11.Controls.Add(Me.pbp62)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel307)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel308)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel309)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel310)
        Me.UltraTabPageControl11.Controls.Add(Me.bp61)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel311)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel312)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel313)
        Me.UltraTabPageControl11.Controls.Add(Me.pbp61)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel314)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel315)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel316)
        Me.UltraTabPageControl11.Controls.Add(Me.bp60)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel317)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel318)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel319)
        Me.UltraTabPageControl11.Controls.Add(Me.pbp60)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel320)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel321)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel322)
        Me.UltraTabPageControl11.Controls.Add(Me.bp59)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel323)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel324)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel325)
        Me.UltraTabPageControl11.Controls.Add(Me.pbp59)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel326)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel327)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel328)
        Me.UltraTabPageControl11.Controls.Add(Me.bp58)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel329)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel330)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel331)
        Me.UltraTabPageControl11.Controls.Add(Me.pbp58)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel332)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel333)
        Me.UltraTabPageControl11.Controls.Add(Me.UltraLabel334)
        Me.UltraTabPageControl11.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl11.Name = "UltraTabPageControl11"

    End Sub

End Class
