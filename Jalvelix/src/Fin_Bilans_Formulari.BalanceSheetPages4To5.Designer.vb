Partial Class Fin_Bilans_Formulari
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()

        Dim Appearance898 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance899 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance900 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance901 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance902 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance903 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance904 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance905 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance906 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance907 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance908 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance909 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance910 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance911 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance912 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance913 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance914 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance915 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance916 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance917 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance918 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance919 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance920 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance921 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance922 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance923 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance924 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance925 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance926 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance927 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance928 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance929 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance930 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance931 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance932 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance933 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance934 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance935 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance936 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance937 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance938 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance939 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance940 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance941 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.bs066.TabIndex = 23
        Me.pbs065.Location = New System.Drawing.Point(632, 59)
        Me.pbs065.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs065.Name = "pbs065"
        Me.pbs065.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbs065.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs065.Size = New System.Drawing.Size(152, 21)
        Me.pbs065.TabIndex = 1
        Me.bs065.Location = New System.Drawing.Point(833, 60)
        Me.bs065.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs065.Name = "bs065"
        Me.bs065.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bs065.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs065.Size = New System.Drawing.Size(152, 21)
        Me.bs065.TabIndex = 22
        Appearance898.TextHAlignAsString = "Left"
        Appearance898.TextVAlignAsString = "Middle"
        Me.UltraLabel315.Appearance = Appearance898
        Me.UltraLabel315.Location = New System.Drawing.Point(16, 557)
        Me.UltraLabel315.Name = "UltraLabel315"
        Me.UltraLabel315.Size = New System.Drawing.Size(600, 20)
        Me.UltraLabel315.TabIndex = 226
        Me.UltraLabel315.Text = " Останати долгорочни резервирања за ризици и трошоци"
        Me.pbs064.Location = New System.Drawing.Point(632, 34)
        Me.pbs064.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs064.Name = "pbs064"
        Me.pbs064.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbs064.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs064.Size = New System.Drawing.Size(152, 21)
        Me.pbs064.TabIndex = 0
        Me.bs064.Location = New System.Drawing.Point(833, 35)
        Me.bs064.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs064.Name = "bs064"
        Me.bs064.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bs064.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs064.Size = New System.Drawing.Size(152, 21)
        Me.bs064.TabIndex = 21
        Appearance899.TextHAlignAsString = "Left"
        Appearance899.TextVAlignAsString = "Middle"
        Me.UltraLabel316.Appearance = Appearance899
        Me.UltraLabel316.Location = New System.Drawing.Point(790, 556)
        Me.UltraLabel316.Name = "UltraLabel316"
        Me.UltraLabel316.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel316.TabIndex = 224
        Me.UltraLabel316.Text = "084"
        Appearance900.TextHAlignAsString = "Left"
        Appearance900.TextVAlignAsString = "Middle"
        Me.UltraLabel317.Appearance = Appearance900
        Me.UltraLabel317.Location = New System.Drawing.Point(16, 530)
        Me.UltraLabel317.Name = "UltraLabel317"
        Me.UltraLabel317.Size = New System.Drawing.Size(600, 20)
        Me.UltraLabel317.TabIndex = 222
        Me.UltraLabel317.Text = " Резервирања за пензии, отпремнини и слични обврски кон вработените"
        Appearance901.TextHAlignAsString = "Left"
        Appearance901.TextVAlignAsString = "Middle"
        Me.UltraLabel318.Appearance = Appearance901
        Me.UltraLabel318.Location = New System.Drawing.Point(790, 529)
        Me.UltraLabel318.Name = "UltraLabel318"
        Me.UltraLabel318.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel318.TabIndex = 223
        Me.UltraLabel318.Text = "083"
        Appearance902.TextHAlignAsString = "Left"
        Appearance902.TextVAlignAsString = "Middle"
        Me.UltraLabel319.Appearance = Appearance902
        Me.UltraLabel319.Location = New System.Drawing.Point(16, 503)
        Me.UltraLabel319.Name = "UltraLabel319"
        Me.UltraLabel319.Size = New System.Drawing.Size(600, 20)
        Me.UltraLabel319.TabIndex = 227
        Me.UltraLabel319.Text = " I. ДОЛГОРОЧНИ РЕЗЕРВИРАЊА  ЗА РИЗИЦИ И ТРОШОЦИ  (083+084)"
        Appearance903.TextHAlignAsString = "Left"
        Appearance903.TextVAlignAsString = "Middle"
        Me.UltraLabel320.Appearance = Appearance903
        Me.UltraLabel320.Location = New System.Drawing.Point(790, 503)
        Me.UltraLabel320.Name = "UltraLabel320"
        Me.UltraLabel320.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel320.TabIndex = 231
        Me.UltraLabel320.Text = "082"
        Appearance904.TextHAlignAsString = "Left"
        Appearance904.TextVAlignAsString = "Middle"
        Me.UltraLabel321.Appearance = Appearance904
        Me.UltraLabel321.Location = New System.Drawing.Point(16, 477)
        Me.UltraLabel321.Name = "UltraLabel321"
        Me.UltraLabel321.Size = New System.Drawing.Size(600, 20)
        Me.UltraLabel321.TabIndex = 232
        Me.UltraLabel321.Text = " Б. ОБВРСКИ  (082+085+095)  "
        Appearance905.TextHAlignAsString = "Left"
        Appearance905.TextVAlignAsString = "Middle"
        Me.UltraLabel322.Appearance = Appearance905
        Me.UltraLabel322.Location = New System.Drawing.Point(792, 399)
        Me.UltraLabel322.Name = "UltraLabel322"
        Me.UltraLabel322.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel322.TabIndex = 230
        Me.UltraLabel322.Text = "078"
        Appearance906.TextHAlignAsString = "Left"
        Appearance906.TextVAlignAsString = "Middle"
        Me.UltraLabel323.Appearance = Appearance906
        Me.UltraLabel323.Location = New System.Drawing.Point(18, 373)
        Me.UltraLabel323.Name = "UltraLabel323"
        Me.UltraLabel323.Size = New System.Drawing.Size(600, 20)
        Me.UltraLabel323.TabIndex = 228
        Me.UltraLabel323.Text = " XVII. ДОБИВКА ЗА ДЕЛОВНАТА ГОДИНА"
        Appearance907.TextHAlignAsString = "Left"
        Appearance907.TextVAlignAsString = "Middle"
        Me.UltraLabel324.Appearance = Appearance907
        Me.UltraLabel324.Location = New System.Drawing.Point(790, 217)
        Me.UltraLabel324.Name = "UltraLabel324"
        Me.UltraLabel324.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel324.TabIndex = 229
        Me.UltraLabel324.Text = "071"
        Appearance908.TextHAlignAsString = "Left"
        Appearance908.TextVAlignAsString = "Middle"
        Me.UltraLabel325.Appearance = Appearance908
        Me.UltraLabel325.Location = New System.Drawing.Point(16, 191)
        Me.UltraLabel325.Name = "UltraLabel325"
        Me.UltraLabel325.Size = New System.Drawing.Size(600, 20)
        Me.UltraLabel325.TabIndex = 225
        Me.UltraLabel325.Text = " V. РЕВАЛОРИЗАЦИСКА РЕЗЕРВА И РАЗЛИКИ ОД ВРЕДНУВАЊЕ НА КОМПОНЕНТИ НА ОСТАНАТА СЕ" & _
    "ОПФАТНА ДОБИВКА"
        Appearance909.TextHAlignAsString = "Left"
        Appearance909.TextVAlignAsString = "Middle"
        Me.UltraLabel326.Appearance = Appearance909
        Me.UltraLabel326.Location = New System.Drawing.Point(790, 477)
        Me.UltraLabel326.Name = "UltraLabel326"
        Me.UltraLabel326.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel326.TabIndex = 200
        Me.UltraLabel326.Text = "081"
        Appearance910.TextHAlignAsString = "Left"
        Appearance910.TextVAlignAsString = "Middle"
        Me.UltraLabel327.Appearance = Appearance910
        Me.UltraLabel327.Location = New System.Drawing.Point(16, 451)
        Me.UltraLabel327.Name = "UltraLabel327"
        Me.UltraLabel327.Size = New System.Drawing.Size(600, 20)
        Me.UltraLabel327.TabIndex = 199
        Me.UltraLabel327.Text = " XX. НЕКОНТРОЛИРАНО УЧЕСТВО"
        Appearance911.TextHAlignAsString = "Left"
        Appearance911.TextVAlignAsString = "Middle"
        Me.UltraLabel328.Appearance = Appearance911
        Me.UltraLabel328.Location = New System.Drawing.Point(792, 373)
        Me.UltraLabel328.Name = "UltraLabel328"
        Me.UltraLabel328.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel328.TabIndex = 202
        Me.UltraLabel328.Text = "077"
        Appearance912.TextHAlignAsString = "Left"
        Appearance912.TextVAlignAsString = "Middle"
        Me.UltraLabel329.Appearance = Appearance912
        Me.UltraLabel329.Location = New System.Drawing.Point(18, 347)
        Me.UltraLabel329.Name = "UltraLabel329"
        Me.UltraLabel329.Size = New System.Drawing.Size(600, 20)
        Me.UltraLabel329.TabIndex = 205
        Me.UltraLabel329.Text = " XVI. ПРЕНЕСЕНА ЗАГУБА (-)"
        Appearance913.TextHAlignAsString = "Left"
        Appearance913.TextVAlignAsString = "Middle"
        Me.UltraLabel330.Appearance = Appearance913
        Me.UltraLabel330.Location = New System.Drawing.Point(790, 191)
        Me.UltraLabel330.Name = "UltraLabel330"
        Me.UltraLabel330.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel330.TabIndex = 204
        Me.UltraLabel330.Text = "070"
        Appearance914.TextHAlignAsString = "Left"
        Appearance914.TextVAlignAsString = "Middle"
        Me.UltraLabel331.Appearance = Appearance914
        Me.UltraLabel331.Location = New System.Drawing.Point(16, 165)
        Me.UltraLabel331.Name = "UltraLabel331"
        Me.UltraLabel331.Size = New System.Drawing.Size(600, 20)
        Me.UltraLabel331.TabIndex = 203
        Me.UltraLabel331.Text = " IV. ЗАПИШАН, НЕУПЛАТЕН КАПИТАЛ (-)"
        Appearance915.TextHAlignAsString = "Left"
        Appearance915.TextVAlignAsString = "Middle"
        Me.UltraLabel332.Appearance = Appearance915
        Me.UltraLabel332.Location = New System.Drawing.Point(790, 451)
        Me.UltraLabel332.Name = "UltraLabel332"
        Me.UltraLabel332.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel332.TabIndex = 198
        Me.UltraLabel332.Text = "080"
        Appearance916.TextHAlignAsString = "Left"
        Appearance916.TextVAlignAsString = "Middle"
        Me.UltraLabel333.Appearance = Appearance916
        Me.UltraLabel333.Location = New System.Drawing.Point(16, 425)
        Me.UltraLabel333.Name = "UltraLabel333"
        Me.UltraLabel333.Size = New System.Drawing.Size(600, 20)
        Me.UltraLabel333.TabIndex = 193
        Me.UltraLabel333.Text = " XIX. ГЛАВНИНА НА СОПСТВЕНИЦИТЕ НА МАТИЧНОТО ДРУШТВО"
        Appearance917.TextHAlignAsString = "Left"
        Appearance917.TextVAlignAsString = "Middle"
        Me.UltraLabel334.Appearance = Appearance917
        Me.UltraLabel334.Location = New System.Drawing.Point(792, 347)
        Me.UltraLabel334.Name = "UltraLabel334"
        Me.UltraLabel334.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel334.TabIndex = 192
        Me.UltraLabel334.Text = "076"
        Appearance918.TextHAlignAsString = "Left"
        Appearance918.TextVAlignAsString = "Middle"
        Me.UltraLabel335.Appearance = Appearance918
        Me.UltraLabel335.Location = New System.Drawing.Point(18, 321)
        Me.UltraLabel335.Name = "UltraLabel335"
        Me.UltraLabel335.Size = New System.Drawing.Size(600, 20)
        Me.UltraLabel335.TabIndex = 191
        Me.UltraLabel335.Text = " XV. АКУМУЛИРАНА ДОБИВКА"
        Appearance919.TextHAlignAsString = "Left"
        Appearance919.TextVAlignAsString = "Middle"
        Me.UltraLabel336.Appearance = Appearance919
        Me.UltraLabel336.Location = New System.Drawing.Point(790, 165)
        Me.UltraLabel336.Name = "UltraLabel336"
        Me.UltraLabel336.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel336.TabIndex = 194
        Me.UltraLabel336.Text = "069"
        Appearance920.TextHAlignAsString = "Left"
        Appearance920.TextVAlignAsString = "Middle"
        Me.UltraLabel337.Appearance = Appearance920
        Me.UltraLabel337.Location = New System.Drawing.Point(16, 139)
        Me.UltraLabel337.Name = "UltraLabel337"
        Me.UltraLabel337.Size = New System.Drawing.Size(600, 20)
        Me.UltraLabel337.TabIndex = 197
        Me.UltraLabel337.Text = " III.СОПСТВЕНИ АКЦИИ (-)"
        Appearance921.TextHAlignAsString = "Left"
        Appearance921.TextVAlignAsString = "Middle"
        Me.UltraLabel338.Appearance = Appearance921
        Me.UltraLabel338.Location = New System.Drawing.Point(790, 425)
        Me.UltraLabel338.Name = "UltraLabel338"
        Me.UltraLabel338.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel338.TabIndex = 196
        Me.UltraLabel338.Text = "079"
        Appearance922.TextHAlignAsString = "Left"
        Appearance922.TextVAlignAsString = "Middle"
        Me.UltraLabel339.Appearance = Appearance922
        Me.UltraLabel339.Location = New System.Drawing.Point(16, 399)
        Me.UltraLabel339.Name = "UltraLabel339"
        Me.UltraLabel339.Size = New System.Drawing.Size(600, 20)
        Me.UltraLabel339.TabIndex = 195
        Me.UltraLabel339.Text = " XVIII. ЗАГУБА ЗА ДЕЛОВНАТА ГОДИНА "
        Appearance923.TextHAlignAsString = "Left"
        Appearance923.TextVAlignAsString = "Middle"
        Me.UltraLabel340.Appearance = Appearance923
        Me.UltraLabel340.Location = New System.Drawing.Point(792, 321)
        Me.UltraLabel340.Name = "UltraLabel340"
        Me.UltraLabel340.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel340.TabIndex = 206
        Me.UltraLabel340.Text = "075"
        Appearance924.TextHAlignAsString = "Left"
        Appearance924.TextVAlignAsString = "Middle"
        Me.UltraLabel341.Appearance = Appearance924
        Me.UltraLabel341.Location = New System.Drawing.Point(18, 295)
        Me.UltraLabel341.Name = "UltraLabel341"
        Me.UltraLabel341.Size = New System.Drawing.Size(600, 20)
        Me.UltraLabel341.TabIndex = 217
        Me.UltraLabel341.Text = " Останати резерви"
        Appearance925.TextHAlignAsString = "Left"
        Appearance925.TextVAlignAsString = "Middle"
        Me.UltraLabel342.Appearance = Appearance925
        Me.UltraLabel342.Location = New System.Drawing.Point(790, 138)
        Me.UltraLabel342.Name = "UltraLabel342"
        Me.UltraLabel342.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel342.TabIndex = 216
        Me.UltraLabel342.Text = "068"
        Appearance926.TextHAlignAsString = "Left"
        Appearance926.TextVAlignAsString = "Middle"
        Me.UltraLabel343.Appearance = Appearance926
        Me.UltraLabel343.Location = New System.Drawing.Point(790, 113)
        Me.UltraLabel343.Name = "UltraLabel343"
        Me.UltraLabel343.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel343.TabIndex = 215
        Me.UltraLabel343.Text = "067"
        Appearance927.TextHAlignAsString = "Left"
        Appearance927.TextVAlignAsString = "Middle"
        Me.UltraLabel344.Appearance = Appearance927
        Me.UltraLabel344.Location = New System.Drawing.Point(16, 113)
        Me.UltraLabel344.Name = "UltraLabel344"
        Me.UltraLabel344.Size = New System.Drawing.Size(600, 20)
        Me.UltraLabel344.TabIndex = 218
        Me.UltraLabel344.Text = " II.ПРЕМИИ НА ЕМИТИРАНИ АКЦИИ"
        Appearance928.TextHAlignAsString = "Left"
        Appearance928.TextVAlignAsString = "Middle"
        Me.UltraLabel345.Appearance = Appearance928
        Me.UltraLabel345.Location = New System.Drawing.Point(792, 295)
        Me.UltraLabel345.Name = "UltraLabel345"
        Me.UltraLabel345.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel345.TabIndex = 221
        Me.UltraLabel345.Text = "074"
        Appearance929.TextHAlignAsString = "Left"
        Appearance929.TextVAlignAsString = "Middle"
        Me.UltraLabel346.Appearance = Appearance929
        Me.UltraLabel346.Location = New System.Drawing.Point(18, 269)
        Me.UltraLabel346.Name = "UltraLabel346"
        Me.UltraLabel346.Size = New System.Drawing.Size(600, 20)
        Me.UltraLabel346.TabIndex = 220
        Me.UltraLabel346.Text = " Статутарни резерви"
        Appearance930.TextHAlignAsString = "Left"
        Appearance930.TextVAlignAsString = "Middle"
        Me.UltraLabel347.Appearance = Appearance930
        Me.UltraLabel347.Location = New System.Drawing.Point(790, 87)
        Me.UltraLabel347.Name = "UltraLabel347"
        Me.UltraLabel347.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel347.TabIndex = 219
        Me.UltraLabel347.Text = "066"
        Appearance931.TextHAlignAsString = "Left"
        Appearance931.TextVAlignAsString = "Middle"
        Me.UltraLabel348.Appearance = Appearance931
        Me.UltraLabel348.Location = New System.Drawing.Point(16, 87)
        Me.UltraLabel348.Name = "UltraLabel348"
        Me.UltraLabel348.Size = New System.Drawing.Size(600, 20)
        Me.UltraLabel348.TabIndex = 214
        Me.UltraLabel348.Text = " I. ОСНОВНА ГЛАВНИНА"
        Appearance932.TextHAlignAsString = "Left"
        Appearance932.TextVAlignAsString = "Middle"
        Me.UltraLabel349.Appearance = Appearance932
        Me.UltraLabel349.Location = New System.Drawing.Point(792, 269)
        Me.UltraLabel349.Name = "UltraLabel349"
        Me.UltraLabel349.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel349.TabIndex = 209
        Me.UltraLabel349.Text = "073"
        Appearance933.TextHAlignAsString = "Left"
        Appearance933.TextVAlignAsString = "Middle"
        Me.UltraLabel350.Appearance = Appearance933
        Me.UltraLabel350.Location = New System.Drawing.Point(790, 61)
        Me.UltraLabel350.Name = "UltraLabel350"
        Me.UltraLabel350.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel350.TabIndex = 208
        Me.UltraLabel350.Text = "065"
        Appearance934.TextHAlignAsString = "Left"
        Appearance934.TextVAlignAsString = "Middle"
        Me.UltraLabel351.Appearance = Appearance934
        Me.UltraLabel351.Location = New System.Drawing.Point(18, 243)
        Me.UltraLabel351.Name = "UltraLabel351"
        Me.UltraLabel351.Size = New System.Drawing.Size(600, 20)
        Me.UltraLabel351.TabIndex = 207
        Me.UltraLabel351.Text = " Законски резерви"
        Appearance935.TextHAlignAsString = "Left"
        Appearance935.TextVAlignAsString = "Middle"
        Me.UltraLabel352.Appearance = Appearance935
        Me.UltraLabel352.Location = New System.Drawing.Point(792, 243)
        Me.UltraLabel352.Name = "UltraLabel352"
        Me.UltraLabel352.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel352.TabIndex = 210
        Me.UltraLabel352.Text = "072"
        Appearance936.TextHAlignAsString = "Left"
        Appearance936.TextVAlignAsString = "Middle"
        Me.UltraLabel353.Appearance = Appearance936
        Me.UltraLabel353.Location = New System.Drawing.Point(16, 61)
        Me.UltraLabel353.Name = "UltraLabel353"
        Me.UltraLabel353.Size = New System.Drawing.Size(600, 20)
        Me.UltraLabel353.TabIndex = 213
        Me.UltraLabel353.Text = " ПАСИВА:A. ГЛАВНИНА И РЕЗЕРВИ (066+067-068-069+070+071+075-076+ 077-078)"
        Appearance937.TextHAlignAsString = "Left"
        Appearance937.TextVAlignAsString = "Middle"
        Me.UltraLabel354.Appearance = Appearance937
        Me.UltraLabel354.Location = New System.Drawing.Point(790, 35)
        Me.UltraLabel354.Name = "UltraLabel354"
        Me.UltraLabel354.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel354.TabIndex = 212
        Me.UltraLabel354.Text = "064"
        Appearance938.TextHAlignAsString = "Left"
        Appearance938.TextVAlignAsString = "Middle"
        Me.UltraLabel355.Appearance = Appearance938
        Me.UltraLabel355.Location = New System.Drawing.Point(18, 217)
        Me.UltraLabel355.Name = "UltraLabel355"
        Me.UltraLabel355.Size = New System.Drawing.Size(600, 20)
        Me.UltraLabel355.TabIndex = 211
        Me.UltraLabel355.Text = " XIV. РЕЗЕРВИ ( 072+073+074)"
        Appearance939.TextHAlignAsString = "Left"
        Appearance939.TextVAlignAsString = "Middle"
        Me.UltraLabel356.Appearance = Appearance939
        Me.UltraLabel356.Location = New System.Drawing.Point(16, 35)
        Me.UltraLabel356.Name = "UltraLabel356"
        Me.UltraLabel356.Size = New System.Drawing.Size(600, 20)
        Me.UltraLabel356.TabIndex = 201
        Me.UltraLabel356.Text = "В.  ВОНБИЛАНСНА ЕВИДЕНЦИЈА – АКТИВА"
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel926)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel927)
        Me.UltraTabPageControl14.Controls.Add(Me.pbs105)
        Me.UltraTabPageControl14.Controls.Add(Me.bs105)
        Me.UltraTabPageControl14.Controls.Add(Me.pbs104)
        Me.UltraTabPageControl14.Controls.Add(Me.bs104)
        Me.UltraTabPageControl14.Controls.Add(Me.pbs103)
        Me.UltraTabPageControl14.Controls.Add(Me.bs103)
        Me.UltraTabPageControl14.Controls.Add(Me.pbs098)
        Me.UltraTabPageControl14.Controls.Add(Me.bs098)
        Me.UltraTabPageControl14.Controls.Add(Me.pbs102)
        Me.UltraTabPageControl14.Controls.Add(Me.bs102)
        Me.UltraTabPageControl14.Controls.Add(Me.pbs097)
        Me.UltraTabPageControl14.Controls.Add(Me.bs097)
        Me.UltraTabPageControl14.Controls.Add(Me.pbs101)
        Me.UltraTabPageControl14.Controls.Add(Me.bs101)
        Me.UltraTabPageControl14.Controls.Add(Me.pbs096)
        Me.UltraTabPageControl14.Controls.Add(Me.bs096)
        Me.UltraTabPageControl14.Controls.Add(Me.pbs100)
        Me.UltraTabPageControl14.Controls.Add(Me.bs100)
        Me.UltraTabPageControl14.Controls.Add(Me.pbs095)
        Me.UltraTabPageControl14.Controls.Add(Me.bs095)
        Me.UltraTabPageControl14.Controls.Add(Me.pbs099)
        Me.UltraTabPageControl14.Controls.Add(Me.bs099)
        Me.UltraTabPageControl14.Controls.Add(Me.pbs094)
        Me.UltraTabPageControl14.Controls.Add(Me.bs094)
        Me.UltraTabPageControl14.Controls.Add(Me.pbs093)
        Me.UltraTabPageControl14.Controls.Add(Me.bs093)
        Me.UltraTabPageControl14.Controls.Add(Me.pbs092)
        Me.UltraTabPageControl14.Controls.Add(Me.bs092)
        Me.UltraTabPageControl14.Controls.Add(Me.pbs091)
        Me.UltraTabPageControl14.Controls.Add(Me.bs091)
        Me.UltraTabPageControl14.Controls.Add(Me.pbs090)
        Me.UltraTabPageControl14.Controls.Add(Me.bs090)
        Me.UltraTabPageControl14.Controls.Add(Me.pbs089)
        Me.UltraTabPageControl14.Controls.Add(Me.bs089)
        Me.UltraTabPageControl14.Controls.Add(Me.pbs088)
        Me.UltraTabPageControl14.Controls.Add(Me.bs088)
        Me.UltraTabPageControl14.Controls.Add(Me.pbs087)
        Me.UltraTabPageControl14.Controls.Add(Me.bs087)
        Me.UltraTabPageControl14.Controls.Add(Me.pbs086)
        Me.UltraTabPageControl14.Controls.Add(Me.bs086)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel357)
        Me.UltraTabPageControl14.Controls.Add(Me.pbs085)
        Me.UltraTabPageControl14.Controls.Add(Me.bs085)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel358)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel359)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel360)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel361)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel362)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel363)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel364)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel365)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel366)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel367)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel368)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel369)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel370)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel371)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel372)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel373)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel374)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel375)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel376)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel377)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel378)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel379)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel380)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel381)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel382)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel383)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel384)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel385)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel386)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel387)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel388)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel389)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel390)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel391)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel392)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel393)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel394)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel395)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel396)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel397)
        Me.UltraTabPageControl14.Controls.Add(Me.UltraLabel398)
        Me.UltraTabPageControl14.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl14.Name = "UltraTabPageControl14"
        Me.UltraTabPageControl14.Size = New System.Drawing.Size(998, 585)
        Appearance940.TextHAlignAsString = "Center"
        Appearance940.TextVAlignAsString = "Middle"
        Me.UltraLabel926.Appearance = Appearance940
        Me.UltraLabel926.Location = New System.Drawing.Point(832, 9)
        Me.UltraLabel926.Name = "UltraLabel926"
        Me.UltraLabel926.Size = New System.Drawing.Size(152, 20)
        Me.UltraLabel926.TabIndex = 234
        Me.UltraLabel926.Text = "ТЕКОВНА"
        Appearance941.TextHAlignAsString = "Center"
        Appearance941.TextVAlignAsString = "Middle"
        Me.UltraLabel927.Appearance = Appearance941
        Me.UltraLabel927.Location = New System.Drawing.Point(627, 9)
        Me.UltraLabel927.Name = "UltraLabel927"
        Me.UltraLabel927.Size = New System.Drawing.Size(152, 20)
        Me.UltraLabel927.TabIndex = 233
        Me.UltraLabel927.Text = "ПРЕТХОДНА"
        Me.pbs105.Location = New System.Drawing.Point(627, 556)
        Me.pbs105.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs105.Name = "pbs105"
        Me.pbs105.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbs105.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs105.Size = New System.Drawing.Size(152, 21)
        Me.pbs105.TabIndex = 20
        Me.bs105.Location = New System.Drawing.Point(832, 556)
        Me.bs105.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs105.Name = "bs105"
        Me.bs105.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bs105.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs105.Size = New System.Drawing.Size(152, 21)
        Me.bs105.TabIndex = 41
        Me.pbs104.Location = New System.Drawing.Point(627, 529)
        Me.pbs104.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs104.Name = "pbs104"
        Me.pbs104.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbs104.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs104.Size = New System.Drawing.Size(152, 21)
        Me.pbs104.TabIndex = 19
        Me.bs104.Location = New System.Drawing.Point(832, 529)
        Me.bs104.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs104.Name = "bs104"
        Me.bs104.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bs104.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs104.Size = New System.Drawing.Size(152, 21)
        Me.bs104.TabIndex = 40
        Me.pbs103.Location = New System.Drawing.Point(627, 502)
        Me.pbs103.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbs103.Name = "pbs103"
        Me.pbs103.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbs103.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs103.Size = New System.Drawing.Size(152, 21)
        Me.pbs103.TabIndex = 18
        Me.bs103.Location = New System.Drawing.Point(832, 502)
        Me.bs103.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bs103.Name = "bs103"
        Me.bs103.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bs103.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs103.Size = New System.Drawing.Size(152, 21)
        Me.bs103.TabIndex = 39
    End Sub

End Class
