Partial Class Bilans_Budget_Folmurari
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'UltraTabPageControl17
        '
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel343)
        Me.UltraTabPageControl17.Controls.Add(Me.bp81)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel344)
        Me.UltraTabPageControl17.Controls.Add(Me.pbp81)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel345)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel346)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel347)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel348)
        Me.UltraTabPageControl17.Controls.Add(Me.bp80)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel349)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel350)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel351)
        Me.UltraTabPageControl17.Controls.Add(Me.pbp80)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel352)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel353)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel354)
        Me.UltraTabPageControl17.Controls.Add(Me.bp79)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel355)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel356)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel357)
        Me.UltraTabPageControl17.Controls.Add(Me.pbp79)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel358)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel359)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel360)
        Me.UltraTabPageControl17.Controls.Add(Me.bp78)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel361)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel362)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel363)
        Me.UltraTabPageControl17.Controls.Add(Me.pbp78)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel364)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel365)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel366)
        Me.UltraTabPageControl17.Controls.Add(Me.bp77)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel367)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel368)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel369)
        Me.UltraTabPageControl17.Controls.Add(Me.pbp77)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel370)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel371)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel372)
        Me.UltraTabPageControl17.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl17.Name = "UltraTabPageControl17"
        Me.UltraTabPageControl17.Size = New System.Drawing.Size(1000, 573)
        '
        'bp95
        '
        Me.bp95.Location = New System.Drawing.Point(856, 544)
        Me.bp95.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp95.Name = "bp95"
        Me.bp95.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp95.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp95.Size = New System.Drawing.Size(136, 24)
        Me.bp95.TabIndex = 270
        '
        'bp94
        '
        Me.bp94.Location = New System.Drawing.Point(856, 515)
        Me.bp94.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp94.Name = "bp94"
        Me.bp94.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp94.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp94.Size = New System.Drawing.Size(136, 24)
        Me.bp94.TabIndex = 271
        '
        'pbp95
        '
        Me.pbp95.Location = New System.Drawing.Point(714, 544)
        Me.pbp95.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp95.Name = "pbp95"
        Me.pbp95.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp95.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp95.Size = New System.Drawing.Size(136, 24)
        Me.pbp95.TabIndex = 273
        '
        'pbp94
        '
        Me.pbp94.Location = New System.Drawing.Point(714, 515)
        Me.pbp94.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp94.Name = "pbp94"
        Me.pbp94.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp94.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp94.Size = New System.Drawing.Size(136, 24)
        Me.pbp94.TabIndex = 272
        '
        'bp93
        '
        Me.bp93.Location = New System.Drawing.Point(856, 485)
        Me.bp93.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp93.Name = "bp93"
        Me.bp93.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp93.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp93.Size = New System.Drawing.Size(136, 24)
        Me.bp93.TabIndex = 269
        '
        'pbp93
        '
        Me.pbp93.Location = New System.Drawing.Point(714, 485)
        Me.pbp93.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp93.Name = "pbp93"
        Me.pbp93.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp93.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp93.Size = New System.Drawing.Size(136, 24)
        Me.pbp93.TabIndex = 274
        '
        'bp92
        '
        Me.bp92.Location = New System.Drawing.Point(856, 455)
        Me.bp92.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp92.Name = "bp92"
        Me.bp92.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp92.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp92.Size = New System.Drawing.Size(136, 24)
        Me.bp92.TabIndex = 277
        '
        'pbp92
        '
        Me.pbp92.Location = New System.Drawing.Point(714, 455)
        Me.pbp92.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp92.Name = "pbp92"
        Me.pbp92.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp92.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp92.Size = New System.Drawing.Size(136, 24)
        Me.pbp92.TabIndex = 275
        '
        'bp91
        '
        Me.bp91.Location = New System.Drawing.Point(856, 425)
        Me.bp91.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp91.Name = "bp91"
        Me.bp91.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp91.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp91.Size = New System.Drawing.Size(136, 24)
        Me.bp91.TabIndex = 276
        '
        'pbp91
        '
        Me.pbp91.Location = New System.Drawing.Point(714, 425)
        Me.pbp91.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp91.Name = "pbp91"
        Me.pbp91.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp91.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp91.Size = New System.Drawing.Size(136, 24)
        Me.pbp91.TabIndex = 260
        '
        'bp90
        '
        Me.bp90.Location = New System.Drawing.Point(856, 395)
        Me.bp90.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp90.Name = "bp90"
        Me.bp90.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp90.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp90.Size = New System.Drawing.Size(136, 24)
        Me.bp90.TabIndex = 262
        '
        'pbp90
        '
        Me.pbp90.Location = New System.Drawing.Point(714, 395)
        Me.pbp90.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp90.Name = "pbp90"
        Me.pbp90.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp90.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp90.Size = New System.Drawing.Size(136, 24)
        Me.pbp90.TabIndex = 266
        '
        'bp89
        '
        Me.bp89.Location = New System.Drawing.Point(856, 365)
        Me.bp89.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp89.Name = "bp89"
        Me.bp89.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp89.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp89.Size = New System.Drawing.Size(136, 24)
        Me.bp89.TabIndex = 267
        '
        'pbp89
        '
        Me.pbp89.Location = New System.Drawing.Point(714, 365)
        Me.pbp89.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp89.Name = "pbp89"
        Me.pbp89.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp89.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp89.Size = New System.Drawing.Size(136, 24)
        Me.pbp89.TabIndex = 263
        '
        'bp88
        '
        Me.bp88.Location = New System.Drawing.Point(856, 335)
        Me.bp88.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp88.Name = "bp88"
        Me.bp88.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp88.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp88.Size = New System.Drawing.Size(136, 24)
        Me.bp88.TabIndex = 264
        '
        'pbp88
        '
        Me.pbp88.Location = New System.Drawing.Point(714, 335)
        Me.pbp88.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp88.Name = "pbp88"
        Me.pbp88.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp88.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp88.Size = New System.Drawing.Size(136, 24)
        Me.pbp88.TabIndex = 279
        '
        'bp87
        '
        Me.bp87.Location = New System.Drawing.Point(856, 305)
        Me.bp87.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp87.Name = "bp87"
        Me.bp87.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp87.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp87.Size = New System.Drawing.Size(136, 24)
        Me.bp87.TabIndex = 292
        '
        'pbp87
        '
        Me.pbp87.Location = New System.Drawing.Point(714, 305)
        Me.pbp87.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp87.Name = "pbp87"
        Me.pbp87.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp87.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp87.Size = New System.Drawing.Size(136, 24)
        Me.pbp87.TabIndex = 289
        '
        'bp86
        '
        Me.bp86.Location = New System.Drawing.Point(856, 275)
        Me.bp86.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp86.Name = "bp86"
        Me.bp86.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp86.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp86.Size = New System.Drawing.Size(136, 24)
        Me.bp86.TabIndex = 290
        '
        'pbp86
        '
        Me.pbp86.Location = New System.Drawing.Point(714, 275)
        Me.pbp86.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp86.Name = "pbp86"
        Me.pbp86.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp86.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp86.Size = New System.Drawing.Size(136, 24)
        Me.pbp86.TabIndex = 296
        '
        'bp85
        '
        Me.bp85.Location = New System.Drawing.Point(856, 245)
        Me.bp85.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp85.Name = "bp85"
        Me.bp85.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp85.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp85.Size = New System.Drawing.Size(136, 24)
        Me.bp85.TabIndex = 297
        '
        'UltraLabel335
        '
        Appearance49.TextHAlignAsString = "Center"
        Me.UltraLabel335.Appearance = Appearance49
        Me.UltraLabel335.Location = New System.Drawing.Point(644, 544)
        Me.UltraLabel335.Name = "UltraLabel335"
        Me.UltraLabel335.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel335.TabIndex = 255
        Me.UltraLabel335.Text = "095"
        '
        'UltraLabel336
        '
        Appearance50.TextHAlignAsString = "Center"
        Me.UltraLabel336.Appearance = Appearance50
        Me.UltraLabel336.Location = New System.Drawing.Point(644, 515)
        Me.UltraLabel336.Name = "UltraLabel336"
        Me.UltraLabel336.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel336.TabIndex = 254
        Me.UltraLabel336.Text = "094"
        '
        'pbp85
        '
        Me.pbp85.Location = New System.Drawing.Point(714, 245)
        Me.pbp85.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp85.Name = "pbp85"
        Me.pbp85.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp85.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp85.Size = New System.Drawing.Size(136, 24)
        Me.pbp85.TabIndex = 295
        '
        'UltraLabel337
        '
        Appearance51.TextHAlignAsString = "Center"
        Me.UltraLabel337.Appearance = Appearance51
        Me.UltraLabel337.Location = New System.Drawing.Point(644, 485)
        Me.UltraLabel337.Name = "UltraLabel337"
        Me.UltraLabel337.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel337.TabIndex = 259
        Me.UltraLabel337.Text = "093"
        '
        'bp84
        '
        Me.bp84.Location = New System.Drawing.Point(856, 215)
        Me.bp84.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp84.Name = "bp84"
        Me.bp84.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp84.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp84.Size = New System.Drawing.Size(136, 24)
        Me.bp84.TabIndex = 282
        '
        'UltraLabel338
        '
        Appearance52.TextHAlignAsString = "Center"
        Me.UltraLabel338.Appearance = Appearance52
        Me.UltraLabel338.Location = New System.Drawing.Point(644, 455)
        Me.UltraLabel338.Name = "UltraLabel338"
        Me.UltraLabel338.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel338.TabIndex = 256
        Me.UltraLabel338.Text = "092"
        '
        'pbp84
        '
        Me.pbp84.Location = New System.Drawing.Point(714, 215)
        Me.pbp84.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp84.Name = "pbp84"
        Me.pbp84.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp84.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp84.Size = New System.Drawing.Size(136, 24)
        Me.pbp84.TabIndex = 280
        '
        'UltraLabel339
        '
        Appearance53.TextHAlignAsString = "Center"
        Me.UltraLabel339.Appearance = Appearance53
        Me.UltraLabel339.Location = New System.Drawing.Point(644, 425)
        Me.UltraLabel339.Name = "UltraLabel339"
        Me.UltraLabel339.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel339.TabIndex = 253
        Me.UltraLabel339.Text = "091"
        '
        'bp83
        '
        Me.bp83.Location = New System.Drawing.Point(856, 185)
        Me.bp83.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp83.Name = "bp83"
        Me.bp83.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp83.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp83.Size = New System.Drawing.Size(136, 24)
        Me.bp83.TabIndex = 284
        '
        'UltraLabel340
        '
        Appearance54.TextHAlignAsString = "Center"
        Me.UltraLabel340.Appearance = Appearance54
        Me.UltraLabel340.Location = New System.Drawing.Point(644, 395)
        Me.UltraLabel340.Name = "UltraLabel340"
        Me.UltraLabel340.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel340.TabIndex = 257
        Me.UltraLabel340.Text = "090"
        '
        'pbp83
        '
        Me.pbp83.Location = New System.Drawing.Point(714, 185)
        Me.pbp83.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp83.Name = "pbp83"
        Me.pbp83.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp83.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp83.Size = New System.Drawing.Size(136, 24)
        Me.pbp83.TabIndex = 285
        '
        'UltraLabel341
        '
        Appearance55.TextHAlignAsString = "Center"
        Me.UltraLabel341.Appearance = Appearance55
        Me.UltraLabel341.Location = New System.Drawing.Point(644, 365)
        Me.UltraLabel341.Name = "UltraLabel341"
        Me.UltraLabel341.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel341.TabIndex = 252
        Me.UltraLabel341.Text = "089"
        '
        'bp82
        '
        Me.bp82.Location = New System.Drawing.Point(856, 155)
        Me.bp82.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp82.Name = "bp82"
        Me.bp82.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp82.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp82.Size = New System.Drawing.Size(136, 24)
        Me.bp82.TabIndex = 286
        '
        'UltraLabel342
        '
        Appearance56.TextHAlignAsString = "Center"
        Me.UltraLabel342.Appearance = Appearance56
        Me.UltraLabel342.Location = New System.Drawing.Point(644, 335)
        Me.UltraLabel342.Name = "UltraLabel342"
        Me.UltraLabel342.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel342.TabIndex = 231
        Me.UltraLabel342.Text = "088"
        '
        'pbp82
        '
        Me.pbp82.Location = New System.Drawing.Point(714, 155)
        Me.pbp82.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp82.Name = "pbp82"
        Me.pbp82.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp82.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp82.Size = New System.Drawing.Size(136, 24)
        Me.pbp82.TabIndex = 288
        '
        'UltraLabel343
        '
        Appearance57.TextHAlignAsString = "Center"
        Me.UltraLabel343.Appearance = Appearance57
        Me.UltraLabel343.Location = New System.Drawing.Point(644, 305)
        Me.UltraLabel343.Name = "UltraLabel343"
        Me.UltraLabel343.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel343.TabIndex = 230
        Me.UltraLabel343.Text = "087"
        '
        'bp81
        '
        Me.bp81.Location = New System.Drawing.Point(856, 125)
        Me.bp81.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp81.Name = "bp81"
        Me.bp81.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp81.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp81.Size = New System.Drawing.Size(136, 24)
        Me.bp81.TabIndex = 287
        '
        'UltraLabel344
        '
        Appearance58.TextHAlignAsString = "Center"
        Me.UltraLabel344.Appearance = Appearance58
        Me.UltraLabel344.Location = New System.Drawing.Point(644, 275)
        Me.UltraLabel344.Name = "UltraLabel344"
        Me.UltraLabel344.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel344.TabIndex = 258
        Me.UltraLabel344.Text = "086"
        '
        'pbp81
        '
        Me.pbp81.Location = New System.Drawing.Point(714, 125)
        Me.pbp81.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp81.Name = "pbp81"
        Me.pbp81.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp81.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp81.Size = New System.Drawing.Size(136, 24)
        Me.pbp81.TabIndex = 281
        '
        'UltraLabel345
        '
        Me.UltraLabel345.Location = New System.Drawing.Point(8, 544)
        Me.UltraLabel345.Name = "UltraLabel345"
        Me.UltraLabel345.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel345.TabIndex = 232
        Me.UltraLabel345.Text = " Долгорочни обврзници "
        '
        'UltraLabel346
        '
        Me.UltraLabel346.Location = New System.Drawing.Point(8, 515)
        Me.UltraLabel346.Name = "UltraLabel346"
        Me.UltraLabel346.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel346.TabIndex = 233
        Me.UltraLabel346.Text = " Краткорочни позајмици од земјата "
        '
        'UltraLabel347
        '
        Appearance59.TextHAlignAsString = "Center"
        Me.UltraLabel347.Appearance = Appearance59
        Me.UltraLabel347.Location = New System.Drawing.Point(644, 245)
        Me.UltraLabel347.Name = "UltraLabel347"
        Me.UltraLabel347.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel347.TabIndex = 236
        Me.UltraLabel347.Text = "085"
        '
        'UltraLabel348
        '
        Me.UltraLabel348.Location = New System.Drawing.Point(8, 485)
        Me.UltraLabel348.Name = "UltraLabel348"
        Me.UltraLabel348.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel348.TabIndex = 235
        Me.UltraLabel348.Text = " V. ДОМАШНО ЗАДОЛЖУВАЊЕ (од 094 до 096)"
        '
        'bp80
        '
        Me.bp80.Location = New System.Drawing.Point(856, 95)
        Me.bp80.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp80.Name = "bp80"
        Me.bp80.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp80.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp80.Size = New System.Drawing.Size(136, 24)
        Me.bp80.TabIndex = 283
        '
        'UltraLabel349
        '
        Me.UltraLabel349.Location = New System.Drawing.Point(8, 455)
        Me.UltraLabel349.Name = "UltraLabel349"
        Me.UltraLabel349.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel349.TabIndex = 234
        Me.UltraLabel349.Text = " Тековни донации" & Global.Microsoft.VisualBasic.ChrW(9) & "092"
        '
        'UltraLabel350
        '
        Appearance60.TextHAlignAsString = "Center"
        Me.UltraLabel350.Appearance = Appearance60
        Me.UltraLabel350.Location = New System.Drawing.Point(644, 215)
        Me.UltraLabel350.Name = "UltraLabel350"
        Me.UltraLabel350.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel350.TabIndex = 224
        Me.UltraLabel350.Text = "084"
        '
        'UltraLabel351
        '
        Me.UltraLabel351.Location = New System.Drawing.Point(8, 425)
        Me.UltraLabel351.Name = "UltraLabel351"
        Me.UltraLabel351.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel351.TabIndex = 223
        Me.UltraLabel351.Text = " Капитални донации"
        '
        'pbp80
        '
        Me.pbp80.Location = New System.Drawing.Point(714, 95)
        Me.pbp80.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp80.Name = "pbp80"
        Me.pbp80.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp80.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp80.Size = New System.Drawing.Size(136, 24)
        Me.pbp80.TabIndex = 294
        '
        'UltraLabel352
        '
        Me.UltraLabel352.Location = New System.Drawing.Point(8, 395)
        Me.UltraLabel352.Name = "UltraLabel352"
        Me.UltraLabel352.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel352.TabIndex = 222
        Me.UltraLabel352.Text = " Донации од странство"
        '
        'UltraLabel353
        '
        Appearance61.TextHAlignAsString = "Center"
        Me.UltraLabel353.Appearance = Appearance61
        Me.UltraLabel353.Location = New System.Drawing.Point(644, 185)
        Me.UltraLabel353.Name = "UltraLabel353"
        Me.UltraLabel353.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel353.TabIndex = 225
        Me.UltraLabel353.Text = "083"
        '
        'UltraLabel354
        '
        Me.UltraLabel354.Location = New System.Drawing.Point(8, 365)
        Me.UltraLabel354.Name = "UltraLabel354"
        Me.UltraLabel354.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel354.TabIndex = 228
        Me.UltraLabel354.Text = " Трансфери од други нивоа на власт"
        '
        'bp79
        '
        Me.bp79.Location = New System.Drawing.Point(856, 65)
        Me.bp79.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp79.Name = "bp79"
        Me.bp79.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp79.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp79.Size = New System.Drawing.Size(136, 24)
        Me.bp79.TabIndex = 293
        '
        'UltraLabel355
        '
        Me.UltraLabel355.Location = New System.Drawing.Point(8, 335)
        Me.UltraLabel355.Name = "UltraLabel355"
        Me.UltraLabel355.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel355.TabIndex = 227
        Me.UltraLabel355.Text = " IV.  ТРАНСФЕРИ И ДОНАЦИИ (од 089 до 092)"
        '
        'UltraLabel356
        '
        Appearance62.TextHAlignAsString = "Center"
        Me.UltraLabel356.Appearance = Appearance62
        Me.UltraLabel356.Location = New System.Drawing.Point(644, 155)
        Me.UltraLabel356.Name = "UltraLabel356"
        Me.UltraLabel356.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel356.TabIndex = 226
        Me.UltraLabel356.Text = "082"
        '
        'UltraLabel357
        '
        Me.UltraLabel357.Location = New System.Drawing.Point(8, 305)
        Me.UltraLabel357.Name = "UltraLabel357"
        Me.UltraLabel357.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel357.TabIndex = 237
        Me.UltraLabel357.Text = " Приходи од дивиденди "
        '
        'pbp79
        '
        Me.pbp79.Location = New System.Drawing.Point(714, 65)
        Me.pbp79.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp79.Name = "pbp79"
        Me.pbp79.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp79.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp79.Size = New System.Drawing.Size(136, 24)
        Me.pbp79.TabIndex = 291
        '
        'UltraLabel358
        '
        Me.UltraLabel358.Location = New System.Drawing.Point(8, 275)
        Me.UltraLabel358.Name = "UltraLabel358"
        Me.UltraLabel358.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel358.TabIndex = 247
        Me.UltraLabel358.Text = " Продажба на земјиште и нематеријални вложувања"
        '
        'UltraLabel359
        '
        Appearance63.TextHAlignAsString = "Center"
        Me.UltraLabel359.Appearance = Appearance63
        Me.UltraLabel359.Location = New System.Drawing.Point(644, 125)
        Me.UltraLabel359.Name = "UltraLabel359"
        Me.UltraLabel359.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel359.TabIndex = 246
        Me.UltraLabel359.Text = "081"
        '
        'UltraLabel360
        '
        Me.UltraLabel360.Location = New System.Drawing.Point(8, 245)
        Me.UltraLabel360.Name = "UltraLabel360"
        Me.UltraLabel360.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel360.TabIndex = 245
        Me.UltraLabel360.Text = " Продажба на стоки "
        '
        'bp78
        '
        Me.bp78.Location = New System.Drawing.Point(856, 35)
        Me.bp78.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp78.Name = "bp78"
        Me.bp78.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp78.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp78.Size = New System.Drawing.Size(136, 24)
        Me.bp78.TabIndex = 265
        '
        'UltraLabel361
        '
        Me.UltraLabel361.Location = New System.Drawing.Point(8, 215)
        Me.UltraLabel361.Name = "UltraLabel361"
        Me.UltraLabel361.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel361.TabIndex = 248
        Me.UltraLabel361.Text = " Продажба на капитални средства"
        '
        'UltraLabel362
        '
        Appearance64.TextHAlignAsString = "Center"
        Me.UltraLabel362.Appearance = Appearance64
        Me.UltraLabel362.Location = New System.Drawing.Point(644, 95)
        Me.UltraLabel362.Name = "UltraLabel362"
        Me.UltraLabel362.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel362.TabIndex = 251
        Me.UltraLabel362.Text = "080"
        '
        'UltraLabel363
        '
        Me.UltraLabel363.Location = New System.Drawing.Point(8, 185)
        Me.UltraLabel363.Name = "UltraLabel363"
        Me.UltraLabel363.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel363.TabIndex = 250
        Me.UltraLabel363.Text = " III.КАПИТАЛНИ ПРИХОДИ (од 083 до 087)"
        '
        'pbp78
        '
        Me.pbp78.Location = New System.Drawing.Point(714, 35)
        Me.pbp78.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp78.Name = "pbp78"
        Me.pbp78.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp78.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp78.Size = New System.Drawing.Size(136, 24)
        Me.pbp78.TabIndex = 261
        '
        'UltraLabel364
        '
        Me.UltraLabel364.Location = New System.Drawing.Point(8, 155)
        Me.UltraLabel364.Name = "UltraLabel364"
        Me.UltraLabel364.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel364.TabIndex = 249
        Me.UltraLabel364.Text = " Други неданочни приходи "
        '
        'UltraLabel365
        '
        Appearance65.TextHAlignAsString = "Center"
        Me.UltraLabel365.Appearance = Appearance65
        Me.UltraLabel365.Location = New System.Drawing.Point(644, 65)
        Me.UltraLabel365.Name = "UltraLabel365"
        Me.UltraLabel365.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel365.TabIndex = 240
        Me.UltraLabel365.Text = "079"
        '
        'UltraLabel366
        '
        Me.UltraLabel366.Location = New System.Drawing.Point(8, 125)
        Me.UltraLabel366.Name = "UltraLabel366"
        Me.UltraLabel366.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel366.TabIndex = 239
        Me.UltraLabel366.Text = " Други владини услуги"
        '
        'bp77
        '
        Me.bp77.Location = New System.Drawing.Point(856, 5)
        Me.bp77.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bp77.Name = "bp77"
        Me.bp77.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bp77.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bp77.Size = New System.Drawing.Size(136, 24)
        Me.bp77.TabIndex = 278
        '
        'UltraLabel367
        '
        Me.UltraLabel367.Location = New System.Drawing.Point(8, 95)
        Me.UltraLabel367.Name = "UltraLabel367"
        Me.UltraLabel367.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel367.TabIndex = 238
        Me.UltraLabel367.Text = " Такси и надоместоци"
        '
        'UltraLabel368
        '
        Appearance66.TextHAlignAsString = "Center"
        Me.UltraLabel368.Appearance = Appearance66
        Me.UltraLabel368.Location = New System.Drawing.Point(644, 35)
        Me.UltraLabel368.Name = "UltraLabel368"
        Me.UltraLabel368.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel368.TabIndex = 241
        Me.UltraLabel368.Text = "078"
        '
        'UltraLabel369
        '
        Me.UltraLabel369.Location = New System.Drawing.Point(8, 65)
        Me.UltraLabel369.Name = "UltraLabel369"
        Me.UltraLabel369.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel369.TabIndex = 244
        Me.UltraLabel369.Text = " Глоби, судски и административни такси "
        '
        'pbp77
        '
        Me.pbp77.Location = New System.Drawing.Point(714, 5)
        Me.pbp77.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbp77.Name = "pbp77"
        Me.pbp77.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbp77.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbp77.Size = New System.Drawing.Size(136, 24)
        Me.pbp77.TabIndex = 268
        '
        'UltraLabel370
        '
        Me.UltraLabel370.Location = New System.Drawing.Point(8, 35)
        Me.UltraLabel370.Name = "UltraLabel370"
        Me.UltraLabel370.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel370.TabIndex = 243
        Me.UltraLabel370.Text = " Претприемачки приход и приход од имот "
        '
        'UltraLabel371
        '
        Appearance67.TextHAlignAsString = "Center"
        Me.UltraLabel371.Appearance = Appearance67
        Me.UltraLabel371.Location = New System.Drawing.Point(644, 5)
        Me.UltraLabel371.Name = "UltraLabel371"
        Me.UltraLabel371.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel371.TabIndex = 242
        Me.UltraLabel371.Text = "077"
    End Sub

End Class
