Partial Class Fin_Bilans_TP_PrihodiRashodi
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance2263 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2264 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2265 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2266 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2267 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2268 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2269 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2270 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2271 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2272 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2273 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2274 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2275 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2276 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2277 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2278 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2279 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2280 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2281 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2282 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2283 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2284 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2285 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2286 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2287 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2288 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2289 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2290 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2291 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2292 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2293 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2294 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2295 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2296 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2297 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2298 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2299 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2300 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2301 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2302 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2303 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2304 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2305 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2306 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2307 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        a06.Location = New System.Drawing.Point(742, 159)
        Me.a06.MaskInput = "nnn,nnn,nnn"
        Me.a06.Name = "a06"
        Me.a06.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a06.Size = New System.Drawing.Size(137, 24)
        Me.a06.TabIndex = 1
        a02.Location = New System.Drawing.Point(742, 43)
        Me.a02.MaskInput = "nnn,nnn,nnn"
        Me.a02.Name = "a02"
        Me.a02.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.a02.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a02.Size = New System.Drawing.Size(137, 24)
        Me.a02.TabIndex = 1
        a13.Location = New System.Drawing.Point(742, 362)
        Me.a13.MaskInput = "nnn,nnn,nnn"
        Me.a13.Name = "a13"
        Me.a13.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a13.Size = New System.Drawing.Size(137, 24)
        Me.a13.TabIndex = 1
        a09.Location = New System.Drawing.Point(742, 246)
        Me.a09.MaskInput = "nnn,nnn,nnn"
        Me.a09.Name = "a09"
        Me.a09.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a09.Size = New System.Drawing.Size(137, 24)
        Me.a09.TabIndex = 1
        a05.Location = New System.Drawing.Point(742, 130)
        Me.a05.MaskInput = "nnn,nnn,nnn"
        Me.a05.Name = "a05"
        Me.a05.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a05.Size = New System.Drawing.Size(137, 24)
        Me.a05.TabIndex = 1
        a01.Location = New System.Drawing.Point(742, 14)
        Me.a01.MaskInput = "nnn,nnn,nnn"
        Me.a01.Name = "a01"
        Me.a01.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.a01.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a01.Size = New System.Drawing.Size(137, 24)
        Me.a01.TabIndex = 1
        Appearance2263.TextVAlignAsString = "Middle"
        Me.UltraLabel35.Appearance = Appearance2263
        Me.UltraLabel35.Location = New System.Drawing.Point(708, 478)
        Me.UltraLabel35.Name = "UltraLabel35"
        Me.UltraLabel35.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel35.TabIndex = 0
        Me.UltraLabel35.Text = " 17 "
        Appearance2264.TextVAlignAsString = "Middle"
        Me.UltraLabel36.Appearance = Appearance2264
        Me.UltraLabel36.Location = New System.Drawing.Point(708, 449)
        Me.UltraLabel36.Name = "UltraLabel36"
        Me.UltraLabel36.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel36.TabIndex = 0
        Me.UltraLabel36.Text = " 16"
        Appearance2265.TextVAlignAsString = "Middle"
        Me.UltraLabel40.Appearance = Appearance2265
        Me.UltraLabel40.Location = New System.Drawing.Point(708, 333)
        Me.UltraLabel40.Name = "UltraLabel40"
        Me.UltraLabel40.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel40.TabIndex = 0
        Me.UltraLabel40.Text = " 12"
        Appearance2266.TextVAlignAsString = "Middle"
        Me.UltraLabel46.Appearance = Appearance2266
        Me.UltraLabel46.Location = New System.Drawing.Point(708, 217)
        Me.UltraLabel46.Name = "UltraLabel46"
        Me.UltraLabel46.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel46.TabIndex = 0
        Me.UltraLabel46.Text = " 8"
        Appearance2267.TextVAlignAsString = "Middle"
        Me.UltraLabel52.Appearance = Appearance2267
        Me.UltraLabel52.Location = New System.Drawing.Point(708, 101)
        Me.UltraLabel52.Name = "UltraLabel52"
        Me.UltraLabel52.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel52.TabIndex = 0
        Me.UltraLabel52.Text = " 4"
        Appearance2268.TextVAlignAsString = "Middle"
        Me.UltraLabel69.Appearance = Appearance2268
        Me.UltraLabel69.Location = New System.Drawing.Point(708, 420)
        Me.UltraLabel69.Name = "UltraLabel69"
        Me.UltraLabel69.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel69.TabIndex = 0
        Me.UltraLabel69.Text = " 15"
        Appearance2269.TextVAlignAsString = "Middle"
        Me.UltraLabel70.Appearance = Appearance2269
        Me.UltraLabel70.Location = New System.Drawing.Point(708, 304)
        Me.UltraLabel70.Name = "UltraLabel70"
        Me.UltraLabel70.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel70.TabIndex = 0
        Me.UltraLabel70.Text = " 11"
        Appearance2270.TextVAlignAsString = "Middle"
        Me.UltraLabel71.Appearance = Appearance2270
        Me.UltraLabel71.Location = New System.Drawing.Point(708, 188)
        Me.UltraLabel71.Name = "UltraLabel71"
        Me.UltraLabel71.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel71.TabIndex = 0
        Me.UltraLabel71.Text = " 7"
        Appearance2271.TextVAlignAsString = "Middle"
        Me.UltraLabel72.Appearance = Appearance2271
        Me.UltraLabel72.Location = New System.Drawing.Point(708, 72)
        Me.UltraLabel72.Name = "UltraLabel72"
        Me.UltraLabel72.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel72.TabIndex = 0
        Me.UltraLabel72.Text = " 3"
        Appearance2272.TextVAlignAsString = "Middle"
        Me.UltraLabel74.Appearance = Appearance2272
        Me.UltraLabel74.Location = New System.Drawing.Point(708, 391)
        Me.UltraLabel74.Name = "UltraLabel74"
        Me.UltraLabel74.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel74.TabIndex = 0
        Me.UltraLabel74.Text = " 14"
        Appearance2273.TextVAlignAsString = "Middle"
        Me.UltraLabel75.Appearance = Appearance2273
        Me.UltraLabel75.Location = New System.Drawing.Point(708, 275)
        Me.UltraLabel75.Name = "UltraLabel75"
        Me.UltraLabel75.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel75.TabIndex = 0
        Me.UltraLabel75.Text = " 10"
        Appearance2274.TextVAlignAsString = "Middle"
        Me.UltraLabel78.Appearance = Appearance2274
        Me.UltraLabel78.Location = New System.Drawing.Point(708, 159)
        Me.UltraLabel78.Name = "UltraLabel78"
        Me.UltraLabel78.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel78.TabIndex = 0
        Me.UltraLabel78.Text = " 6"
        Appearance2275.TextVAlignAsString = "Middle"
        Me.UltraLabel79.Appearance = Appearance2275
        Me.UltraLabel79.Location = New System.Drawing.Point(708, 43)
        Me.UltraLabel79.Name = "UltraLabel79"
        Me.UltraLabel79.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel79.TabIndex = 0
        Me.UltraLabel79.Text = " 2"
        Appearance2276.TextVAlignAsString = "Middle"
        Me.UltraLabel82.Appearance = Appearance2276
        Me.UltraLabel82.Location = New System.Drawing.Point(708, 362)
        Me.UltraLabel82.Name = "UltraLabel82"
        Me.UltraLabel82.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel82.TabIndex = 0
        Me.UltraLabel82.Text = " 13"
        Appearance2277.TextVAlignAsString = "Middle"
        Me.UltraLabel83.Appearance = Appearance2277
        Me.UltraLabel83.Location = New System.Drawing.Point(708, 246)
        Me.UltraLabel83.Name = "UltraLabel83"
        Me.UltraLabel83.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel83.TabIndex = 0
        Me.UltraLabel83.Text = " 9"
        Appearance2278.TextVAlignAsString = "Middle"
        Me.UltraLabel84.Appearance = Appearance2278
        Me.UltraLabel84.Location = New System.Drawing.Point(708, 130)
        Me.UltraLabel84.Name = "UltraLabel84"
        Me.UltraLabel84.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel84.TabIndex = 0
        Me.UltraLabel84.Text = " 5"
        Appearance2279.TextVAlignAsString = "Middle"
        Me.UltraLabel86.Appearance = Appearance2279
        Me.UltraLabel86.Location = New System.Drawing.Point(708, 14)
        Me.UltraLabel86.Name = "UltraLabel86"
        Me.UltraLabel86.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel86.TabIndex = 0
        Me.UltraLabel86.Text = " 1"
        Appearance2280.TextVAlignAsString = "Middle"
        Me.UltraLabel87.Appearance = Appearance2280
        Me.UltraLabel87.Location = New System.Drawing.Point(11, 478)
        Me.UltraLabel87.Name = "UltraLabel87"
        Me.UltraLabel87.Size = New System.Drawing.Size(691, 23)
        Me.UltraLabel87.TabIndex = 0
        Me.UltraLabel87.Text = " Трошоци за користење и одржување на автомобили и други средства за превоз на обв" & _
            "рзникот,"
        Appearance2281.TextVAlignAsString = "Middle"
        Me.UltraLabel88.Appearance = Appearance2281
        Me.UltraLabel88.Location = New System.Drawing.Point(11, 449)
        Me.UltraLabel88.Name = "UltraLabel88"
        Me.UltraLabel88.Size = New System.Drawing.Size(691, 23)
        Me.UltraLabel88.TabIndex = 0
        Me.UltraLabel88.Text = " Трошоци за репрезентација (гоштевање, подароци, одмор, спорт, рекреација и разоно" & _
            "да)"
        Appearance2282.TextVAlignAsString = "Middle"
        Me.UltraLabel89.Appearance = Appearance2282
        Me.UltraLabel89.Location = New System.Drawing.Point(11, 333)
        Me.UltraLabel89.Name = "UltraLabel89"
        Me.UltraLabel89.Size = New System.Drawing.Size(691, 23)
        Me.UltraLabel89.TabIndex = 0
        Me.UltraLabel89.Text = " Трошоци по основ на камата по кредити за набавка на патнички автомобили"
        Appearance2283.TextVAlignAsString = "Middle"
        Me.UltraLabel91.Appearance = Appearance2283
        Me.UltraLabel91.Location = New System.Drawing.Point(11, 217)
        Me.UltraLabel91.Name = "UltraLabel91"
        Me.UltraLabel91.Size = New System.Drawing.Size(691, 23)
        Me.UltraLabel91.TabIndex = 0
        Me.UltraLabel91.Text = " Дел од амортизација по функционална метода над 10%"
        Appearance2284.TextVAlignAsString = "Middle"
        Me.UltraLabel92.Appearance = Appearance2284
        Me.UltraLabel92.Location = New System.Drawing.Point(11, 101)
        Me.UltraLabel92.Name = "UltraLabel92"
        Me.UltraLabel92.Size = New System.Drawing.Size(691, 23)
        Me.UltraLabel92.TabIndex = 0
        Me.UltraLabel92.Text = " Трошоци на материјалите и набавната вредност на продадената трговска стока над и" & _
            "зносот"
        Appearance2285.TextVAlignAsString = "Middle"
        Me.UltraLabel95.Appearance = Appearance2285
        Me.UltraLabel95.Location = New System.Drawing.Point(11, 420)
        Me.UltraLabel95.Name = "UltraLabel95"
        Me.UltraLabel95.Size = New System.Drawing.Size(691, 23)
        Me.UltraLabel95.TabIndex = 0
        Me.UltraLabel95.Text = " Парични казни, пенали и затезни камати за ненавремено платени јавни давачки"
        Appearance2286.TextVAlignAsString = "Middle"
        Me.UltraLabel96.Appearance = Appearance2286
        Me.UltraLabel96.Location = New System.Drawing.Point(11, 304)
        Me.UltraLabel96.Name = "UltraLabel96"
        Me.UltraLabel96.Size = New System.Drawing.Size(691, 23)
        Me.UltraLabel96.TabIndex = 0
        Me.UltraLabel96.Text = " Трошоци по основ на организирана исхрана и превоз до и од работа и други надоме" & _
            "стоци над"
        Appearance2287.TextVAlignAsString = "Middle"
        Me.UltraLabel99.Appearance = Appearance2287
        Me.UltraLabel99.Location = New System.Drawing.Point(11, 188)
        Me.UltraLabel99.Name = "UltraLabel99"
        Me.UltraLabel99.Size = New System.Drawing.Size(691, 23)
        Me.UltraLabel99.TabIndex = 0
        Me.UltraLabel99.Text = " Преостаната сегашна вредност на основните средства кои не се користат, а се аморт" & _
            "изираат во целост"
        Appearance2288.TextVAlignAsString = "Middle"
        Me.UltraLabel100.Appearance = Appearance2288
        Me.UltraLabel100.Location = New System.Drawing.Point(11, 72)
        Me.UltraLabel100.Name = "UltraLabel100"
        Me.UltraLabel100.Size = New System.Drawing.Size(691, 23)
        Me.UltraLabel100.TabIndex = 0
        Me.UltraLabel100.Text = " РАСХОДИ ШТО НЕ СЕ ПРИЗНАВААТ ЗА ДАНОЧНИ ЦЕЛИ"
        Appearance2289.TextVAlignAsString = "Middle"
        Me.UltraLabel103.Appearance = Appearance2289
        Me.UltraLabel103.Location = New System.Drawing.Point(11, 391)
        Me.UltraLabel103.Name = "UltraLabel103"
        Me.UltraLabel103.Size = New System.Drawing.Size(691, 23)
        Me.UltraLabel103.TabIndex = 0
        Me.UltraLabel103.Text = " Трошоци за економска пропаганда кои не се во функција на унапредување на дејноста"
        Appearance2290.TextVAlignAsString = "Middle"
        Me.UltraLabel104.Appearance = Appearance2290
        Me.UltraLabel104.Location = New System.Drawing.Point(11, 275)
        Me.UltraLabel104.Name = "UltraLabel104"
        Me.UltraLabel104.Size = New System.Drawing.Size(691, 23)
        Me.UltraLabel104.TabIndex = 0
        Me.UltraLabel104.Text = " Премии за осигурувања кои не се признаваат"
        Appearance2291.TextVAlignAsString = "Middle"
        Me.UltraLabel105.Appearance = Appearance2291
        Me.UltraLabel105.Location = New System.Drawing.Point(11, 159)
        Me.UltraLabel105.Name = "UltraLabel105"
        Me.UltraLabel105.Size = New System.Drawing.Size(691, 23)
        Me.UltraLabel105.TabIndex = 0
        Me.UltraLabel105.Text = " Амортизација над износот утврден со примена на амортизационите стапки пропишани"
        Appearance2292.TextVAlignAsString = "Middle"
        Me.UltraLabel106.Appearance = Appearance2292
        Me.UltraLabel106.Location = New System.Drawing.Point(11, 43)
        Me.UltraLabel106.Name = "UltraLabel106"
        Me.UltraLabel106.Size = New System.Drawing.Size(691, 23)
        Me.UltraLabel106.TabIndex = 0
        Me.UltraLabel106.Text = " ЗАГУБА ПРЕД ОДАНОЧУВАЊЕ"
        Appearance2293.TextVAlignAsString = "Middle"
        Me.UltraLabel107.Appearance = Appearance2293
        Me.UltraLabel107.Location = New System.Drawing.Point(11, 362)
        Me.UltraLabel107.Name = "UltraLabel107"
        Me.UltraLabel107.Size = New System.Drawing.Size(691, 23)
        Me.UltraLabel107.TabIndex = 0
        Me.UltraLabel107.Text = " Трошоци за користење на сопствен автомобил за службени цели од лицата вработени " & _
            "кај"
        Appearance2294.TextVAlignAsString = "Middle"
        Me.UltraLabel108.Appearance = Appearance2294
        Me.UltraLabel108.Location = New System.Drawing.Point(11, 246)
        Me.UltraLabel108.Name = "UltraLabel108"
        Me.UltraLabel108.Size = New System.Drawing.Size(691, 23)
        Me.UltraLabel108.TabIndex = 0
        Me.UltraLabel108.Text = " Дел од камата по кредити земени од доверители со статус на поврзани лица над изно" & _
            "сот"
        Appearance2295.TextVAlignAsString = "Middle"
        Me.UltraLabel109.Appearance = Appearance2295
        Me.UltraLabel109.Location = New System.Drawing.Point(11, 130)
        Me.UltraLabel109.Name = "UltraLabel109"
        Me.UltraLabel109.Size = New System.Drawing.Size(691, 23)
        Me.UltraLabel109.TabIndex = 0
        Me.UltraLabel109.Text = " Износ утврден како разлика помеѓу пазарната цена и трансферната цена кај поврзани" & _
            " лица"
        Appearance2296.TextVAlignAsString = "Middle"
        Me.UltraLabel110.Appearance = Appearance2296
        Me.UltraLabel110.Location = New System.Drawing.Point(11, 14)
        Me.UltraLabel110.Name = "UltraLabel110"
        Me.UltraLabel110.Size = New System.Drawing.Size(691, 23)
        Me.UltraLabel110.TabIndex = 0
        Me.UltraLabel110.Text = "НЕТО-ПРИХОД ПРЕД ОДАНОЧУВАЊЕ"
        Me.UltraTabPageControl7.Controls.Add(Me.txt_oslob)
        Me.UltraTabPageControl7.Controls.Add(Me.a32)
        Me.UltraTabPageControl7.Controls.Add(Me.a28)
        Me.UltraTabPageControl7.Controls.Add(Me.a24)
        Me.UltraTabPageControl7.Controls.Add(Me.a21)
        Me.UltraTabPageControl7.Controls.Add(Me.a31)
        Me.UltraTabPageControl7.Controls.Add(Me.a27)
        Me.UltraTabPageControl7.Controls.Add(Me.a23)
        Me.UltraTabPageControl7.Controls.Add(Me.a20)
        Me.UltraTabPageControl7.Controls.Add(Me.a30)
        Me.UltraTabPageControl7.Controls.Add(Me.a26)
        Me.UltraTabPageControl7.Controls.Add(Me.a22a)
        Me.UltraTabPageControl7.Controls.Add(Me.a19)
        Me.UltraTabPageControl7.Controls.Add(Me.a29)
        Me.UltraTabPageControl7.Controls.Add(Me.a25)
        Me.UltraTabPageControl7.Controls.Add(Me.a22)
        Me.UltraTabPageControl7.Controls.Add(Me.a18)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel112)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel113)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel114)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel115)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel116)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel117)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel118)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel119)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel120)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel121)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel122)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel123)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel124)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel125)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel126)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel127)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel129)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel130)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel131)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel132)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel133)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel134)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel147)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel135)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel136)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel137)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel138)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel139)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel140)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel141)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel142)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel143)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel144)
        Me.UltraTabPageControl7.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl7.Name = "UltraTabPageControl7"
        Me.UltraTabPageControl7.Size = New System.Drawing.Size(895, 525)
        txt_oslob.Location = New System.Drawing.Point(578, 191)
        Me.txt_oslob.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.txt_oslob.Name = "txt_oslob"
        Me.txt_oslob.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_oslob.Size = New System.Drawing.Size(123, 24)
        Me.txt_oslob.TabIndex = 53
        a32.Location = New System.Drawing.Point(741, 453)
        Me.a32.MaskInput = "-nnn,nnn,nnn"
        Me.a32.Name = "a32"
        Me.a32.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a32.Size = New System.Drawing.Size(137, 24)
        Me.a32.TabIndex = 40
        a28.Location = New System.Drawing.Point(741, 337)
        Me.a28.MaskInput = "-nnn,nnn,nnn"
        Me.a28.Name = "a28"
        Me.a28.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a28.Size = New System.Drawing.Size(137, 24)
        Me.a28.TabIndex = 43
        a24.Location = New System.Drawing.Point(741, 221)
        Me.a24.MaskInput = "-nnn,nnn,nnn"
        Me.a24.Name = "a24"
        Me.a24.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a24.Size = New System.Drawing.Size(137, 24)
        Me.a24.TabIndex = 42
        a21.Location = New System.Drawing.Point(741, 105)
        Me.a21.MaskInput = "-nnn,nnn,nnn"
        Me.a21.Name = "a21"
        Me.a21.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a21.Size = New System.Drawing.Size(137, 24)
        Me.a21.TabIndex = 37
        a31.Location = New System.Drawing.Point(741, 424)
        Me.a31.MaskInput = "-nnn,nnn,nnn"
        Me.a31.Name = "a31"
        Me.a31.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a31.Size = New System.Drawing.Size(137, 24)
        Me.a31.TabIndex = 36
        a27.Location = New System.Drawing.Point(741, 308)
        Me.a27.MaskInput = "-nnn,nnn,nnn"
        Me.a27.Name = "a27"
        Me.a27.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a27.Size = New System.Drawing.Size(137, 24)
        Me.a27.TabIndex = 39
        a23.Location = New System.Drawing.Point(741, 192)
        Me.a23.MaskInput = "-nnn,nnn,nnn"
        Me.a23.Name = "a23"
        Me.a23.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a23.Size = New System.Drawing.Size(137, 24)
        Me.a23.TabIndex = 38
        a20.Location = New System.Drawing.Point(741, 76)
        Me.a20.MaskInput = "-nnn,nnn,nnn"
        Me.a20.Name = "a20"
        Me.a20.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a20.Size = New System.Drawing.Size(137, 24)
        Me.a20.TabIndex = 50
        a30.Location = New System.Drawing.Point(741, 395)
        Me.a30.MaskInput = "-nnn,nnn,nnn"
        Me.a30.Name = "a30"
        Me.a30.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a30.Size = New System.Drawing.Size(137, 24)
        Me.a30.TabIndex = 49
        a26.Location = New System.Drawing.Point(741, 279)
        Me.a26.MaskInput = "-nnn,nnn,nnn"
        Me.a26.Name = "a26"
        Me.a26.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a26.Size = New System.Drawing.Size(137, 24)
        Me.a26.TabIndex = 52
        a22a.Location = New System.Drawing.Point(741, 163)
        Me.a22a.MaskInput = "-nnn,nnn,nnn"
        Me.a22a.Name = "a22a"
        Me.a22a.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a22a.Size = New System.Drawing.Size(137, 24)
        Me.a22a.TabIndex = 51
        a19.Location = New System.Drawing.Point(741, 47)
        Me.a19.MaskInput = "-nnn,nnn,nnn"
        Me.a19.Name = "a19"
        Me.a19.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a19.Size = New System.Drawing.Size(137, 24)
        Me.a19.TabIndex = 48
        a29.Location = New System.Drawing.Point(741, 366)
        Me.a29.MaskInput = "-nnn,nnn,nnn"
        Me.a29.Name = "a29"
        Me.a29.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a29.Size = New System.Drawing.Size(137, 24)
        Me.a29.TabIndex = 45
        a25.Location = New System.Drawing.Point(741, 250)
        Me.a25.MaskInput = "-nnn,nnn,nnn"
        Me.a25.Name = "a25"
        Me.a25.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a25.Size = New System.Drawing.Size(137, 24)
        Me.a25.TabIndex = 44
        a22.Location = New System.Drawing.Point(741, 134)
        Me.a22.MaskInput = "-nnn,nnn,nnn"
        Me.a22.Name = "a22"
        Me.a22.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a22.Size = New System.Drawing.Size(137, 24)
        Me.a22.TabIndex = 47
        a18.Location = New System.Drawing.Point(741, 18)
        Me.a18.MaskInput = "-nnn,nnn,nnn"
        Me.a18.Name = "a18"
        Me.a18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a18.Size = New System.Drawing.Size(137, 24)
        Me.a18.TabIndex = 46
        Appearance2297.TextVAlignAsString = "Middle"
        Me.UltraLabel112.Appearance = Appearance2297
        Me.UltraLabel112.Location = New System.Drawing.Point(707, 453)
        Me.UltraLabel112.Name = "UltraLabel112"
        Me.UltraLabel112.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel112.TabIndex = 27
        Me.UltraLabel112.Text = "32"
        Appearance2298.TextVAlignAsString = "Middle"
        Me.UltraLabel113.Appearance = Appearance2298
        Me.UltraLabel113.Location = New System.Drawing.Point(707, 337)
        Me.UltraLabel113.Name = "UltraLabel113"
        Me.UltraLabel113.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel113.TabIndex = 28
        Me.UltraLabel113.Text = "28"
        Appearance2299.TextVAlignAsString = "Middle"
        Me.UltraLabel114.Appearance = Appearance2299
        Me.UltraLabel114.Location = New System.Drawing.Point(707, 221)
        Me.UltraLabel114.Name = "UltraLabel114"
        Me.UltraLabel114.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel114.TabIndex = 31
        Me.UltraLabel114.Text = " 24"
        Appearance2300.TextVAlignAsString = "Middle"
        Me.UltraLabel115.Appearance = Appearance2300
        Me.UltraLabel115.Location = New System.Drawing.Point(707, 105)
        Me.UltraLabel115.Name = "UltraLabel115"
        Me.UltraLabel115.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel115.TabIndex = 34
        Me.UltraLabel115.Text = " 21"
        Appearance2301.TextVAlignAsString = "Middle"
        Me.UltraLabel116.Appearance = Appearance2301
        Me.UltraLabel116.Location = New System.Drawing.Point(707, 424)
        Me.UltraLabel116.Name = "UltraLabel116"
        Me.UltraLabel116.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel116.TabIndex = 35
        Me.UltraLabel116.Text = "31"
        Appearance2302.TextVAlignAsString = "Middle"
        Me.UltraLabel117.Appearance = Appearance2302
        Me.UltraLabel117.Location = New System.Drawing.Point(707, 308)
        Me.UltraLabel117.Name = "UltraLabel117"
        Me.UltraLabel117.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel117.TabIndex = 32
        Me.UltraLabel117.Text = "27"
        Appearance2303.TextVAlignAsString = "Middle"
        Me.UltraLabel118.Appearance = Appearance2303
        Me.UltraLabel118.Location = New System.Drawing.Point(707, 192)
        Me.UltraLabel118.Name = "UltraLabel118"
        Me.UltraLabel118.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel118.TabIndex = 33
        Me.UltraLabel118.Text = " 23"
        Appearance2304.TextVAlignAsString = "Middle"
        Me.UltraLabel119.Appearance = Appearance2304
        Me.UltraLabel119.Location = New System.Drawing.Point(707, 76)
        Me.UltraLabel119.Name = "UltraLabel119"
        Me.UltraLabel119.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel119.TabIndex = 29
        Me.UltraLabel119.Text = " 20 "
        Appearance2305.TextVAlignAsString = "Middle"
        Me.UltraLabel120.Appearance = Appearance2305
        Me.UltraLabel120.Location = New System.Drawing.Point(707, 395)
        Me.UltraLabel120.Name = "UltraLabel120"
        Me.UltraLabel120.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel120.TabIndex = 9
        Me.UltraLabel120.Text = "30"
        Appearance2306.TextVAlignAsString = "Middle"
        Me.UltraLabel121.Appearance = Appearance2306
        Me.UltraLabel121.Location = New System.Drawing.Point(707, 279)
        Me.UltraLabel121.Name = "UltraLabel121"
        Me.UltraLabel121.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel121.TabIndex = 8
        Me.UltraLabel121.Text = "26"
        Appearance2307.TextVAlignAsString = "Middle"
        Me.UltraLabel122.Appearance = Appearance2307
        Me.UltraLabel122.Location = New System.Drawing.Point(707, 163)
        Me.UltraLabel122.Name = "UltraLabel122"
    End Sub

End Class
