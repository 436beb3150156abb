Partial Class Bilans_Budget_Folmurari
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        Me.UltraLabel56.TabIndex = 6
        Me.UltraLabel56.Text = "134"
        '
        'UltraLabel57
        '
        Me.UltraLabel57.Location = New System.Drawing.Point(8, 319)
        Me.UltraLabel57.Name = "UltraLabel57"
        Me.UltraLabel57.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel57.TabIndex = 16
        Me.UltraLabel57.Text = "Побарувања од купувачи во странство"
        '
        'pbs131
        '
        Me.pbs131.Location = New System.Drawing.Point(714, 79)
        Me.pbs131.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs131.Name = "pbs131"
        Me.pbs131.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs131.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs131.Size = New System.Drawing.Size(136, 24)
        Me.pbs131.TabIndex = 67
        '
        'UltraLabel58
        '
        Me.UltraLabel58.Location = New System.Drawing.Point(8, 289)
        Me.UltraLabel58.Name = "UltraLabel58"
        Me.UltraLabel58.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel58.TabIndex = 26
        Me.UltraLabel58.Text = "Побарувања од купувачи во земјата"
        '
        'UltraLabel59
        '
        Appearance113.TextHAlignAsString = "Center"
        Me.UltraLabel59.Appearance = Appearance113
        Me.UltraLabel59.Location = New System.Drawing.Point(644, 139)
        Me.UltraLabel59.Name = "UltraLabel59"
        Me.UltraLabel59.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel59.TabIndex = 25
        Me.UltraLabel59.Text = "133"
        '
        'UltraLabel60
        '
        Me.UltraLabel60.Location = New System.Drawing.Point(8, 259)
        Me.UltraLabel60.Name = "UltraLabel60"
        Me.UltraLabel60.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel60.TabIndex = 24
        Me.UltraLabel60.Text = "Побарувања од фондот"
        '
        'bs130
        '
        Me.bs130.Location = New System.Drawing.Point(856, 49)
        Me.bs130.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs130.Name = "bs130"
        Me.bs130.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs130.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs130.Size = New System.Drawing.Size(136, 24)
        Me.bs130.TabIndex = 43
        '
        'UltraLabel61
        '
        Me.UltraLabel61.Location = New System.Drawing.Point(8, 229)
        Me.UltraLabel61.Name = "UltraLabel61"
        Me.UltraLabel61.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel61.TabIndex = 27
        Me.UltraLabel61.Text = "Побарувања од буџетот"
        '
        'UltraLabel62
        '
        Appearance114.TextHAlignAsString = "Center"
        Me.UltraLabel62.Appearance = Appearance114
        Me.UltraLabel62.Location = New System.Drawing.Point(644, 109)
        Me.UltraLabel62.Name = "UltraLabel62"
        Me.UltraLabel62.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel62.TabIndex = 30
        Me.UltraLabel62.Text = "132"
        '
        'UltraLabel63
        '
        Me.UltraLabel63.Location = New System.Drawing.Point(8, 199)
        Me.UltraLabel63.Name = "UltraLabel63"
        Me.UltraLabel63.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel63.TabIndex = 29
        Me.UltraLabel63.Text = "III. ПОБАРУВАЊА (136 до 139)"
        '
        'pbs130
        '
        Me.pbs130.Location = New System.Drawing.Point(714, 49)
        Me.pbs130.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs130.Name = "pbs130"
        Me.pbs130.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs130.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs130.Size = New System.Drawing.Size(136, 24)
        Me.pbs130.TabIndex = 39
        '
        'UltraLabel64
        '
        Me.UltraLabel64.Location = New System.Drawing.Point(8, 169)
        Me.UltraLabel64.Name = "UltraLabel64"
        Me.UltraLabel64.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel64.TabIndex = 28
        Me.UltraLabel64.Text = "II. ХАРТИИ ОД ВРЕДНОСТ"
        '
        'UltraLabel65
        '
        Appearance115.TextHAlignAsString = "Center"
        Me.UltraLabel65.Appearance = Appearance115
        Me.UltraLabel65.Location = New System.Drawing.Point(644, 79)
        Me.UltraLabel65.Name = "UltraLabel65"
        Me.UltraLabel65.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel65.TabIndex = 19
        Me.UltraLabel65.Text = "131"
        '
        'UltraLabel66
        '
        Me.UltraLabel66.Location = New System.Drawing.Point(8, 139)
        Me.UltraLabel66.Name = "UltraLabel66"
        Me.UltraLabel66.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel66.TabIndex = 18
        Me.UltraLabel66.Text = "Други парични средства"
        '
        'bs129
        '
        Me.bs129.Location = New System.Drawing.Point(856, 19)
        Me.bs129.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs129.Name = "bs129"
        Me.bs129.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs129.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs129.Size = New System.Drawing.Size(136, 24)
        Me.bs129.TabIndex = 54
        '
        'UltraLabel67
        '
        Me.UltraLabel67.Location = New System.Drawing.Point(8, 109)
        Me.UltraLabel67.Name = "UltraLabel67"
        Me.UltraLabel67.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel67.TabIndex = 17
        Me.UltraLabel67.Text = "Девизна благајна"
        '
        'UltraLabel68
        '
        Appearance116.TextHAlignAsString = "Center"
        Me.UltraLabel68.Appearance = Appearance116
        Me.UltraLabel68.Location = New System.Drawing.Point(644, 49)
        Me.UltraLabel68.Name = "UltraLabel68"
        Me.UltraLabel68.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel68.TabIndex = 20
        Me.UltraLabel68.Text = "130"
        '
        'UltraLabel69
        '
        Me.UltraLabel69.Location = New System.Drawing.Point(8, 79)
        Me.UltraLabel69.Name = "UltraLabel69"
        Me.UltraLabel69.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel69.TabIndex = 23
        Me.UltraLabel69.Text = "Девизни акредитиви"
        '
        'pbs129
        '
        Me.pbs129.Location = New System.Drawing.Point(714, 19)
        Me.pbs129.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs129.Name = "pbs129"
        Me.pbs129.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs129.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs129.Size = New System.Drawing.Size(136, 24)
        Me.pbs129.TabIndex = 46
        '
        'UltraLabel70
        '
        Me.UltraLabel70.Location = New System.Drawing.Point(8, 49)
        Me.UltraLabel70.Name = "UltraLabel70"
        Me.UltraLabel70.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel70.TabIndex = 22
        Me.UltraLabel70.Text = "Девизна сметка"
        '
        'UltraLabel71
        '
        Appearance117.TextHAlignAsString = "Center"
        Me.UltraLabel71.Appearance = Appearance117
        Me.UltraLabel71.Location = New System.Drawing.Point(644, 19)
        Me.UltraLabel71.Name = "UltraLabel71"
        Me.UltraLabel71.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel71.TabIndex = 21
        Me.UltraLabel71.Text = "129"
        '
        'UltraLabel72
        '
        Me.UltraLabel72.Location = New System.Drawing.Point(8, 19)
        Me.UltraLabel72.Name = "UltraLabel72"
        Me.UltraLabel72.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel72.TabIndex = 9
        Me.UltraLabel72.Text = "Отворени акредитиви"
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.bs164)
        Me.UltraTabPageControl6.Controls.Add(Me.pbs164)
        Me.UltraTabPageControl6.Controls.Add(Me.bs163)
        Me.UltraTabPageControl6.Controls.Add(Me.pbs163)
        Me.UltraTabPageControl6.Controls.Add(Me.bs162)
        Me.UltraTabPageControl6.Controls.Add(Me.pbs162)
        Me.UltraTabPageControl6.Controls.Add(Me.bs161)
        Me.UltraTabPageControl6.Controls.Add(Me.pbs161)
        Me.UltraTabPageControl6.Controls.Add(Me.bs160)
        Me.UltraTabPageControl6.Controls.Add(Me.pbs160)
        Me.UltraTabPageControl6.Controls.Add(Me.bs159)
        Me.UltraTabPageControl6.Controls.Add(Me.pbs159)
        Me.UltraTabPageControl6.Controls.Add(Me.bs158)
        Me.UltraTabPageControl6.Controls.Add(Me.pbs158)
        Me.UltraTabPageControl6.Controls.Add(Me.bs157)
        Me.UltraTabPageControl6.Controls.Add(Me.pbs157)
        Me.UltraTabPageControl6.Controls.Add(Me.bs156)
        Me.UltraTabPageControl6.Controls.Add(Me.pbs156)
        Me.UltraTabPageControl6.Controls.Add(Me.bs155)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel73)
        Me.UltraTabPageControl6.Controls.Add(Me.pbs155)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel74)
        Me.UltraTabPageControl6.Controls.Add(Me.bs154)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel75)
        Me.UltraTabPageControl6.Controls.Add(Me.pbs154)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel76)
        Me.UltraTabPageControl6.Controls.Add(Me.bs153)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel77)
        Me.UltraTabPageControl6.Controls.Add(Me.pbs153)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel78)
        Me.UltraTabPageControl6.Controls.Add(Me.bs152)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel79)
        Me.UltraTabPageControl6.Controls.Add(Me.pbs152)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel80)
        Me.UltraTabPageControl6.Controls.Add(Me.bs151)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel81)
        Me.UltraTabPageControl6.Controls.Add(Me.pbs151)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel82)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel83)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel84)
        Me.UltraTabPageControl6.Controls.Add(Me.bs150)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel85)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel86)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel87)
        Me.UltraTabPageControl6.Controls.Add(Me.pbs150)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel88)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel89)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel90)
        Me.UltraTabPageControl6.Controls.Add(Me.bs149)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel91)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel92)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel93)
        Me.UltraTabPageControl6.Controls.Add(Me.pbs149)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel94)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel95)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel96)
        Me.UltraTabPageControl6.Controls.Add(Me.bs148)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel97)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel98)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel99)
        Me.UltraTabPageControl6.Controls.Add(Me.pbs148)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel100)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel101)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel102)
        Me.UltraTabPageControl6.Controls.Add(Me.bs147)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel103)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel104)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel105)
        Me.UltraTabPageControl6.Controls.Add(Me.pbs147)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel106)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel107)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel108)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(1000, 573)
        '
        'bs164
        '
        Me.bs164.Location = New System.Drawing.Point(856, 529)
        Me.bs164.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs164.Name = "bs164"
        Me.bs164.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs164.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs164.Size = New System.Drawing.Size(136, 24)
        Me.bs164.TabIndex = 48
        '
        'pbs164
        '
        Me.pbs164.Location = New System.Drawing.Point(714, 529)
        Me.pbs164.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs164.Name = "pbs164"
        Me.pbs164.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs164.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs164.Size = New System.Drawing.Size(136, 24)
        Me.pbs164.TabIndex = 49
        '
        'bs163
        '
        Me.bs163.Location = New System.Drawing.Point(856, 499)
        Me.bs163.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs163.Name = "bs163"
        Me.bs163.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs163.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs163.Size = New System.Drawing.Size(136, 24)
        Me.bs163.TabIndex = 47
        '
        'pbs163
        '
        Me.pbs163.Location = New System.Drawing.Point(714, 499)
        Me.pbs163.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs163.Name = "pbs163"
        Me.pbs163.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs163.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs163.Size = New System.Drawing.Size(136, 24)
        Me.pbs163.TabIndex = 50
        '
        'bs162
        '
        Me.bs162.Location = New System.Drawing.Point(856, 469)
        Me.bs162.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs162.Name = "bs162"
        Me.bs162.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs162.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs162.Size = New System.Drawing.Size(136, 24)
        Me.bs162.TabIndex = 53
        '
        'pbs162
        '
        Me.pbs162.Location = New System.Drawing.Point(714, 469)
        Me.pbs162.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs162.Name = "pbs162"
        Me.pbs162.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs162.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs162.Size = New System.Drawing.Size(136, 24)
        Me.pbs162.TabIndex = 51
        '
        'bs161
        '
        Me.bs161.Location = New System.Drawing.Point(856, 439)
        Me.bs161.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs161.Name = "bs161"
        Me.bs161.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs161.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs161.Size = New System.Drawing.Size(136, 24)
        Me.bs161.TabIndex = 52
        '
        'pbs161
        '
        Me.pbs161.Location = New System.Drawing.Point(714, 439)
        Me.pbs161.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs161.Name = "pbs161"
        Me.pbs161.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs161.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs161.Size = New System.Drawing.Size(136, 24)
        Me.pbs161.TabIndex = 38
        '
        'bs160
        '
        Me.bs160.Location = New System.Drawing.Point(856, 409)
        Me.bs160.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs160.Name = "bs160"
        Me.bs160.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs160.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs160.Size = New System.Drawing.Size(136, 24)
        Me.bs160.TabIndex = 40
        '
        'pbs160
        '
        Me.pbs160.Location = New System.Drawing.Point(714, 409)
        Me.pbs160.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs160.Name = "pbs160"
        Me.pbs160.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs160.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs160.Size = New System.Drawing.Size(136, 24)
        Me.pbs160.TabIndex = 44
        '
        'bs159
        '
        Me.bs159.Location = New System.Drawing.Point(856, 379)
        Me.bs159.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs159.Name = "bs159"
        Me.bs159.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs159.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs159.Size = New System.Drawing.Size(136, 24)
        Me.bs159.TabIndex = 45
        '
        'pbs159
        '
        Me.pbs159.Location = New System.Drawing.Point(714, 379)
        Me.pbs159.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs159.Name = "pbs159"
        Me.pbs159.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs159.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs159.Size = New System.Drawing.Size(136, 24)
        Me.pbs159.TabIndex = 41
        '
        'bs158
        '
        Me.bs158.Location = New System.Drawing.Point(856, 349)
        Me.bs158.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs158.Name = "bs158"
        Me.bs158.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs158.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs158.Size = New System.Drawing.Size(136, 24)
        Me.bs158.TabIndex = 42
        '
        'pbs158
        '
        Me.pbs158.Location = New System.Drawing.Point(714, 349)
        Me.pbs158.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs158.Name = "pbs158"
        Me.pbs158.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs158.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs158.Size = New System.Drawing.Size(136, 24)
        Me.pbs158.TabIndex = 55
        '
        'bs157
        '
        Me.bs157.Location = New System.Drawing.Point(856, 319)
        Me.bs157.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs157.Name = "bs157"
        Me.bs157.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs157.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs157.Size = New System.Drawing.Size(136, 24)
        Me.bs157.TabIndex = 68
        '
        'pbs157
        '
        Me.pbs157.Location = New System.Drawing.Point(714, 319)
        Me.pbs157.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs157.Name = "pbs157"
        Me.pbs157.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs157.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs157.Size = New System.Drawing.Size(136, 24)
        Me.pbs157.TabIndex = 65
        '
        'bs156
        '
        Me.bs156.Location = New System.Drawing.Point(856, 289)
        Me.bs156.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs156.Name = "bs156"
        Me.bs156.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs156.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs156.Size = New System.Drawing.Size(136, 24)
        Me.bs156.TabIndex = 66
        '
        'pbs156
        '
        Me.pbs156.Location = New System.Drawing.Point(714, 289)
        Me.pbs156.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs156.Name = "pbs156"
        Me.pbs156.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs156.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs156.Size = New System.Drawing.Size(136, 24)
        Me.pbs156.TabIndex = 72
        '
        'bs155
        '
        Me.bs155.Location = New System.Drawing.Point(856, 259)
        Me.bs155.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs155.Name = "bs155"
        Me.bs155.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs155.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs155.Size = New System.Drawing.Size(136, 24)
        Me.bs155.TabIndex = 73
        '
        'UltraLabel73
        '
        Appearance106.TextHAlignAsString = "Center"
        Me.UltraLabel73.Appearance = Appearance106
        Me.UltraLabel73.Location = New System.Drawing.Point(644, 529)
        Me.UltraLabel73.Name = "UltraLabel73"
        Me.UltraLabel73.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel73.TabIndex = 33
        Me.UltraLabel73.Text = "164"
        '
        'pbs155
        '
        Me.pbs155.Location = New System.Drawing.Point(714, 259)
        Me.pbs155.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs155.Name = "pbs155"
        Me.pbs155.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs155.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs155.Size = New System.Drawing.Size(136, 24)
        Me.pbs155.TabIndex = 71
        '
        'UltraLabel74
        '
        Appearance107.TextHAlignAsString = "Center"
        Me.UltraLabel74.Appearance = Appearance107
        Me.UltraLabel74.Location = New System.Drawing.Point(644, 499)
        Me.UltraLabel74.Name = "UltraLabel74"
        Me.UltraLabel74.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel74.TabIndex = 37
        Me.UltraLabel74.Text = "163"
        '
        'bs154
        '
        Me.bs154.Location = New System.Drawing.Point(856, 229)
        Me.bs154.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs154.Name = "bs154"
        Me.bs154.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs154.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs154.Size = New System.Drawing.Size(136, 24)
        Me.bs154.TabIndex = 58
        '
        'UltraLabel75
        '
        Appearance108.TextHAlignAsString = "Center"
        Me.UltraLabel75.Appearance = Appearance108
        Me.UltraLabel75.Location = New System.Drawing.Point(644, 469)
        Me.UltraLabel75.Name = "UltraLabel75"
        Me.UltraLabel75.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel75.TabIndex = 34
        Me.UltraLabel75.Text = "162"
        '
        'pbs154
        '
        Me.pbs154.Location = New System.Drawing.Point(714, 229)
        Me.pbs154.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs154.Name = "pbs154"
        Me.pbs154.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs154.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs154.Size = New System.Drawing.Size(136, 24)
        Me.pbs154.TabIndex = 56
        '
        'UltraLabel76
        '
        Appearance109.TextHAlignAsString = "Center"
        Me.UltraLabel76.Appearance = Appearance109
        Me.UltraLabel76.Location = New System.Drawing.Point(644, 439)
        Me.UltraLabel76.Name = "UltraLabel76"
        Me.UltraLabel76.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel76.TabIndex = 32
        Me.UltraLabel76.Text = "161"
        '
        'bs153
        '
        Me.bs153.Location = New System.Drawing.Point(856, 199)
        Me.bs153.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs153.Name = "bs153"
        Me.bs153.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs153.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs153.Size = New System.Drawing.Size(136, 24)
        Me.bs153.TabIndex = 60
        '
        'UltraLabel77
        '
        Appearance110.TextHAlignAsString = "Center"
        Me.UltraLabel77.Appearance = Appearance110
        Me.UltraLabel77.Location = New System.Drawing.Point(644, 409)
        Me.UltraLabel77.Name = "UltraLabel77"
        Me.UltraLabel77.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel77.TabIndex = 35
        Me.UltraLabel77.Text = "160"
        '
        'pbs153
        '
        Me.pbs153.Location = New System.Drawing.Point(714, 199)
        Me.pbs153.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs153.Name = "pbs153"
        Me.pbs153.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs153.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs153.Size = New System.Drawing.Size(136, 24)
        Me.pbs153.TabIndex = 61
        '
        'UltraLabel78
        '
        Appearance111.TextHAlignAsString = "Center"
        Me.UltraLabel78.Appearance = Appearance111
        Me.UltraLabel78.Location = New System.Drawing.Point(644, 379)
        Me.UltraLabel78.Name = "UltraLabel78"
        Me.UltraLabel78.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel78.TabIndex = 31
        Me.UltraLabel78.Text = "159"
        '
        'bs152
        '
        Me.bs152.Location = New System.Drawing.Point(856, 169)
        Me.bs152.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs152.Name = "bs152"
        Me.bs152.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs152.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs152.Size = New System.Drawing.Size(136, 24)
        Me.bs152.TabIndex = 62
        '
        'UltraLabel79
        '
        Appearance112.TextHAlignAsString = "Center"
        Me.UltraLabel79.Appearance = Appearance112
        Me.UltraLabel79.Location = New System.Drawing.Point(644, 349)
        Me.UltraLabel79.Name = "UltraLabel79"
        Me.UltraLabel79.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel79.TabIndex = 11
        Me.UltraLabel79.Text = "158"
        '
        'pbs152
        '
        Me.pbs152.Location = New System.Drawing.Point(714, 169)
        Me.pbs152.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs152.Name = "pbs152"
        Me.pbs152.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs152.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs152.Size = New System.Drawing.Size(136, 24)
        Me.pbs152.TabIndex = 64
        '
        'UltraLabel80
        '
        Appearance118.TextHAlignAsString = "Center"
        Me.UltraLabel80.Appearance = Appearance118
        Me.UltraLabel80.Location = New System.Drawing.Point(644, 319)
        Me.UltraLabel80.Name = "UltraLabel80"
        Me.UltraLabel80.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel80.TabIndex = 10
        Me.UltraLabel80.Text = "157"
        '
        'bs151
        '
        Me.bs151.Location = New System.Drawing.Point(856, 139)
        Me.bs151.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs151.Name = "bs151"
        Me.bs151.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs151.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs151.Size = New System.Drawing.Size(136, 24)
        Me.bs151.TabIndex = 63
        '
        'UltraLabel81
        '
        Appearance119.TextHAlignAsString = "Center"
        Me.UltraLabel81.Appearance = Appearance119
        Me.UltraLabel81.Location = New System.Drawing.Point(644, 289)
        Me.UltraLabel81.Name = "UltraLabel81"
        Me.UltraLabel81.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel81.TabIndex = 36
        Me.UltraLabel81.Text = "156"
        '
        'pbs151
        '
        Me.pbs151.Location = New System.Drawing.Point(714, 139)
        Me.pbs151.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs151.Name = "pbs151"
        Me.pbs151.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs151.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs151.Size = New System.Drawing.Size(136, 24)
        Me.pbs151.TabIndex = 57
        '
        'UltraLabel82
        '
        Me.UltraLabel82.Location = New System.Drawing.Point(8, 529)
        Me.UltraLabel82.Name = "UltraLabel82"
        Me.UltraLabel82.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel82.TabIndex = 12
        Me.UltraLabel82.Text = "II Ревалоризациона резерва"
        '
        'UltraLabel83
        '
        Appearance120.TextHAlignAsString = "Center"
        Me.UltraLabel83.Appearance = Appearance120
        Me.UltraLabel83.Location = New System.Drawing.Point(644, 259)
        Me.UltraLabel83.Name = "UltraLabel83"
        Me.UltraLabel83.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel83.TabIndex = 15
        Me.UltraLabel83.Text = "155"
        '
        'UltraLabel84
        '
        Me.UltraLabel84.Location = New System.Drawing.Point(8, 499)
        Me.UltraLabel84.Name = "UltraLabel84"
        Me.UltraLabel84.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel84.TabIndex = 14
        Me.UltraLabel84.Text = "Останат капитал(залихи на материјали, резервни делови, ситен инвентар и хартии од " &
    "вредност"
        '
        'bs150
        '
        Me.bs150.Location = New System.Drawing.Point(856, 109)
        Me.bs150.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs150.Name = "bs150"
        Me.bs150.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs150.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs150.Size = New System.Drawing.Size(136, 24)
        Me.bs150.TabIndex = 59
        '
        'UltraLabel85
        '
        Me.UltraLabel85.Location = New System.Drawing.Point(8, 469)
        Me.UltraLabel85.Name = "UltraLabel85"
        Me.UltraLabel85.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel85.TabIndex = 13
        Me.UltraLabel85.Text = "Државен -јавен капитал"
        '
        'UltraLabel86
        '
        Appearance121.TextHAlignAsString = "Center"
        Me.UltraLabel86.Appearance = Appearance121
        Me.UltraLabel86.Location = New System.Drawing.Point(644, 229)
        Me.UltraLabel86.Name = "UltraLabel86"
        Me.UltraLabel86.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel86.TabIndex = 4
        Me.UltraLabel86.Text = "154"
        '
        'UltraLabel87
        '
        Me.UltraLabel87.Location = New System.Drawing.Point(8, 439)
        Me.UltraLabel87.Name = "UltraLabel87"
        Me.UltraLabel87.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel87.TabIndex = 3
        Me.UltraLabel87.Text = "I. ПАСИВА:  ИЗВОРИ НА КАПИТАЛНИ СРЕДСТВА (162+163)"
        '
        'pbs150
        '
        Me.pbs150.Location = New System.Drawing.Point(714, 109)
        Me.pbs150.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs150.Name = "pbs150"
        Me.pbs150.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pbs150.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs150.Size = New System.Drawing.Size(136, 24)
        Me.pbs150.TabIndex = 70
        '
        'UltraLabel88
        '
        Me.UltraLabel88.Location = New System.Drawing.Point(8, 409)
        Me.UltraLabel88.Name = "UltraLabel88"
        Me.UltraLabel88.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel88.TabIndex = 2
        Me.UltraLabel88.Text = "ВОНБИЛАНСНА ЕВИДЕНЦИЈА-АКТИВА"
        '
        'UltraLabel89
        '
        Appearance122.TextHAlignAsString = "Center"
        Me.UltraLabel89.Appearance = Appearance122
        Me.UltraLabel89.Location = New System.Drawing.Point(644, 199)
        Me.UltraLabel89.Name = "UltraLabel89"
        Me.UltraLabel89.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel89.TabIndex = 5
        Me.UltraLabel89.Text = "153"
        '
        'UltraLabel90
        '
        Me.UltraLabel90.Location = New System.Drawing.Point(8, 379)
        Me.UltraLabel90.Name = "UltraLabel90"
        Me.UltraLabel90.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel90.TabIndex = 8
        Me.UltraLabel90.Text = "ВКУПНА АКТИВА (111+124+147+154+158)"
        '
        'bs149
        '
        Me.bs149.Location = New System.Drawing.Point(856, 79)
        Me.bs149.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs149.Name = "bs149"
        Me.bs149.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.bs149.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs149.Size = New System.Drawing.Size(136, 24)
        Me.bs149.TabIndex = 69
    End Sub
End Class
