Partial Class Fin_Bilans_Org_Formulari
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'bu245
        '
        bu245.Size = New System.Drawing.Size(148, 24)
        bu245.TabIndex = 154
        '
        'bu244
        '
        bu244.Location = New System.Drawing.Point(748, 224)
        bu244.MaskInput = "{LOC}nnn,nnn,nnn"
        bu244.Name = "bu244"
        bu244.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bu244.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bu244.Size = New System.Drawing.Size(148, 24)
        bu244.TabIndex = 161
        '
        'bu243
        '
        bu243.Location = New System.Drawing.Point(748, 198)
        bu243.MaskInput = "{LOC}nnn,nnn,nnn"
        bu243.Name = "bu243"
        bu243.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bu243.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bu243.Size = New System.Drawing.Size(148, 24)
        bu243.TabIndex = 160
        '
        'bu242
        '
        bu242.Location = New System.Drawing.Point(748, 172)
        bu242.MaskInput = "{LOC}nnn,nnn,nnn"
        bu242.Name = "bu242"
        bu242.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bu242.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bu242.Size = New System.Drawing.Size(148, 24)
        bu242.TabIndex = 163
        '
        'bu241
        '
        bu241.Location = New System.Drawing.Point(748, 146)
        bu241.MaskInput = "{LOC}nnn,nnn,nnn"
        bu241.Name = "bu241"
        bu241.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bu241.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bu241.Size = New System.Drawing.Size(148, 24)
        bu241.TabIndex = 162
        '
        'bu240
        '
        bu240.Location = New System.Drawing.Point(748, 120)
        bu240.MaskInput = "{LOC}nnn,nnn,nnn"
        bu240.Name = "bu240"
        bu240.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bu240.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bu240.Size = New System.Drawing.Size(148, 24)
        bu240.TabIndex = 159
        '
        'bu239
        '
        bu239.Location = New System.Drawing.Point(748, 94)
        bu239.MaskInput = "{LOC}nnn,nnn,nnn"
        bu239.Name = "bu239"
        bu239.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bu239.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bu239.Size = New System.Drawing.Size(148, 24)
        bu239.TabIndex = 156
        '
        'bu238
        '
        bu238.Location = New System.Drawing.Point(748, 68)
        bu238.MaskInput = "{LOC}nnn,nnn,nnn"
        bu238.Name = "bu238"
        bu238.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bu238.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bu238.Size = New System.Drawing.Size(148, 24)
        bu238.TabIndex = 155
        '
        'bu237
        '
        bu237.Location = New System.Drawing.Point(748, 42)
        bu237.MaskInput = "{LOC}nnn,nnn,nnn"
        bu237.Name = "bu237"
        bu237.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bu237.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bu237.Size = New System.Drawing.Size(148, 24)
        bu237.TabIndex = 158
        '
        'bu236
        '
        bu236.Location = New System.Drawing.Point(748, 17)
        bu236.MaskInput = "{LOC}nnn,nnn,nnn"
        bu236.Name = "bu236"
        bu236.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bu236.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bu236.Size = New System.Drawing.Size(148, 24)
        bu236.TabIndex = 157
        '
        'UltraLabel74
        '
        Appearance89.TextHAlignAsString = "Left"
        Appearance89.TextVAlignAsString = "Middle"
        UltraLabel74.Appearance = Appearance89
        UltraLabel74.Location = New System.Drawing.Point(6, 432)
        UltraLabel74.Name = "UltraLabel74"
        UltraLabel74.Size = New System.Drawing.Size(695, 20)
        UltraLabel74.TabIndex = 139
        UltraLabel74.Text = " ВКУПНО     (250 + 251) = 239"
        '
        'UltraLabel75
        '
        Appearance90.TextHAlignAsString = "Left"
        Appearance90.TextVAlignAsString = "Middle"
        UltraLabel75.Appearance = Appearance90
        UltraLabel75.Location = New System.Drawing.Point(707, 355)
        UltraLabel75.Name = "UltraLabel75"
        UltraLabel75.Size = New System.Drawing.Size(35, 20)
        UltraLabel75.TabIndex = 135
        UltraLabel75.Text = "249"
        '
        'UltraLabel76
        '
        Appearance91.TextHAlignAsString = "Left"
        Appearance91.TextVAlignAsString = "Middle"
        UltraLabel76.Appearance = Appearance91
        UltraLabel76.Location = New System.Drawing.Point(6, 328)
        UltraLabel76.Name = "UltraLabel76"
        UltraLabel76.Size = New System.Drawing.Size(695, 20)
        UltraLabel76.TabIndex = 136
        UltraLabel76.Text = " Пренесен дел од вишокот на приходите од предходна година"
        '
        'UltraLabel77
        '
        Appearance92.TextHAlignAsString = "Left"
        Appearance92.TextVAlignAsString = "Middle"
        UltraLabel77.Appearance = Appearance92
        UltraLabel77.Location = New System.Drawing.Point(705, 173)
        UltraLabel77.Name = "UltraLabel77"
        UltraLabel77.Size = New System.Drawing.Size(35, 20)
        UltraLabel77.TabIndex = 140
        UltraLabel77.Text = "242"
        '
        'UltraLabel78
        '
        Appearance93.TextHAlignAsString = "Left"
        Appearance93.TextVAlignAsString = "Middle"
        UltraLabel78.Appearance = Appearance93
        UltraLabel78.Location = New System.Drawing.Point(4, 173)
        UltraLabel78.Name = "UltraLabel78"
        UltraLabel78.Size = New System.Drawing.Size(695, 20)
        UltraLabel78.TabIndex = 143
        UltraLabel78.Text = " Приходи од услуги "
        '
        'UltraLabel80
        '
        Appearance94.TextHAlignAsString = "Left"
        Appearance94.TextVAlignAsString = "Middle"
        UltraLabel80.Appearance = Appearance94
        UltraLabel80.Location = New System.Drawing.Point(705, 432)
        UltraLabel80.Name = "UltraLabel80"
        UltraLabel80.Size = New System.Drawing.Size(35, 20)
        UltraLabel80.TabIndex = 144
        UltraLabel80.Text = "252"
        '
        'UltraLabel81
        '
        Appearance95.TextHAlignAsString = "Left"
        Appearance95.TextVAlignAsString = "Middle"
        UltraLabel81.Appearance = Appearance95
        UltraLabel81.Location = New System.Drawing.Point(6, 406)
        UltraLabel81.Name = "UltraLabel81"
        UltraLabel81.Size = New System.Drawing.Size(695, 20)
        UltraLabel81.TabIndex = 141
        UltraLabel81.Text = " Непокриени расходи   (235  минус  250)"
        '
        'UltraLabel82
        '
        Appearance96.TextHAlignAsString = "Left"
        Appearance96.TextVAlignAsString = "Middle"
        UltraLabel82.Appearance = Appearance96
        UltraLabel82.Location = New System.Drawing.Point(707, 329)
        UltraLabel82.Name = "UltraLabel82"
        UltraLabel82.Size = New System.Drawing.Size(35, 20)
        UltraLabel82.TabIndex = 142
        UltraLabel82.Text = "248"
        '
        'UltraLabel83
        '
        Appearance97.TextHAlignAsString = "Left"
        Appearance97.TextVAlignAsString = "Middle"
        UltraLabel83.Appearance = Appearance97
        UltraLabel83.Location = New System.Drawing.Point(6, 302)
        UltraLabel83.Name = "UltraLabel83"
        UltraLabel83.Size = New System.Drawing.Size(695, 20)
        UltraLabel83.TabIndex = 137
        UltraLabel83.Text = " Други приходи"
        '
        'UltraLabel84
        '
        Appearance98.TextHAlignAsString = "Left"
        Appearance98.TextVAlignAsString = "Middle"
        UltraLabel84.Appearance = Appearance98
        UltraLabel84.Location = New System.Drawing.Point(705, 147)
        UltraLabel84.Name = "UltraLabel84"
        UltraLabel84.Size = New System.Drawing.Size(35, 20)
        UltraLabel84.TabIndex = 118
        UltraLabel84.Text = "241"
        '
        'UltraLabel85
        '
        Appearance99.TextHAlignAsString = "Left"
        Appearance99.TextVAlignAsString = "Middle"
        UltraLabel85.Appearance = Appearance99
        UltraLabel85.Location = New System.Drawing.Point(4, 147)
        UltraLabel85.Name = "UltraLabel85"
        UltraLabel85.Size = New System.Drawing.Size(695, 20)
        UltraLabel85.TabIndex = 117
        UltraLabel85.Text = " Приходи од продажбата на производи и стоки "
        '
        'UltraLabel86
        '
        Appearance100.TextHAlignAsString = "Left"
        Appearance100.TextVAlignAsString = "Middle"
        UltraLabel86.Appearance = Appearance100
        UltraLabel86.Location = New System.Drawing.Point(705, 406)
        UltraLabel86.Name = "UltraLabel86"
        UltraLabel86.Size = New System.Drawing.Size(35, 20)
        UltraLabel86.TabIndex = 116
        UltraLabel86.Text = "251"
        '
        'UltraLabel87
        '
        Appearance101.TextHAlignAsString = "Left"
        Appearance101.TextVAlignAsString = "Middle"
        UltraLabel87.Appearance = Appearance101
        UltraLabel87.Location = New System.Drawing.Point(6, 380)
        UltraLabel87.Name = "UltraLabel87"
        UltraLabel87.Size = New System.Drawing.Size(695, 20)
        UltraLabel87.TabIndex = 121
        UltraLabel87.Text = " ВКУПНО ПРИХОДИ ( 240+ 243+ 244+ 245+246 +247+248 +249)"
        '
        'UltraLabel88
        '
        Appearance102.TextHAlignAsString = "Left"
        Appearance102.TextVAlignAsString = "Middle"
        UltraLabel88.Appearance = Appearance102
        UltraLabel88.Location = New System.Drawing.Point(707, 303)
        UltraLabel88.Name = "UltraLabel88"
        UltraLabel88.Size = New System.Drawing.Size(35, 20)
        UltraLabel88.TabIndex = 120
        UltraLabel88.Text = "247"
        '
        'UltraLabel89
        '
        Appearance103.TextHAlignAsString = "Left"
        Appearance103.TextVAlignAsString = "Middle"
        UltraLabel89.Appearance = Appearance103
        UltraLabel89.Location = New System.Drawing.Point(6, 276)
        UltraLabel89.Name = "UltraLabel89"
        UltraLabel89.Size = New System.Drawing.Size(695, 20)
        UltraLabel89.TabIndex = 119
        UltraLabel89.Text = " Сопствени приходи"
        '
        'UltraLabel90
        '
        Appearance104.TextHAlignAsString = "Left"
        Appearance104.TextVAlignAsString = "Middle"
        UltraLabel90.Appearance = Appearance104
        UltraLabel90.Location = New System.Drawing.Point(705, 121)
        UltraLabel90.Name = "UltraLabel90"
        UltraLabel90.Size = New System.Drawing.Size(35, 20)
        UltraLabel90.TabIndex = 115
        UltraLabel90.Text = "240"
        '
        'UltraLabel91
        '
        Appearance105.TextHAlignAsString = "Left"
        Appearance105.TextVAlignAsString = "Middle"
        UltraLabel91.Appearance = Appearance105
        UltraLabel91.Location = New System.Drawing.Point(4, 121)
        UltraLabel91.Name = "UltraLabel91"
        UltraLabel91.Size = New System.Drawing.Size(695, 20)
        UltraLabel91.TabIndex = 112
        UltraLabel91.Text = " ПРИХОДИ ОД ПРОДАЖБА НА   ПРОИЗВОДИ, СТОКИ И УСЛУГИ  (241+242)"
        '
        'UltraLabel92
        '
        Appearance106.TextHAlignAsString = "Left"
        Appearance106.TextVAlignAsString = "Middle"
        UltraLabel92.Appearance = Appearance106
        UltraLabel92.Location = New System.Drawing.Point(705, 381)
        UltraLabel92.Name = "UltraLabel92"
        UltraLabel92.Size = New System.Drawing.Size(35, 20)
        UltraLabel92.TabIndex = 111
        UltraLabel92.Text = "250"
        '
        'UltraLabel93
        '
        Appearance107.TextHAlignAsString = "Left"
        Appearance107.TextVAlignAsString = "Middle"
        UltraLabel93.Appearance = Appearance107
        UltraLabel93.Location = New System.Drawing.Point(6, 354)
        UltraLabel93.Name = "UltraLabel93"
        UltraLabel93.Size = New System.Drawing.Size(695, 20)
        UltraLabel93.TabIndex = 110
        UltraLabel93.Text = " Вонредни приходи"
        '
        'UltraLabel94
        '
        Appearance108.TextHAlignAsString = "Left"
        Appearance108.TextVAlignAsString = "Middle"
        UltraLabel94.Appearance = Appearance108
        UltraLabel94.Location = New System.Drawing.Point(707, 277)
        UltraLabel94.Name = "UltraLabel94"
        UltraLabel94.Size = New System.Drawing.Size(35, 20)
        UltraLabel94.TabIndex = 114
        UltraLabel94.Text = "246"
        '
        'UltraLabel95
        '
        Appearance109.TextHAlignAsString = "Left"
        Appearance109.TextVAlignAsString = "Middle"
        UltraLabel95.Appearance = Appearance109
        UltraLabel95.Location = New System.Drawing.Point(705, 94)
        UltraLabel95.Name = "UltraLabel95"
        UltraLabel95.Size = New System.Drawing.Size(35, 20)
        UltraLabel95.TabIndex = 113
        UltraLabel95.Text = "239"
        '
        'UltraLabel96
        '
        Appearance110.TextHAlignAsString = "Left"
        Appearance110.TextVAlignAsString = "Middle"
        UltraLabel96.Appearance = Appearance110
        UltraLabel96.Location = New System.Drawing.Point(4, 95)
        UltraLabel96.Name = "UltraLabel96"
        UltraLabel96.Size = New System.Drawing.Size(695, 20)
        UltraLabel96.TabIndex = 130
        UltraLabel96.Text = " Вкупно ( 235 + 236) или ( 235 + 237) ако 237 е поголемо од 236 = 252  "
        '
        'UltraLabel97
        '
        Appearance111.TextHAlignAsString = "Left"
        Appearance111.TextVAlignAsString = "Middle"
        UltraLabel97.Appearance = Appearance111
        UltraLabel97.Location = New System.Drawing.Point(707, 251)
        UltraLabel97.Name = "UltraLabel97"
        UltraLabel97.Size = New System.Drawing.Size(35, 20)
        UltraLabel97.TabIndex = 129
        UltraLabel97.Text = "245"
        '
        'UltraLabel98
        '
        Appearance112.TextHAlignAsString = "Left"
        Appearance112.TextVAlignAsString = "Middle"
        UltraLabel98.Appearance = Appearance112
        UltraLabel98.Location = New System.Drawing.Point(6, 251)
        UltraLabel98.Name = "UltraLabel98"
        UltraLabel98.Size = New System.Drawing.Size(695, 20)
        UltraLabel98.TabIndex = 133
        UltraLabel98.Text = " Приходи од кирии и закупнини"
        '
        'UltraLabel99
        '
        Appearance113.TextHAlignAsString = "Left"
        Appearance113.TextVAlignAsString = "Middle"
        UltraLabel99.Appearance = Appearance113
        UltraLabel99.Location = New System.Drawing.Point(705, 69)
        UltraLabel99.Name = "UltraLabel99"
        UltraLabel99.Size = New System.Drawing.Size(35, 20)
        UltraLabel99.TabIndex = 132
        UltraLabel99.Text = "238"
        '
        'UltraLabel100
        '
        Appearance114.TextHAlignAsString = "Left"
        Appearance114.TextVAlignAsString = "Middle"
        UltraLabel100.Appearance = Appearance114
        UltraLabel100.Location = New System.Drawing.Point(4, 69)
        UltraLabel100.Name = "UltraLabel100"
        UltraLabel100.Size = New System.Drawing.Size(695, 20)
        UltraLabel100.TabIndex = 131
        UltraLabel100.Text = " Остварен нето вишок – добивка по оданочувањето ( 236 минус  237) "
        '
        'UltraLabel101
        '
        Appearance115.TextHAlignAsString = "Left"
        Appearance115.TextVAlignAsString = "Middle"
        UltraLabel101.Appearance = Appearance115
        UltraLabel101.Location = New System.Drawing.Point(707, 225)
        UltraLabel101.Name = "UltraLabel101"
        UltraLabel101.Size = New System.Drawing.Size(35, 20)
        UltraLabel101.TabIndex = 128
        UltraLabel101.Text = "244"
        '
        'UltraLabel102
        '
        Appearance116.TextHAlignAsString = "Left"
        Appearance116.TextVAlignAsString = "Middle"
        UltraLabel102.Appearance = Appearance116
        UltraLabel102.Location = New System.Drawing.Point(705, 43)
        UltraLabel102.Name = "UltraLabel102"
        UltraLabel102.Size = New System.Drawing.Size(35, 20)
        UltraLabel102.TabIndex = 124
        UltraLabel102.Text = "237"
        '
        'UltraLabel103
        '
        Appearance117.TextHAlignAsString = "Left"
        Appearance117.TextVAlignAsString = "Middle"
        UltraLabel103.Appearance = Appearance117
        UltraLabel103.Location = New System.Drawing.Point(6, 225)
        UltraLabel103.Name = "UltraLabel103"
        UltraLabel103.Size = New System.Drawing.Size(695, 20)
        UltraLabel103.TabIndex = 123
        UltraLabel103.Text = " Приходи од чланарини, подароци,"
        '
        'UltraLabel104
        '
        Appearance118.TextHAlignAsString = "Left"
        Appearance118.TextVAlignAsString = "Middle"
        UltraLabel104.Appearance = Appearance118
        UltraLabel104.Location = New System.Drawing.Point(707, 199)
        UltraLabel104.Name = "UltraLabel104"
        UltraLabel104.Size = New System.Drawing.Size(35, 20)
        UltraLabel104.TabIndex = 122
        UltraLabel104.Text = "243"
        '
        'UltraLabel105
        '
        Appearance119.TextHAlignAsString = "Left"
        Appearance119.TextVAlignAsString = "Middle"
        UltraLabel105.Appearance = Appearance119
        UltraLabel105.Location = New System.Drawing.Point(4, 43)
        UltraLabel105.Name = "UltraLabel105"
        UltraLabel105.Size = New System.Drawing.Size(695, 20)
        UltraLabel105.TabIndex = 127
        UltraLabel105.Text = " Даноци, придонеси и други давачки од добивката "
        '
        'UltraLabel106
        '
        Appearance120.TextHAlignAsString = "Left"
        Appearance120.TextVAlignAsString = "Middle"
        UltraLabel106.Appearance = Appearance120
        UltraLabel106.Location = New System.Drawing.Point(705, 17)
        UltraLabel106.Name = "UltraLabel106"
        UltraLabel106.Size = New System.Drawing.Size(35, 20)
        UltraLabel106.TabIndex = 126
        UltraLabel106.Text = "236"
        '
        'UltraLabel107
        '
        Appearance121.TextHAlignAsString = "Left"
        Appearance121.TextVAlignAsString = "Middle"
        UltraLabel107.Appearance = Appearance121
        UltraLabel107.Location = New System.Drawing.Point(6, 199)
        UltraLabel107.Name = "UltraLabel107"
        UltraLabel107.Size = New System.Drawing.Size(695, 20)
        UltraLabel107.TabIndex = 125
        UltraLabel107.Text = " Приходи од камати и позитивни курсни разлики"
        '
        'UltraLabel108
        '
        Appearance122.TextHAlignAsString = "Left"
        Appearance122.TextVAlignAsString = "Middle"
        UltraLabel108.Appearance = Appearance122
        UltraLabel108.Location = New System.Drawing.Point(4, 17)
        UltraLabel108.Name = "UltraLabel108"
        UltraLabel108.Size = New System.Drawing.Size(695, 20)
        UltraLabel108.TabIndex = 134
        UltraLabel108.Text = " Остварен вишок на приходи- добивка пред оданочување (250 минус 235 )ако 250 >235"
        '
        'UltraTabPageControl8
        '
        UltraTabPageControl8.Controls.Add(Me.bs014)
        UltraTabPageControl8.Controls.Add(Me.bs018)
        UltraTabPageControl8.Controls.Add(Me.bs013)
        UltraTabPageControl8.Controls.Add(Me.bs017)
        UltraTabPageControl8.Controls.Add(Me.bs012)
        UltraTabPageControl8.Controls.Add(Me.bs016)
        UltraTabPageControl8.Controls.Add(Me.bs011)
        UltraTabPageControl8.Controls.Add(Me.bs015)
        UltraTabPageControl8.Controls.Add(Me.bs010)
        UltraTabPageControl8.Controls.Add(Me.bs009)
        UltraTabPageControl8.Controls.Add(Me.bs008)
        UltraTabPageControl8.Controls.Add(Me.bs007)
        UltraTabPageControl8.Controls.Add(Me.bs006)
        UltraTabPageControl8.Controls.Add(Me.bs005)
        UltraTabPageControl8.Controls.Add(Me.bs004)
        UltraTabPageControl8.Controls.Add(Me.bs003)
        UltraTabPageControl8.Controls.Add(Me.bs002)
        UltraTabPageControl8.Controls.Add(Me.bs001)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel79)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel113)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel114)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel115)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel143)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel144)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel145)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel146)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel147)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel148)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel149)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel150)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel151)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel152)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel153)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel154)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel155)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel156)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel157)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel158)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel159)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel160)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel161)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel162)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel163)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel164)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel165)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel166)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel167)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel168)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel169)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel170)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel171)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel172)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel173)
        UltraTabPageControl8.Controls.Add(Me.UltraLabel174)
        UltraTabPageControl8.Location = New System.Drawing.Point(1, 24)
        UltraTabPageControl8.Name = "UltraTabPageControl8"
        UltraTabPageControl8.Size = New System.Drawing.Size(958, 563)
        '
        'bs014
        '
        bs014.Location = New System.Drawing.Point(747, 343)
        bs014.MaskInput = "{LOC}nnn,nnn,nnn"
        bs014.Name = "bs014"
        bs014.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs014.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs014.Size = New System.Drawing.Size(148, 24)
        bs014.TabIndex = 43
        '
        'bs018
        '
        bs018.Location = New System.Drawing.Point(747, 446)
        bs018.MaskInput = "{LOC}nnn,nnn,nnn"
        bs018.Name = "bs018"
        bs018.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs018.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs018.Size = New System.Drawing.Size(148, 24)
        bs018.TabIndex = 42
        '
        'bs013
        '
        bs013.Location = New System.Drawing.Point(747, 316)
        bs013.MaskInput = "{LOC}nnn,nnn,nnn"
        bs013.Name = "bs013"
        bs013.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs013.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs013.Size = New System.Drawing.Size(148, 24)
        bs013.TabIndex = 45
        '
        'bs017
        '
        bs017.Location = New System.Drawing.Point(747, 421)
        bs017.MaskInput = "{LOC}nnn,nnn,nnn"
        bs017.Name = "bs017"
        bs017.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs017.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs017.Size = New System.Drawing.Size(148, 24)
        bs017.TabIndex = 44
        '
        'bs012
        '
        bs012.Location = New System.Drawing.Point(747, 291)
        bs012.MaskInput = "{LOC}nnn,nnn,nnn"
        bs012.Name = "bs012"
        bs012.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs012.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs012.Size = New System.Drawing.Size(148, 24)
        bs012.TabIndex = 39
        '
        'bs016
        '
        bs016.Location = New System.Drawing.Point(747, 395)
        bs016.MaskInput = "{LOC}nnn,nnn,nnn"
        bs016.Name = "bs016"
        bs016.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs016.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs016.Size = New System.Drawing.Size(148, 24)
        bs016.TabIndex = 38
        '
        'bs011
        '
        bs011.Location = New System.Drawing.Point(747, 265)
        bs011.MaskInput = "{LOC}nnn,nnn,nnn"
        bs011.Name = "bs011"
        bs011.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs011.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs011.Size = New System.Drawing.Size(148, 24)
        bs011.TabIndex = 41
        '
        'bs015
        '
        bs015.Location = New System.Drawing.Point(747, 369)
        bs015.MaskInput = "{LOC}nnn,nnn,nnn"
        bs015.Name = "bs015"
        bs015.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs015.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs015.Size = New System.Drawing.Size(148, 24)
        bs015.TabIndex = 40
        '
        'bs010
        '
        bs010.Location = New System.Drawing.Point(747, 239)
        bs010.MaskInput = "{LOC}nnn,nnn,nnn"
        bs010.Name = "bs010"
        bs010.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs010.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs010.Size = New System.Drawing.Size(148, 24)
        bs010.TabIndex = 46
        '
        'bs009
        '
        bs009.Location = New System.Drawing.Point(747, 213)
        bs009.MaskInput = "{LOC}nnn,nnn,nnn"
        bs009.Name = "bs009"
        bs009.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs009.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs009.Size = New System.Drawing.Size(148, 24)
        bs009.TabIndex = 53
        '
        'bs008
        '
        bs008.Location = New System.Drawing.Point(747, 187)
        bs008.MaskInput = "{LOC}nnn,nnn,nnn"
        bs008.Name = "bs008"
        bs008.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs008.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs008.Size = New System.Drawing.Size(148, 24)
        bs008.TabIndex = 52
        '
        'bs007
        '
        bs007.Location = New System.Drawing.Point(747, 161)
        bs007.MaskInput = "{LOC}nnn,nnn,nnn"
        bs007.Name = "bs007"
        bs007.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs007.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs007.Size = New System.Drawing.Size(148, 24)
        bs007.TabIndex = 55
        '
        'bs006
        '
        bs006.Location = New System.Drawing.Point(747, 135)
        bs006.MaskInput = "{LOC}nnn,nnn,nnn"
        bs006.Name = "bs006"
        bs006.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs006.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs006.Size = New System.Drawing.Size(148, 24)
        bs006.TabIndex = 54
        '
        'bs005
        '
        bs005.Location = New System.Drawing.Point(747, 109)
        bs005.MaskInput = "{LOC}nnn,nnn,nnn"
        bs005.Name = "bs005"
        bs005.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs005.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs005.Size = New System.Drawing.Size(148, 24)
        bs005.TabIndex = 51
        '
        'bs004
        '
        bs004.Location = New System.Drawing.Point(747, 83)
        bs004.MaskInput = "{LOC}nnn,nnn,nnn"
        bs004.Name = "bs004"
        bs004.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs004.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs004.Size = New System.Drawing.Size(148, 24)
        bs004.TabIndex = 48
        '
        'bs003
        '
        bs003.Location = New System.Drawing.Point(747, 57)
        bs003.MaskInput = "{LOC}nnn,nnn,nnn"
        bs003.Name = "bs003"
        bs003.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs003.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs003.Size = New System.Drawing.Size(148, 24)
        bs003.TabIndex = 47
        '
        'bs002
        '
        bs002.Location = New System.Drawing.Point(747, 31)
        bs002.MaskInput = "{LOC}nnn,nnn,nnn"
        bs002.Name = "bs002"
        bs002.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs002.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs002.Size = New System.Drawing.Size(148, 24)
        bs002.TabIndex = 50
        '
        'bs001
        '
        bs001.Location = New System.Drawing.Point(747, 6)
        bs001.MaskInput = "{LOC}nnn,nnn,nnn"
        bs001.Name = "bs001"
        bs001.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        bs001.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        bs001.Size = New System.Drawing.Size(148, 24)
        bs001.TabIndex = 49
        '
        'UltraLabel79
        '
        Appearance123.TextHAlignAsString = "Left"
        Appearance123.TextVAlignAsString = "Middle"
        UltraLabel79.Appearance = Appearance123
        UltraLabel79.Location = New System.Drawing.Point(5, 446)
        UltraLabel79.Name = "UltraLabel79"
        UltraLabel79.Size = New System.Drawing.Size(695, 20)
        UltraLabel79.TabIndex = 32
        UltraLabel79.Text = " II." & Global.Microsoft.VisualBasic.ChrW(9) & "ХАРТИИ ОД ВРЕДНОСТ"
        '
    End Sub

End Class
