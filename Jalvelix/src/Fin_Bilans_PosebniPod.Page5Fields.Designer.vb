Partial Class Fin_Bilans_PosebniPod
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim Appearance148 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance149 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance154 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance155 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance158 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance159 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance160 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance177 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance178 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance179 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance180 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance181 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance182 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance183 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance184 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance185 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance186 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance187 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance188 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance189 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance190 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance195 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'UltraLabel271
        '
        Appearance148.TextHAlignAsString = "Left"
        Appearance148.TextVAlignAsString = "Middle"
        Me.UltraLabel271.Appearance = Appearance148
        Me.UltraLabel271.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.UltraLabel271.Location = New System.Drawing.Point(494, 125)
        Me.UltraLabel271.Name = "UltraLabel271"
        Me.UltraLabel271.Size = New System.Drawing.Size(282, 20)
        Me.UltraLabel271.TabIndex = 296
        Me.UltraLabel271.Text = "2207xx+2221xx+2241xx+2821xx+2841xx"
        '
        'UltraLabel269
        '
        Appearance149.TextHAlignAsString = "Left"
        Appearance149.TextVAlignAsString = "Middle"
        Me.UltraLabel269.Appearance = Appearance149
        Me.UltraLabel269.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.UltraLabel269.Location = New System.Drawing.Point(494, 152)
        Me.UltraLabel269.Name = "UltraLabel269"
        Me.UltraLabel269.Size = New System.Drawing.Size(282, 20)
        Me.UltraLabel269.TabIndex = 296
        Me.UltraLabel269.Text = "2208xx+2209xx+2222xx+2242xx+2822xx+2842xx"
        '
        'UltraLabel267
        '
        Appearance150.TextHAlignAsString = "Left"
        Appearance150.TextVAlignAsString = "Middle"
        Me.UltraLabel267.Appearance = Appearance150
        Me.UltraLabel267.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.UltraLabel267.Location = New System.Drawing.Point(494, 177)
        Me.UltraLabel267.Name = "UltraLabel267"
        Me.UltraLabel267.Size = New System.Drawing.Size(282, 20)
        Me.UltraLabel267.TabIndex = 296
        Me.UltraLabel267.Text = "2140xx+2161xx+2180xx+2250xx+2290xx+2530xx+2540xx+2550xx+2590xx+2623xx+2690xx+2851" &
    "xx+2862xx+2900xx"
        '
        'UltraLabel263
        '
        Appearance151.TextHAlignAsString = "Left"
        Appearance151.TextVAlignAsString = "Middle"
        Me.UltraLabel263.Appearance = Appearance151
        Me.UltraLabel263.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.UltraLabel263.Location = New System.Drawing.Point(492, 203)
        Me.UltraLabel263.Name = "UltraLabel263"
        Me.UltraLabel263.Size = New System.Drawing.Size(282, 20)
        Me.UltraLabel263.TabIndex = 296
        Me.UltraLabel263.Text = "2251xx+2291xx+23+2531xx+2591xx+2691xx+2880xx+2890xx+2901xx"
        '
        'UltraLabel100
        '
        Appearance152.TextHAlignAsString = "Left"
        Appearance152.TextVAlignAsString = "Middle"
        Me.UltraLabel100.Appearance = Appearance152
        Me.UltraLabel100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.UltraLabel100.Location = New System.Drawing.Point(492, 228)
        Me.UltraLabel100.Name = "UltraLabel100"
        Me.UltraLabel100.Size = New System.Drawing.Size(282, 20)
        Me.UltraLabel100.TabIndex = 296
        Me.UltraLabel100.Text = "2252xx+2292xx+24+2510xx+2520xx+2532xx+2541xx+2551xx+2591xx+2624xx+2650xx+2863xx+" &
    "2881xx+2902xx"
        '
        'UltraLabel96
        '
        Appearance153.TextHAlignAsString = "Left"
        Appearance153.TextVAlignAsString = "Middle"
        Me.UltraLabel96.Appearance = Appearance153
        Me.UltraLabel96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel96.Location = New System.Drawing.Point(618, 254)
        Me.UltraLabel96.Name = "UltraLabel96"
        Me.UltraLabel96.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel96.TabIndex = 296
        Me.UltraLabel96.Text = "73001x + 741001x"
        '
        'UltraLabel97
        '
        Appearance154.TextHAlignAsString = "Left"
        Appearance154.TextVAlignAsString = "Middle"
        Me.UltraLabel97.Appearance = Appearance154
        Me.UltraLabel97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel97.Location = New System.Drawing.Point(620, 410)
        Me.UltraLabel97.Name = "UltraLabel97"
        Me.UltraLabel97.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel97.TabIndex = 293
        Me.UltraLabel97.Text = "747"
        '
        'UltraLabel99
        '
        Appearance155.TextHAlignAsString = "Left"
        Appearance155.TextVAlignAsString = "Middle"
        Me.UltraLabel99.Appearance = Appearance155
        Me.UltraLabel99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel99.Location = New System.Drawing.Point(620, 384)
        Me.UltraLabel99.Name = "UltraLabel99"
        Me.UltraLabel99.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel99.TabIndex = 294
        Me.UltraLabel99.Text = "745"
        '
        'UltraLabel101
        '
        Appearance156.TextHAlignAsString = "Left"
        Appearance156.TextVAlignAsString = "Middle"
        Me.UltraLabel101.Appearance = Appearance156
        Me.UltraLabel101.Location = New System.Drawing.Point(8, 539)
        Me.UltraLabel101.Name = "UltraLabel101"
        Me.UltraLabel101.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel101.TabIndex = 287
        Me.UltraLabel101.Text = " Добивки од продажба на учество во капитал и хартии од вредност"
        '
        'UltraLabel102
        '
        Appearance157.TextHAlignAsString = "Left"
        Appearance157.TextVAlignAsString = "Middle"
        Me.UltraLabel102.Appearance = Appearance157
        Me.UltraLabel102.Location = New System.Drawing.Point(6, 357)
        Me.UltraLabel102.Name = "UltraLabel102"
        Me.UltraLabel102.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel102.TabIndex = 286
        Me.UltraLabel102.Text = " Приходи од продажба на производи, стоки и услуги во земјите членки на ЕУ  )"
        '
        'UltraLabel103
        '
        Appearance158.TextHAlignAsString = "Left"
        Appearance158.TextVAlignAsString = "Middle"
        Me.UltraLabel103.Appearance = Appearance158
        Me.UltraLabel103.Location = New System.Drawing.Point(8, 513)
        Me.UltraLabel103.Name = "UltraLabel103"
        Me.UltraLabel103.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel103.TabIndex = 278
        Me.UltraLabel103.Text = " Добивки од продажба на биолошки средства (< или = АОП 203 од БУ)"
        '
        'UltraLabel104
        '
        Appearance159.TextHAlignAsString = "Left"
        Appearance159.TextVAlignAsString = "Middle"
        Me.UltraLabel104.Appearance = Appearance159
        Me.UltraLabel104.Location = New System.Drawing.Point(6, 331)
        Me.UltraLabel104.Name = "UltraLabel104"
        Me.UltraLabel104.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel104.TabIndex = 277
        Me.UltraLabel104.Text = " Приходи од продажба на производи, стоки и услуги на странски пазар"
        '
        'UltraLabel105
        '
        Appearance160.TextHAlignAsString = "Left"
        Appearance160.TextVAlignAsString = "Middle"
        Me.UltraLabel105.Appearance = Appearance160
        Me.UltraLabel105.Location = New System.Drawing.Point(8, 487)
        Me.UltraLabel105.Name = "UltraLabel105"
        Me.UltraLabel105.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel105.TabIndex = 274
        Me.UltraLabel105.Text = " Добивки од продажба на нематеријални и материјални средства"
        '
        'UltraLabel106
        '
        Appearance161.TextHAlignAsString = "Left"
        Appearance161.TextVAlignAsString = "Middle"
        Me.UltraLabel106.Appearance = Appearance161
        Me.UltraLabel106.Location = New System.Drawing.Point(6, 305)
        Me.UltraLabel106.Name = "UltraLabel106"
        Me.UltraLabel106.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel106.TabIndex = 275
        Me.UltraLabel106.Text = " Приходи од продажба на производи, стоки и услуги на  домашен  пазар "
        '
        'UltraLabel107
        '
        Appearance162.TextHAlignAsString = "Left"
        Appearance162.TextVAlignAsString = "Middle"
        Me.UltraLabel107.Appearance = Appearance162
        Me.UltraLabel107.Location = New System.Drawing.Point(8, 461)
        Me.UltraLabel107.Name = "UltraLabel107"
        Me.UltraLabel107.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel107.TabIndex = 283
        Me.UltraLabel107.Text = " Приходи од продажба на добра врз основа на финансиски наем (лизинг)"
        '
        'UltraLabel249
        '
        Appearance163.TextHAlignAsString = "Left"
        Appearance163.TextVAlignAsString = "Middle"
        Me.UltraLabel249.Appearance = Appearance163
        Me.UltraLabel249.Location = New System.Drawing.Point(6, 279)
        Me.UltraLabel249.Name = "UltraLabel249"
        Me.UltraLabel249.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel249.TabIndex = 284
        Me.UltraLabel249.Text = " Приходи од продажба на  услуги"
        '
        'UltraLabel278
        '
        Appearance164.TextHAlignAsString = "Left"
        Appearance164.TextVAlignAsString = "Middle"
        Me.UltraLabel278.Appearance = Appearance164
        Me.UltraLabel278.Location = New System.Drawing.Point(8, 21)
        Me.UltraLabel278.Name = "UltraLabel278"
        Me.UltraLabel278.Size = New System.Drawing.Size(480, 20)
        Me.UltraLabel278.TabIndex = 282
        Me.UltraLabel278.Text = " Основна главнина (сопственички капитал) во удели поседувани од други трговски д" &
    "руштва6 во приватна и државна сопственост и јавни претпријатија регистрирани во" &
    " земјата"
        '
        'UltraLabel276
        '
        Appearance165.TextHAlignAsString = "Left"
        Appearance165.TextVAlignAsString = "Middle"
        Me.UltraLabel276.Appearance = Appearance165
        Me.UltraLabel276.Location = New System.Drawing.Point(8, 45)
        Me.UltraLabel276.Name = "UltraLabel276"
        Me.UltraLabel276.Size = New System.Drawing.Size(480, 20)
        Me.UltraLabel276.TabIndex = 282
        Me.UltraLabel276.Text = " Основна главнина (сопственички капитал) во удели поседувани од физички лица, р" &
    "говци-поединци, занаетчии, земјоделци, самостојни вршители на дејност и непрофи" &
    "тни организации8 регистрирани во земјата"
        '
        'UltraLabel274
        '
        Appearance166.TextHAlignAsString = "Left"
        Appearance166.TextVAlignAsString = "Middle"
        Me.UltraLabel274.Appearance = Appearance166
        Me.UltraLabel274.Location = New System.Drawing.Point(8, 71)
        Me.UltraLabel274.Name = "UltraLabel274"
        Me.UltraLabel274.Size = New System.Drawing.Size(480, 20)
        Me.UltraLabel274.TabIndex = 282
        Me.UltraLabel274.Text = " Основна главнина (сопственички капитал) во удели поседувани од Владата на Репуб" &
    "лика Македонија, ФПИОМ, ФЗОМ, ВРМ, единици на локална самоуправа и руги правни" &
    " лица финансирани 0д буџет"
        '
        'UltraLabel272
        '
        Appearance167.TextHAlignAsString = "Left"
        Appearance167.TextVAlignAsString = "Middle"
        Me.UltraLabel272.Appearance = Appearance167
        Me.UltraLabel272.Location = New System.Drawing.Point(8, 97)
        Me.UltraLabel272.Name = "UltraLabel272"
        Me.UltraLabel272.Size = New System.Drawing.Size(480, 20)
        Me.UltraLabel272.TabIndex = 282
        Me.UltraLabel272.Text = " Трговски кредити и аванси од трговски друштва во приватна и државна сопственост" &
    " и јавни претпријатија, во земјата"
        '
        'UltraLabel270
        '
        Appearance168.TextHAlignAsString = "Left"
        Appearance168.TextVAlignAsString = "Middle"
        Me.UltraLabel270.Appearance = Appearance168
        Me.UltraLabel270.Location = New System.Drawing.Point(8, 124)
        Me.UltraLabel270.Name = "UltraLabel270"
        Me.UltraLabel270.Size = New System.Drawing.Size(480, 20)
        Me.UltraLabel270.TabIndex = 282
        Me.UltraLabel270.Text = " Трговски кредити и аванси од органи на законодавна, извршна и судска власт, земј" &
    "ата) ФПИОМ, ФЗОМ, АВРМ, единици на локална самоуправа и други правни лица фина" &
    "нсирани од буџет"
        '
        'UltraLabel268
        '
        Appearance169.TextHAlignAsString = "Left"
        Appearance169.TextVAlignAsString = "Middle"
        Me.UltraLabel268.Appearance = Appearance169
        Me.UltraLabel268.Location = New System.Drawing.Point(8, 151)
        Me.UltraLabel268.Name = "UltraLabel268"
        Me.UltraLabel268.Size = New System.Drawing.Size(480, 20)
        Me.UltraLabel268.TabIndex = 282
        Me.UltraLabel268.Text = " Трговски кредити и аванси од физички лица, трговци-поединци, занаетчии, земјоде" &
    "лци, самостојни вршители на дејност и непрофитни организации  во земјата"
        '
        'UltraLabel265
        '
        Appearance170.TextHAlignAsString = "Left"
        Appearance170.TextVAlignAsString = "Middle"
        Me.UltraLabel265.Appearance = Appearance170
        Me.UltraLabel265.Location = New System.Drawing.Point(8, 176)
        Me.UltraLabel265.Name = "UltraLabel265"
        Me.UltraLabel265.Size = New System.Drawing.Size(480, 20)
        Me.UltraLabel265.TabIndex = 282
        Me.UltraLabel265.Text = " Останати обврски кон трговски друштва6 во приватна и државна сопственост и јавн" &
    "и претпријатија, во земјата"
        '
        'UltraLabel256
        '
        Appearance171.TextHAlignAsString = "Left"
        Appearance171.TextVAlignAsString = "Middle"
        Me.UltraLabel256.Appearance = Appearance171
        Me.UltraLabel256.Location = New System.Drawing.Point(6, 202)
        Me.UltraLabel256.Name = "UltraLabel256"
        Me.UltraLabel256.Size = New System.Drawing.Size(480, 20)
        Me.UltraLabel256.TabIndex = 282
        Me.UltraLabel256.Text = " Останати обврски кон органи на законодавна, извршна и судска власт, ФПИОМ, ФЗОМ," &
    " АВРМ, единици на локална самоуправа и други правни лица финансирани од буџет"
        '
        'UltraLabel98
        '
        Appearance172.TextHAlignAsString = "Left"
        Appearance172.TextVAlignAsString = "Middle"
        Me.UltraLabel98.Appearance = Appearance172
        Me.UltraLabel98.Location = New System.Drawing.Point(6, 227)
        Me.UltraLabel98.Name = "UltraLabel98"
        Me.UltraLabel98.Size = New System.Drawing.Size(480, 20)
        Me.UltraLabel98.TabIndex = 282
        Me.UltraLabel98.Text = " Останати обврски кон физички лица, трговци-поединци, занаетчии, земјоделци, сам" &
    "остојни вршители на дејност и непрофитни организации во земјата"
        '
        'UltraLabel251
        '
        Appearance173.TextHAlignAsString = "Left"
        Appearance173.TextVAlignAsString = "Middle"
        Me.UltraLabel251.Appearance = Appearance173
        Me.UltraLabel251.Location = New System.Drawing.Point(8, 435)
        Me.UltraLabel251.Name = "UltraLabel251"
        Me.UltraLabel251.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel251.TabIndex = 285
        Me.UltraLabel251.Text = " Приходи од наемнина на земјиште "
        '
        'UltraLabel253
        '
        Appearance174.TextHAlignAsString = "Left"
        Appearance174.TextVAlignAsString = "Middle"
        Me.UltraLabel253.Appearance = Appearance174
        Me.UltraLabel253.Location = New System.Drawing.Point(6, 253)
        Me.UltraLabel253.Name = "UltraLabel253"
        Me.UltraLabel253.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel253.TabIndex = 282
        Me.UltraLabel253.Text = " Приходи од продажба на  стоки"
        '
        'UltraLabel255
        '
        Appearance175.TextHAlignAsString = "Left"
        Appearance175.TextVAlignAsString = "Middle"
        Me.UltraLabel255.Appearance = Appearance175
        Me.UltraLabel255.Location = New System.Drawing.Point(8, 409)
        Me.UltraLabel255.Name = "UltraLabel255"
        Me.UltraLabel255.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel255.TabIndex = 279
        Me.UltraLabel255.Text = " Приходи од наемнина"
        '
        'UltraLabel261
        '
        Appearance176.TextHAlignAsString = "Left"
        Appearance176.TextVAlignAsString = "Middle"
        Me.UltraLabel261.Appearance = Appearance176
        Me.UltraLabel261.Location = New System.Drawing.Point(8, 383)
        Me.UltraLabel261.Name = "UltraLabel261"
        Me.UltraLabel261.Size = New System.Drawing.Size(604, 20)
        Me.UltraLabel261.TabIndex = 280
        Me.UltraLabel261.Text = " Приходи по основ на употреба на компјутерски софтвер развиен за сопствена употре" &
    "ба "
        '
        'pp701
        '
        Me.pp701.Location = New System.Drawing.Point(821, 541)
        Me.pp701.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp701.Name = "pp701"
        Me.pp701.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp701.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp701.Size = New System.Drawing.Size(152, 21)
        Me.pp701.TabIndex = 239
        '
        'pp700
        '
        Me.pp700.Location = New System.Drawing.Point(821, 514)
        Me.pp700.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp700.Name = "pp700"
        Me.pp700.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp700.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp700.Size = New System.Drawing.Size(152, 21)
        Me.pp700.TabIndex = 238
        '
        'pp699
        '
        Me.pp699.Location = New System.Drawing.Point(821, 487)
        Me.pp699.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp699.Name = "pp699"
        Me.pp699.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp699.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp699.Size = New System.Drawing.Size(152, 21)
        Me.pp699.TabIndex = 240
        '
        'pp694
        '
        Me.pp694.Location = New System.Drawing.Point(821, 357)
        Me.pp694.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp694.Name = "pp694"
        Me.pp694.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp694.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp694.Size = New System.Drawing.Size(152, 21)
        Me.pp694.TabIndex = 242
        '
        'pp698
        '
        Me.pp698.Location = New System.Drawing.Point(821, 460)
        Me.pp698.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp698.Name = "pp698"
        Me.pp698.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp698.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp698.Size = New System.Drawing.Size(152, 21)
        Me.pp698.TabIndex = 241
        '
        'pp693
        '
        Me.pp693.Location = New System.Drawing.Point(821, 330)
        Me.pp693.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp693.Name = "pp693"
        Me.pp693.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp693.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp693.Size = New System.Drawing.Size(152, 21)
        Me.pp693.TabIndex = 234
        '
        'pp697
        '
        Me.pp697.Location = New System.Drawing.Point(821, 435)
        Me.pp697.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp697.Name = "pp697"
        Me.pp697.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp697.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp697.Size = New System.Drawing.Size(152, 21)
        Me.pp697.TabIndex = 233
        '
        'pp692
        '
        Me.pp692.Location = New System.Drawing.Point(821, 305)
        Me.pp692.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp692.Name = "pp692"
        Me.pp692.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp692.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp692.Size = New System.Drawing.Size(152, 21)
        Me.pp692.TabIndex = 235
        '
        'pp696
        '
        Me.pp696.Location = New System.Drawing.Point(821, 409)
        Me.pp696.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp696.Name = "pp696"
        Me.pp696.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp696.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp696.Size = New System.Drawing.Size(152, 21)
        Me.pp696.TabIndex = 237
        '
        'pp691
        '
        Me.pp691.Location = New System.Drawing.Point(821, 279)
        Me.pp691.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp691.Name = "pp691"
        Me.pp691.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp691.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp691.Size = New System.Drawing.Size(152, 21)
        Me.pp691.TabIndex = 236
        '
        'pp695
        '
        Me.pp695.Location = New System.Drawing.Point(821, 383)
        Me.pp695.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp695.Name = "pp695"
        Me.pp695.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp695.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp695.Size = New System.Drawing.Size(152, 21)
        Me.pp695.TabIndex = 250
        '
        'pp690
        '
        Me.pp690.Location = New System.Drawing.Point(821, 253)
        Me.pp690.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp690.Name = "pp690"
        Me.pp690.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp690.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp690.Size = New System.Drawing.Size(152, 21)
        Me.pp690.TabIndex = 249
        '
        'pp689
        '
        Me.pp689.Location = New System.Drawing.Point(821, 227)
        Me.pp689.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp689.Name = "pp689"
        Me.pp689.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp689.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp689.Size = New System.Drawing.Size(152, 21)
        Me.pp689.TabIndex = 251
        '
        'pp688
        '
        Me.pp688.Location = New System.Drawing.Point(821, 201)
        Me.pp688.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp688.Name = "pp688"
        Me.pp688.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp688.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp688.Size = New System.Drawing.Size(152, 21)
        Me.pp688.TabIndex = 253
        '
        'pp687
        '
        Me.pp687.Location = New System.Drawing.Point(821, 175)
        Me.pp687.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp687.Name = "pp687"
        Me.pp687.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp687.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp687.Size = New System.Drawing.Size(152, 21)
        Me.pp687.TabIndex = 252
        '
        'pp686
        '
        Me.pp686.Location = New System.Drawing.Point(821, 149)
        Me.pp686.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp686.Name = "pp686"
        Me.pp686.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp686.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp686.Size = New System.Drawing.Size(152, 21)
        Me.pp686.TabIndex = 248
        '
        'pp685
        '
        Me.pp685.Location = New System.Drawing.Point(821, 123)
        Me.pp685.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp685.Name = "pp685"
        Me.pp685.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp685.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp685.Size = New System.Drawing.Size(152, 21)
        Me.pp685.TabIndex = 244
        '
        'pp684
        '
        Me.pp684.Location = New System.Drawing.Point(821, 97)
        Me.pp684.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp684.Name = "pp684"
        Me.pp684.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp684.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp684.Size = New System.Drawing.Size(152, 21)
        Me.pp684.TabIndex = 243
        '
        'pp683
        '
        Me.pp683.Location = New System.Drawing.Point(821, 71)
        Me.pp683.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp683.Name = "pp683"
        Me.pp683.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp683.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp683.Size = New System.Drawing.Size(152, 21)
        Me.pp683.TabIndex = 245
        '
        'pp682
        '
        Me.pp682.Location = New System.Drawing.Point(821, 45)
        Me.pp682.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp682.Name = "pp682"
        Me.pp682.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp682.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp682.Size = New System.Drawing.Size(152, 21)
        Me.pp682.TabIndex = 247
        '
        'pp681
        '
        Me.pp681.Location = New System.Drawing.Point(821, 20)
        Me.pp681.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp681.Name = "pp681"
        Me.pp681.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp681.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp681.Size = New System.Drawing.Size(152, 21)
        Me.pp681.TabIndex = 246
        '
        'UltraLabel568
        '
        Appearance177.TextHAlignAsString = "Left"
        Appearance177.TextVAlignAsString = "Middle"
        Me.UltraLabel568.Appearance = Appearance177
        Me.UltraLabel568.Location = New System.Drawing.Point(778, 541)
        Me.UltraLabel568.Name = "UltraLabel568"
        Me.UltraLabel568.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel568.TabIndex = 224
        Me.UltraLabel568.Text = "701"
        '
        'UltraLabel570
        '
        Appearance178.TextHAlignAsString = "Left"
        Appearance178.TextVAlignAsString = "Middle"
        Me.UltraLabel570.Appearance = Appearance178
        Me.UltraLabel570.Location = New System.Drawing.Point(778, 514)
        Me.UltraLabel570.Name = "UltraLabel570"
        Me.UltraLabel570.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel570.TabIndex = 223
        Me.UltraLabel570.Text = "700"
        '
        'UltraLabel572
        '
        Appearance179.TextHAlignAsString = "Left"
        Appearance179.TextVAlignAsString = "Middle"
        Me.UltraLabel572.Appearance = Appearance179
        Me.UltraLabel572.Location = New System.Drawing.Point(778, 488)
        Me.UltraLabel572.Name = "UltraLabel572"
        Me.UltraLabel572.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel572.TabIndex = 231
        Me.UltraLabel572.Text = "699"
        '
        'UltraLabel574
        '
        Appearance180.TextHAlignAsString = "Left"
        Appearance180.TextVAlignAsString = "Middle"
        Me.UltraLabel574.Appearance = Appearance180
        Me.UltraLabel574.Location = New System.Drawing.Point(780, 384)
        Me.UltraLabel574.Name = "UltraLabel574"
        Me.UltraLabel574.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel574.TabIndex = 230
        Me.UltraLabel574.Text = "695"
        '
        'UltraLabel576
        '
        Appearance181.TextHAlignAsString = "Left"
        Appearance181.TextVAlignAsString = "Middle"
        Me.UltraLabel576.Appearance = Appearance181
        Me.UltraLabel576.Location = New System.Drawing.Point(778, 202)
        Me.UltraLabel576.Name = "UltraLabel576"
        Me.UltraLabel576.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel576.TabIndex = 229
        Me.UltraLabel576.Text = "688"
        '
        'UltraLabel578
        '
        Appearance182.TextHAlignAsString = "Left"
        Appearance182.TextVAlignAsString = "Middle"
        Me.UltraLabel578.Appearance = Appearance182
        Me.UltraLabel578.Location = New System.Drawing.Point(778, 462)
        Me.UltraLabel578.Name = "UltraLabel578"
        Me.UltraLabel578.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel578.TabIndex = 200
        Me.UltraLabel578.Text = "698"
        '
        'UltraLabel580
        '
        Appearance183.TextHAlignAsString = "Left"
        Appearance183.TextVAlignAsString = "Middle"
        Me.UltraLabel580.Appearance = Appearance183
        Me.UltraLabel580.Location = New System.Drawing.Point(780, 358)
        Me.UltraLabel580.Name = "UltraLabel580"
        Me.UltraLabel580.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel580.TabIndex = 202
        Me.UltraLabel580.Text = "694"
        '
        'UltraLabel582
        '
        Appearance184.TextHAlignAsString = "Left"
        Appearance184.TextVAlignAsString = "Middle"
        Me.UltraLabel582.Appearance = Appearance184
        Me.UltraLabel582.Location = New System.Drawing.Point(778, 176)
        Me.UltraLabel582.Name = "UltraLabel582"
        Me.UltraLabel582.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel582.TabIndex = 204
        Me.UltraLabel582.Text = "687"
        '
        'UltraLabel584
        '
        Appearance185.TextHAlignAsString = "Left"
        Appearance185.TextVAlignAsString = "Middle"
        Me.UltraLabel584.Appearance = Appearance185
        Me.UltraLabel584.Location = New System.Drawing.Point(778, 436)
        Me.UltraLabel584.Name = "UltraLabel584"
        Me.UltraLabel584.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel584.TabIndex = 198
        Me.UltraLabel584.Text = "697"
        '
        'UltraLabel586
        '
        Appearance186.TextHAlignAsString = "Left"
        Appearance186.TextVAlignAsString = "Middle"
        Me.UltraLabel586.Appearance = Appearance186
        Me.UltraLabel586.Location = New System.Drawing.Point(780, 332)
        Me.UltraLabel586.Name = "UltraLabel586"
        Me.UltraLabel586.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel586.TabIndex = 192
        Me.UltraLabel586.Text = "693"
        '
        'UltraLabel588
        '
        Appearance187.TextHAlignAsString = "Left"
        Appearance187.TextVAlignAsString = "Middle"
        Me.UltraLabel588.Appearance = Appearance187
        Me.UltraLabel588.Location = New System.Drawing.Point(778, 150)
        Me.UltraLabel588.Name = "UltraLabel588"
        Me.UltraLabel588.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel588.TabIndex = 194
        Me.UltraLabel588.Text = "686"
        '
        'UltraLabel590
        '
        Appearance188.TextHAlignAsString = "Left"
        Appearance188.TextVAlignAsString = "Middle"
        Me.UltraLabel590.Appearance = Appearance188
        Me.UltraLabel590.Location = New System.Drawing.Point(778, 410)
        Me.UltraLabel590.Name = "UltraLabel590"
        Me.UltraLabel590.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel590.TabIndex = 196
        Me.UltraLabel590.Text = "696"
        '
        'UltraLabel592
        '
        Appearance189.TextHAlignAsString = "Left"
        Appearance189.TextVAlignAsString = "Middle"
        Me.UltraLabel592.Appearance = Appearance189
        Me.UltraLabel592.Location = New System.Drawing.Point(780, 306)
        Me.UltraLabel592.Name = "UltraLabel592"
        Me.UltraLabel592.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel592.TabIndex = 206
        Me.UltraLabel592.Text = "692"
        '
        'UltraLabel594
        '
        Appearance190.TextHAlignAsString = "Left"
        Appearance190.TextVAlignAsString = "Middle"
        Me.UltraLabel594.Appearance = Appearance190
        Me.UltraLabel594.Location = New System.Drawing.Point(778, 123)
        Me.UltraLabel594.Name = "UltraLabel594"
        Me.UltraLabel594.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel594.TabIndex = 216
        Me.UltraLabel594.Text = "685"
        '
        'UltraLabel595
        '
        Appearance195.TextHAlignAsString = "Left"
        Appearance195.TextVAlignAsString = "Middle"
        Me.UltraLabel595.Appearance = Appearance195
        Me.UltraLabel595.Location = New System.Drawing.Point(778, 98)
        Me.UltraLabel595.Name = "UltraLabel595"
        Me.UltraLabel595.Size = New System.Drawing.Size(35, 20)
    End Sub

End Class
