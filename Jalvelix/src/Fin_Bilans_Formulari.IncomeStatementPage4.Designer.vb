Partial Class Fin_Bilans_Formulari
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'UltraLabel123
        '
        Appearance112.TextHAlignAsString = "Left"
        Appearance112.TextVAlignAsString = "Middle"
        Me.UltraLabel123.Appearance = Appearance112
        Me.UltraLabel123.Location = New System.Drawing.Point(12, 60)
        Me.UltraLabel123.Name = "UltraLabel123"
        Me.UltraLabel123.Size = New System.Drawing.Size(618, 20)
        Me.UltraLabel123.TabIndex = 87
        Me.UltraLabel123.Text = "Останати финансиски расходи"
        '
        'UltraLabel124
        '
        Appearance113.TextHAlignAsString = "Left"
        Appearance113.TextVAlignAsString = "Middle"
        Me.UltraLabel124.Appearance = Appearance113
        Me.UltraLabel124.Location = New System.Drawing.Point(790, 34)
        Me.UltraLabel124.Name = "UltraLabel124"
        Me.UltraLabel124.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel124.TabIndex = 86
        Me.UltraLabel124.Text = "242"
        '
        'UltraLabel95
        '
        Appearance114.TextHAlignAsString = "Left"
        Appearance114.TextVAlignAsString = "Middle"
        Me.UltraLabel95.Appearance = Appearance114
        Me.UltraLabel95.Location = New System.Drawing.Point(14, 190)
        Me.UltraLabel95.Name = "UltraLabel95"
        Me.UltraLabel95.Size = New System.Drawing.Size(618, 20)
        Me.UltraLabel95.TabIndex = 85
        Me.UltraLabel95.Text = "Нето добивка од прекинати работења"
        '
        'UltraLabel125
        '
        Appearance115.TextHAlignAsString = "Left"
        Appearance115.TextVAlignAsString = "Middle"
        Me.UltraLabel125.Appearance = Appearance115
        Me.UltraLabel125.Location = New System.Drawing.Point(14, 216)
        Me.UltraLabel125.Name = "UltraLabel125"
        Me.UltraLabel125.Size = New System.Drawing.Size(618, 20)
        Me.UltraLabel125.TabIndex = 85
        Me.UltraLabel125.Text = "Нето загуба од прекинати работења"
        '
        'UltraLabel126
        '
        Appearance116.TextHAlignAsString = "Left"
        Appearance116.TextVAlignAsString = "Middle"
        Me.UltraLabel126.Appearance = Appearance116
        Me.UltraLabel126.Location = New System.Drawing.Point(12, 34)
        Me.UltraLabel126.Name = "UltraLabel126"
        Me.UltraLabel126.Size = New System.Drawing.Size(618, 20)
        Me.UltraLabel126.TabIndex = 75
        Me.UltraLabel126.Text = "Вредносно усогласување на финансиски средства и вложувања"
        '
        'UltraTabPageControl8
        '
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel916)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel917)
        Me.UltraTabPageControl8.Controls.Add(Me.pbu283)
        Me.UltraTabPageControl8.Controls.Add(Me.bu283)
        Me.UltraTabPageControl8.Controls.Add(Me.pbu282)
        Me.UltraTabPageControl8.Controls.Add(Me.bu282)
        Me.UltraTabPageControl8.Controls.Add(Me.pbu281)
        Me.UltraTabPageControl8.Controls.Add(Me.bu281)
        Me.UltraTabPageControl8.Controls.Add(Me.pbu276)
        Me.UltraTabPageControl8.Controls.Add(Me.bu276)
        Me.UltraTabPageControl8.Controls.Add(Me.pbu280)
        Me.UltraTabPageControl8.Controls.Add(Me.bu280)
        Me.UltraTabPageControl8.Controls.Add(Me.pbu275)
        Me.UltraTabPageControl8.Controls.Add(Me.bu275)
        Me.UltraTabPageControl8.Controls.Add(Me.pbu279)
        Me.UltraTabPageControl8.Controls.Add(Me.bu279)
        Me.UltraTabPageControl8.Controls.Add(Me.pbu274)
        Me.UltraTabPageControl8.Controls.Add(Me.bu274)
        Me.UltraTabPageControl8.Controls.Add(Me.pbu278)
        Me.UltraTabPageControl8.Controls.Add(Me.bu278)
        Me.UltraTabPageControl8.Controls.Add(Me.pbu273)
        Me.UltraTabPageControl8.Controls.Add(Me.bu273)
        Me.UltraTabPageControl8.Controls.Add(Me.pbu277)
        Me.UltraTabPageControl8.Controls.Add(Me.bu277)
        Me.UltraTabPageControl8.Controls.Add(Me.pbu272)
        Me.UltraTabPageControl8.Controls.Add(Me.bu272)
        Me.UltraTabPageControl8.Controls.Add(Me.pbu271)
        Me.UltraTabPageControl8.Controls.Add(Me.bu271)
        Me.UltraTabPageControl8.Controls.Add(Me.pbu270)
        Me.UltraTabPageControl8.Controls.Add(Me.bu270)
        Me.UltraTabPageControl8.Controls.Add(Me.pbu269)
        Me.UltraTabPageControl8.Controls.Add(Me.bu269)
        Me.UltraTabPageControl8.Controls.Add(Me.pbu268)
        Me.UltraTabPageControl8.Controls.Add(Me.bu268)
        Me.UltraTabPageControl8.Controls.Add(Me.pbu267)
        Me.UltraTabPageControl8.Controls.Add(Me.bu267)
        Me.UltraTabPageControl8.Controls.Add(Me.pbu266)
        Me.UltraTabPageControl8.Controls.Add(Me.bu266)
        Me.UltraTabPageControl8.Controls.Add(Me.pbu265)
        Me.UltraTabPageControl8.Controls.Add(Me.bu265)
        Me.UltraTabPageControl8.Controls.Add(Me.pbu264)
        Me.UltraTabPageControl8.Controls.Add(Me.bu264)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel127)
        Me.UltraTabPageControl8.Controls.Add(Me.pbu263)
        Me.UltraTabPageControl8.Controls.Add(Me.bu263)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel128)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel129)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel130)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel131)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel132)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel133)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel134)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel135)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel136)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel137)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel138)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel139)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel140)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel141)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel142)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel143)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel144)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel145)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel146)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel147)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel148)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel149)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel150)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel151)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel152)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel153)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel154)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel155)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel156)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel157)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel158)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel159)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel160)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel161)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel162)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel163)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel164)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel165)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel166)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel167)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel168)
        Me.UltraTabPageControl8.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl8.Name = "UltraTabPageControl8"
        Me.UltraTabPageControl8.Size = New System.Drawing.Size(998, 585)
        '
        'UltraLabel916
        '
        Appearance117.TextHAlignAsString = "Center"
        Appearance117.TextVAlignAsString = "Middle"
        Me.UltraLabel916.Appearance = Appearance117
        Me.UltraLabel916.Location = New System.Drawing.Point(836, 7)
        Me.UltraLabel916.Name = "UltraLabel916"
        Me.UltraLabel916.Size = New System.Drawing.Size(148, 20)
        Me.UltraLabel916.TabIndex = 108
        Me.UltraLabel916.Text = "ТЕКОВНА"
        '
        'UltraLabel917
        '
        Appearance118.TextHAlignAsString = "Center"
        Appearance118.TextVAlignAsString = "Middle"
        Me.UltraLabel917.Appearance = Appearance118
        Me.UltraLabel917.Location = New System.Drawing.Point(639, 7)
        Me.UltraLabel917.Name = "UltraLabel917"
        Me.UltraLabel917.Size = New System.Drawing.Size(148, 20)
        Me.UltraLabel917.TabIndex = 107
        Me.UltraLabel917.Text = "ПРЕТХОДНА"
        '
        'pbu283
        '
        Me.pbu283.Location = New System.Drawing.Point(639, 554)
        Me.pbu283.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu283.Name = "pbu283"
        Me.pbu283.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbu283.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu283.Size = New System.Drawing.Size(148, 21)
        Me.pbu283.TabIndex = 20
        '
        'bu283
        '
        Me.bu283.Location = New System.Drawing.Point(836, 554)
        Me.bu283.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu283.Name = "bu283"
        Me.bu283.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bu283.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu283.Size = New System.Drawing.Size(148, 21)
        Me.bu283.TabIndex = 41
        '
        'pbu282
        '
        Me.pbu282.Location = New System.Drawing.Point(639, 527)
        Me.pbu282.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu282.Name = "pbu282"
        Me.pbu282.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbu282.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu282.Size = New System.Drawing.Size(148, 21)
        Me.pbu282.TabIndex = 19
        '
        'bu282
        '
        Me.bu282.Location = New System.Drawing.Point(836, 527)
        Me.bu282.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu282.Name = "bu282"
        Me.bu282.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bu282.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu282.Size = New System.Drawing.Size(148, 21)
        Me.bu282.TabIndex = 40
        '
        'pbu281
        '
        Me.pbu281.Location = New System.Drawing.Point(639, 500)
        Me.pbu281.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu281.Name = "pbu281"
        Me.pbu281.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbu281.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu281.Size = New System.Drawing.Size(148, 21)
        Me.pbu281.TabIndex = 18
        '
        'bu281
        '
        Me.bu281.Location = New System.Drawing.Point(836, 500)
        Me.bu281.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu281.Name = "bu281"
        Me.bu281.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bu281.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu281.Size = New System.Drawing.Size(148, 21)
        Me.bu281.TabIndex = 39
        '
        'pbu276
        '
        Me.pbu276.Location = New System.Drawing.Point(639, 370)
        Me.pbu276.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu276.Name = "pbu276"
        Me.pbu276.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbu276.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu276.Size = New System.Drawing.Size(148, 21)
        Me.pbu276.TabIndex = 13
        '
        'bu276
        '
        Me.bu276.Location = New System.Drawing.Point(836, 370)
        Me.bu276.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu276.Name = "bu276"
        Me.bu276.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bu276.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu276.Size = New System.Drawing.Size(148, 21)
        Me.bu276.TabIndex = 34
        '
        'pbu280
        '
        Me.pbu280.Location = New System.Drawing.Point(639, 473)
        Me.pbu280.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu280.Name = "pbu280"
        Me.pbu280.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbu280.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu280.Size = New System.Drawing.Size(148, 21)
        Me.pbu280.TabIndex = 17
        '
        'bu280
        '
        Me.bu280.Location = New System.Drawing.Point(836, 473)
        Me.bu280.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu280.Name = "bu280"
        Me.bu280.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bu280.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu280.Size = New System.Drawing.Size(148, 21)
        Me.bu280.TabIndex = 38
        '
        'pbu275
        '
        Me.pbu275.Location = New System.Drawing.Point(639, 343)
        Me.pbu275.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu275.Name = "pbu275"
        Me.pbu275.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbu275.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu275.Size = New System.Drawing.Size(148, 21)
        Me.pbu275.TabIndex = 12
        '
        'bu275
        '
        Me.bu275.Location = New System.Drawing.Point(836, 343)
        Me.bu275.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu275.Name = "bu275"
        Me.bu275.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bu275.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu275.Size = New System.Drawing.Size(148, 21)
        Me.bu275.TabIndex = 33
        '
        'pbu279
        '
        Me.pbu279.Location = New System.Drawing.Point(639, 448)
        Me.pbu279.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu279.Name = "pbu279"
        Me.pbu279.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbu279.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu279.Size = New System.Drawing.Size(148, 21)
        Me.pbu279.TabIndex = 16
        '
        'bu279
        '
        Me.bu279.Location = New System.Drawing.Point(836, 448)
        Me.bu279.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu279.Name = "bu279"
        Me.bu279.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bu279.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu279.Size = New System.Drawing.Size(148, 21)
        Me.bu279.TabIndex = 37
        '
        'pbu274
        '
        Me.pbu274.Location = New System.Drawing.Point(639, 318)
        Me.pbu274.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu274.Name = "pbu274"
        Me.pbu274.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbu274.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu274.Size = New System.Drawing.Size(148, 21)
        Me.pbu274.TabIndex = 11
        '
        'bu274
        '
        Me.bu274.Location = New System.Drawing.Point(836, 318)
        Me.bu274.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu274.Name = "bu274"
        Me.bu274.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bu274.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu274.Size = New System.Drawing.Size(148, 21)
        Me.bu274.TabIndex = 32
        '
        'pbu278
        '
        Me.pbu278.Location = New System.Drawing.Point(639, 422)
        Me.pbu278.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu278.Name = "pbu278"
        Me.pbu278.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbu278.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu278.Size = New System.Drawing.Size(148, 21)
        Me.pbu278.TabIndex = 15
        '
        'bu278
        '
        Me.bu278.Location = New System.Drawing.Point(836, 422)
        Me.bu278.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu278.Name = "bu278"
        Me.bu278.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bu278.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu278.Size = New System.Drawing.Size(148, 21)
        Me.bu278.TabIndex = 36
        '
        'pbu273
        '
        Me.pbu273.Location = New System.Drawing.Point(639, 292)
        Me.pbu273.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu273.Name = "pbu273"
        Me.pbu273.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbu273.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu273.Size = New System.Drawing.Size(148, 21)
        Me.pbu273.TabIndex = 10
        '
        'bu273
        '
        Me.bu273.Location = New System.Drawing.Point(836, 292)
        Me.bu273.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu273.Name = "bu273"
        Me.bu273.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bu273.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu273.Size = New System.Drawing.Size(148, 21)
        Me.bu273.TabIndex = 31
        '
        'pbu277
        '
        Me.pbu277.Location = New System.Drawing.Point(639, 396)
        Me.pbu277.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu277.Name = "pbu277"
        Me.pbu277.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbu277.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu277.Size = New System.Drawing.Size(148, 21)
        Me.pbu277.TabIndex = 14
        '
        'bu277
        '
        Me.bu277.Location = New System.Drawing.Point(836, 396)
        Me.bu277.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu277.Name = "bu277"
        Me.bu277.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bu277.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu277.Size = New System.Drawing.Size(148, 21)
        Me.bu277.TabIndex = 35
        '
        'pbu272
        '
        Me.pbu272.Location = New System.Drawing.Point(639, 266)
        Me.pbu272.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu272.Name = "pbu272"
        Me.pbu272.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbu272.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu272.Size = New System.Drawing.Size(148, 21)
        Me.pbu272.TabIndex = 9
        '
        'bu272
        '
        Me.bu272.Location = New System.Drawing.Point(836, 266)
        Me.bu272.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu272.Name = "bu272"
        Me.bu272.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bu272.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu272.Size = New System.Drawing.Size(148, 21)
        Me.bu272.TabIndex = 30
        '
        'pbu271
        '
        Me.pbu271.Location = New System.Drawing.Point(639, 240)
        Me.pbu271.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu271.Name = "pbu271"
        Me.pbu271.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbu271.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu271.Size = New System.Drawing.Size(148, 21)
        Me.pbu271.TabIndex = 8
        '
        'bu271
        '
        Me.bu271.Location = New System.Drawing.Point(836, 240)
        Me.bu271.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu271.Name = "bu271"
        Me.bu271.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bu271.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu271.Size = New System.Drawing.Size(148, 21)
        Me.bu271.TabIndex = 29
        '
        'pbu270
        '
        Me.pbu270.Location = New System.Drawing.Point(639, 214)
        Me.pbu270.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu270.Name = "pbu270"
        Me.pbu270.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbu270.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu270.Size = New System.Drawing.Size(148, 21)
        Me.pbu270.TabIndex = 7
        '
        'bu270
        '
        Me.bu270.Location = New System.Drawing.Point(836, 214)
        Me.bu270.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu270.Name = "bu270"
        Me.bu270.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bu270.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu270.Size = New System.Drawing.Size(148, 21)
        Me.bu270.TabIndex = 28
        '
        'pbu269
        '
        Me.pbu269.Location = New System.Drawing.Point(639, 188)
        Me.pbu269.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu269.Name = "pbu269"
        Me.pbu269.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbu269.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu269.Size = New System.Drawing.Size(148, 21)
        Me.pbu269.TabIndex = 6
        '
        'bu269
        '
        Me.bu269.Location = New System.Drawing.Point(836, 188)
        Me.bu269.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu269.Name = "bu269"
        Me.bu269.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bu269.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu269.Size = New System.Drawing.Size(148, 21)
        Me.bu269.TabIndex = 27
        '
        'pbu268
        '
        Me.pbu268.Location = New System.Drawing.Point(639, 162)
        Me.pbu268.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu268.Name = "pbu268"
        Me.pbu268.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbu268.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu268.Size = New System.Drawing.Size(148, 21)
        Me.pbu268.TabIndex = 5
        '
        'bu268
        '
        Me.bu268.Location = New System.Drawing.Point(836, 162)
        Me.bu268.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu268.Name = "bu268"
        Me.bu268.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bu268.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu268.Size = New System.Drawing.Size(148, 21)
        Me.bu268.TabIndex = 26
        '
        'pbu267
        '
        Me.pbu267.Location = New System.Drawing.Point(639, 136)
        Me.pbu267.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu267.Name = "pbu267"
        Me.pbu267.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbu267.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu267.Size = New System.Drawing.Size(148, 21)
        Me.pbu267.TabIndex = 4
        '
        'bu267
        '
        Me.bu267.Location = New System.Drawing.Point(836, 136)
        Me.bu267.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu267.Name = "bu267"
        Me.bu267.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bu267.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu267.Size = New System.Drawing.Size(148, 21)
        Me.bu267.TabIndex = 25
        '
        'pbu266
        '
        Me.pbu266.Location = New System.Drawing.Point(639, 110)
        Me.pbu266.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu266.Name = "pbu266"
        Me.pbu266.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbu266.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu266.Size = New System.Drawing.Size(148, 21)
        Me.pbu266.TabIndex = 3
        '
        'bu266
        '
        Me.bu266.Location = New System.Drawing.Point(836, 110)
        Me.bu266.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu266.Name = "bu266"
        Me.bu266.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bu266.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu266.Size = New System.Drawing.Size(148, 21)
        Me.bu266.TabIndex = 24
        '
        'pbu265
        '
        Me.pbu265.Location = New System.Drawing.Point(639, 84)
        Me.pbu265.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu265.Name = "pbu265"
        Me.pbu265.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbu265.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu265.Size = New System.Drawing.Size(148, 21)
        Me.pbu265.TabIndex = 2
        '
        'bu265
        '
        Me.bu265.Location = New System.Drawing.Point(836, 84)
        Me.bu265.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu265.Name = "bu265"
        Me.bu265.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bu265.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu265.Size = New System.Drawing.Size(148, 21)
        Me.bu265.TabIndex = 23
        '
        'pbu264
        '
        Me.pbu264.Location = New System.Drawing.Point(639, 58)
        Me.pbu264.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu264.Name = "pbu264"
        Me.pbu264.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbu264.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu264.Size = New System.Drawing.Size(148, 21)
        Me.pbu264.TabIndex = 1
        '
        'bu264
        '
        Me.bu264.Location = New System.Drawing.Point(836, 58)
        Me.bu264.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu264.Name = "bu264"
        Me.bu264.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bu264.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu264.Size = New System.Drawing.Size(148, 21)
        Me.bu264.TabIndex = 22
        '
        'UltraLabel127
        '
        Appearance119.TextHAlignAsString = "Left"
        Appearance119.TextVAlignAsString = "Middle"
        Me.UltraLabel127.Appearance = Appearance119
        Me.UltraLabel127.Location = New System.Drawing.Point(15, 555)
        Me.UltraLabel127.Name = "UltraLabel127"
        Me.UltraLabel127.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel127.TabIndex = 100
        Me.UltraLabel127.Text = "Удел во останата сеопфатна добивка на придружни друштва (само за потреби на конс" & _
            "олидација)"
        '
        'pbu263
        '
        Me.pbu263.Location = New System.Drawing.Point(639, 33)
        Me.pbu263.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu263.Name = "pbu263"
        Me.pbu263.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbu263.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu263.Size = New System.Drawing.Size(148, 21)
        Me.pbu263.TabIndex = 0
        '
        'bu263
        '
        Me.bu263.Location = New System.Drawing.Point(836, 33)
        Me.bu263.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu263.Name = "bu263"
        Me.bu263.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bu263.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu263.Size = New System.Drawing.Size(148, 21)
        Me.bu263.TabIndex = 21
        '
        'UltraLabel128
        '
        Appearance120.TextHAlignAsString = "Left"
        Appearance120.TextVAlignAsString = "Middle"
        Me.UltraLabel128.Appearance = Appearance120
        Me.UltraLabel128.Location = New System.Drawing.Point(793, 554)
        Me.UltraLabel128.Name = "UltraLabel128"
        Me.UltraLabel128.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel128.TabIndex = 98
        Me.UltraLabel128.Text = "283"
        '
        'UltraLabel129
        '
        Appearance121.TextHAlignAsString = "Left"
        Appearance121.TextVAlignAsString = "Middle"
        Me.UltraLabel129.Appearance = Appearance121
        Me.UltraLabel129.Location = New System.Drawing.Point(15, 528)
        Me.UltraLabel129.Name = "UltraLabel129"
        Me.UltraLabel129.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel129.TabIndex = 96
        Me.UltraLabel129.Text = "Актуарски загуби на дефинирани планови за користи на вработените"
        '
        'UltraLabel130
        '
        Appearance122.TextHAlignAsString = "Left"
        Appearance122.TextVAlignAsString = "Middle"
        Me.UltraLabel130.Appearance = Appearance122
        Me.UltraLabel130.Location = New System.Drawing.Point(793, 527)
        Me.UltraLabel130.Name = "UltraLabel130"
        Me.UltraLabel130.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel130.TabIndex = 97
        Me.UltraLabel130.Text = "282"
        '
        'UltraLabel131
        '
        Appearance123.TextHAlignAsString = "Left"
        Appearance123.TextVAlignAsString = "Middle"
        Me.UltraLabel131.Appearance = Appearance123
        Me.UltraLabel131.Location = New System.Drawing.Point(15, 501)
        Me.UltraLabel131.Name = "UltraLabel131"
        Me.UltraLabel131.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel131.TabIndex = 101
        Me.UltraLabel131.Text = "Актуарски добивки на дефинирани планови за користи на вработените"
        '
        'UltraLabel132
        '
        Appearance124.TextHAlignAsString = "Left"
        Appearance124.TextVAlignAsString = "Middle"
        Me.UltraLabel132.Appearance = Appearance124
        Me.UltraLabel132.Location = New System.Drawing.Point(793, 501)
        Me.UltraLabel132.Name = "UltraLabel132"
        Me.UltraLabel132.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel132.TabIndex = 105
        Me.UltraLabel132.Text = "281"
        '
        'UltraLabel133
        '
        Appearance125.TextHAlignAsString = "Left"
        Appearance125.TextVAlignAsString = "Middle"
        Me.UltraLabel133.Appearance = Appearance125
        Me.UltraLabel133.Location = New System.Drawing.Point(15, 475)
        Me.UltraLabel133.Name = "UltraLabel133"
        Me.UltraLabel133.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel133.TabIndex = 106
        Me.UltraLabel133.Text = "Промени на ревалоризациските резерви за нетековни средства (-)"
        '
        'UltraLabel134
        '
        Appearance126.TextHAlignAsString = "Left"
        Appearance126.TextVAlignAsString = "Middle"
        Me.UltraLabel134.Appearance = Appearance126
        Me.UltraLabel134.Location = New System.Drawing.Point(795, 397)
        Me.UltraLabel134.Name = "UltraLabel134"
        Me.UltraLabel134.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel134.TabIndex = 104
        Me.UltraLabel134.Text = "277"
        '
        'UltraLabel135
        '
        Appearance127.TextHAlignAsString = "Left"
        Appearance127.TextVAlignAsString = "Middle"
        Me.UltraLabel135.Appearance = Appearance127
        Me.UltraLabel135.Location = New System.Drawing.Point(17, 371)
        Me.UltraLabel135.Name = "UltraLabel135"
        Me.UltraLabel135.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel135.TabIndex = 102
        Me.UltraLabel135.Text = "Загуби од повторно мерење на финансиски средства расположиви за продажба"
        '
        'UltraLabel136
        '
        Appearance128.TextHAlignAsString = "Left"
        Appearance128.TextVAlignAsString = "Middle"
        Me.UltraLabel136.Appearance = Appearance128
        Me.UltraLabel136.Location = New System.Drawing.Point(793, 215)
        Me.UltraLabel136.Name = "UltraLabel136"
        Me.UltraLabel136.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel136.TabIndex = 103
        Me.UltraLabel136.Text = "270"
        '
        'UltraLabel137
        '
        Appearance129.TextHAlignAsString = "Left"
        Appearance129.TextVAlignAsString = "Middle"
        Me.UltraLabel137.Appearance = Appearance129
        Me.UltraLabel137.Location = New System.Drawing.Point(15, 189)
        Me.UltraLabel137.Name = "UltraLabel137"
        Me.UltraLabel137.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel137.TabIndex = 99
        Me.UltraLabel137.Text = "Добивка за годината"
        '
        'UltraLabel138
        '
        Appearance130.TextHAlignAsString = "Left"
        Appearance130.TextVAlignAsString = "Middle"
        Me.UltraLabel138.Appearance = Appearance130
        Me.UltraLabel138.Location = New System.Drawing.Point(793, 475)
        Me.UltraLabel138.Name = "UltraLabel138"
        Me.UltraLabel138.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel138.TabIndex = 74
        Me.UltraLabel138.Text = "280"
        '
        'UltraLabel139
        '
        Appearance131.TextHAlignAsString = "Left"
        Appearance131.TextVAlignAsString = "Middle"
        Me.UltraLabel139.Appearance = Appearance131
    End Sub

End Class
