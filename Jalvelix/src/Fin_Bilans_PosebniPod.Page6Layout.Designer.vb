Partial Class Fin_Bilans_PosebniPod
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim Appearance197 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance198 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance199 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance200 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance201 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance202 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance221 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance223 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance225 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance227 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance229 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance231 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance233 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance235 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance236 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance237 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance238 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance239 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance240 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance241 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance242 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance243 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance244 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance245 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance246 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance247 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance248 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance249 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance250 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance251 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance252 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance253 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance254 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance255 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance256 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance257 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance258 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance259 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance260 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance261 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance262 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance263 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance264 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance265 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance266 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance267 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance268 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance269 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        UltraLabel595.TabIndex = 215
        UltraLabel595.Text = "684"
        Appearance197.TextHAlignAsString = "Left"
        Appearance197.TextVAlignAsString = "Middle"
        UltraLabel597.Appearance = Appearance197
        UltraLabel597.Location = New System.Drawing.Point(780, 280)
        UltraLabel597.Name = "UltraLabel597"
        UltraLabel597.Size = New System.Drawing.Size(35, 20)
        UltraLabel597.TabIndex = 221
        UltraLabel597.Text = "691"
        Appearance198.TextHAlignAsString = "Left"
        Appearance198.TextVAlignAsString = "Middle"
        UltraLabel599.Appearance = Appearance198
        UltraLabel599.Location = New System.Drawing.Point(778, 72)
        UltraLabel599.Name = "UltraLabel599"
        UltraLabel599.Size = New System.Drawing.Size(35, 20)
        UltraLabel599.TabIndex = 219
        UltraLabel599.Text = "683"
        Appearance199.TextHAlignAsString = "Left"
        Appearance199.TextVAlignAsString = "Middle"
        UltraLabel601.Appearance = Appearance199
        UltraLabel601.Location = New System.Drawing.Point(780, 254)
        UltraLabel601.Name = "UltraLabel601"
        UltraLabel601.Size = New System.Drawing.Size(35, 20)
        UltraLabel601.TabIndex = 209
        UltraLabel601.Text = "690"
        Appearance200.TextHAlignAsString = "Left"
        Appearance200.TextVAlignAsString = "Middle"
        UltraLabel602.Appearance = Appearance200
        UltraLabel602.Location = New System.Drawing.Point(778, 46)
        UltraLabel602.Name = "UltraLabel602"
        UltraLabel602.Size = New System.Drawing.Size(35, 20)
        UltraLabel602.TabIndex = 208
        UltraLabel602.Text = "682"
        Appearance201.TextHAlignAsString = "Left"
        Appearance201.TextVAlignAsString = "Middle"
        UltraLabel604.Appearance = Appearance201
        UltraLabel604.Location = New System.Drawing.Point(780, 228)
        UltraLabel604.Name = "UltraLabel604"
        UltraLabel604.Size = New System.Drawing.Size(35, 20)
        UltraLabel604.TabIndex = 210
        UltraLabel604.Text = "689"
        Appearance202.TextHAlignAsString = "Left"
        Appearance202.TextVAlignAsString = "Middle"
        UltraLabel606.Appearance = Appearance202
        UltraLabel606.Location = New System.Drawing.Point(778, 20)
        UltraLabel606.Name = "UltraLabel606"
        UltraLabel606.Size = New System.Drawing.Size(35, 20)
        UltraLabel606.TabIndex = 212
        UltraLabel606.Text = "681"
        UltraTabPageControl21.Controls.Add(Me.UltraLabel243)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel244)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel246)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel247)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel250)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel252)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel254)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel257)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel258)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel259)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel260)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel262)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel264)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel266)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel108)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel109)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel110)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel111)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel112)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel113)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel114)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel115)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel116)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel117)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel118)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel119)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel120)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel123)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel124)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel125)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel126)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel127)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel128)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel129)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel130)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel233)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel234)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel236)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel237)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel238)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel239)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel242)
        UltraTabPageControl21.Controls.Add(Me.pp722)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel788)
        UltraTabPageControl21.Controls.Add(Me.pp721)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel839)
        UltraTabPageControl21.Controls.Add(Me.pp720)
        UltraTabPageControl21.Controls.Add(Me.pp719)
        UltraTabPageControl21.Controls.Add(Me.pp718)
        UltraTabPageControl21.Controls.Add(Me.pp717)
        UltraTabPageControl21.Controls.Add(Me.pp716)
        UltraTabPageControl21.Controls.Add(Me.pp715)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel617)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel647)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel830)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel832)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel834)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel836)
        UltraTabPageControl21.Controls.Add(Me.pp714)
        UltraTabPageControl21.Controls.Add(Me.pp713)
        UltraTabPageControl21.Controls.Add(Me.pp712)
        UltraTabPageControl21.Controls.Add(Me.pp711)
        UltraTabPageControl21.Controls.Add(Me.pp710)
        UltraTabPageControl21.Controls.Add(Me.pp709)
        UltraTabPageControl21.Controls.Add(Me.pp708)
        UltraTabPageControl21.Controls.Add(Me.pp707)
        UltraTabPageControl21.Controls.Add(Me.pp706)
        UltraTabPageControl21.Controls.Add(Me.pp705)
        UltraTabPageControl21.Controls.Add(Me.pp704)
        UltraTabPageControl21.Controls.Add(Me.pp703)
        UltraTabPageControl21.Controls.Add(Me.pp702)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel621)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel629)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel639)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel643)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel648)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel650)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel651)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel653)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel655)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel657)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel658)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel660)
        UltraTabPageControl21.Controls.Add(Me.UltraLabel662)
        UltraTabPageControl21.Location = New System.Drawing.Point(-10000, -10000)
        UltraTabPageControl21.Name = "UltraTabPageControl21"
        UltraTabPageControl21.Size = New System.Drawing.Size(984, 582)
        Appearance221.TextHAlignAsString = "Left"
        Appearance221.TextVAlignAsString = "Middle"
        UltraLabel243.Appearance = Appearance221
        UltraLabel243.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UltraLabel243.Location = New System.Drawing.Point(620, 162)
        UltraLabel243.Name = "UltraLabel243"
        UltraLabel243.Size = New System.Drawing.Size(156, 20)
        UltraLabel243.TabIndex = 396
        UltraLabel243.Text = "7672xx"
        Appearance223.TextHAlignAsString = "Left"
        Appearance223.TextVAlignAsString = "Middle"
        UltraLabel244.Appearance = Appearance223
        UltraLabel244.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UltraLabel244.Location = New System.Drawing.Point(620, 135)
        UltraLabel244.Name = "UltraLabel244"
        UltraLabel244.Size = New System.Drawing.Size(156, 20)
        UltraLabel244.TabIndex = 395
        UltraLabel244.Text = "7671xx"
        Appearance225.TextHAlignAsString = "Left"
        Appearance225.TextVAlignAsString = "Middle"
        UltraLabel246.Appearance = Appearance225
        UltraLabel246.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UltraLabel246.Location = New System.Drawing.Point(620, 108)
        UltraLabel246.Name = "UltraLabel246"
        UltraLabel246.Size = New System.Drawing.Size(156, 20)
        UltraLabel246.TabIndex = 397
        UltraLabel246.Text = "7670xx"
        Appearance227.TextHAlignAsString = "Left"
        Appearance227.TextVAlignAsString = "Middle"
        UltraLabel247.Appearance = Appearance227
        UltraLabel247.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UltraLabel247.Location = New System.Drawing.Point(620, 82)
        UltraLabel247.Name = "UltraLabel247"
        UltraLabel247.Size = New System.Drawing.Size(156, 20)
        UltraLabel247.TabIndex = 399
        UltraLabel247.Text = "766"
        Appearance229.TextHAlignAsString = "Left"
        Appearance229.TextVAlignAsString = "Middle"
        UltraLabel250.Appearance = Appearance229
        UltraLabel250.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UltraLabel250.Location = New System.Drawing.Point(620, 56)
        UltraLabel250.Name = "UltraLabel250"
        UltraLabel250.Size = New System.Drawing.Size(156, 20)
        UltraLabel250.TabIndex = 391
        UltraLabel250.Text = "765"
        Appearance231.TextHAlignAsString = "Left"
        Appearance231.TextVAlignAsString = "Middle"
        UltraLabel252.Appearance = Appearance231
        UltraLabel252.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UltraLabel252.Location = New System.Drawing.Point(620, 30)
        UltraLabel252.Name = "UltraLabel252"
        UltraLabel252.Size = New System.Drawing.Size(156, 20)
        UltraLabel252.TabIndex = 389
        UltraLabel252.Text = "764"
        Appearance233.TextHAlignAsString = "Left"
        Appearance233.TextVAlignAsString = "Middle"
        UltraLabel254.Appearance = Appearance233
        UltraLabel254.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UltraLabel254.Location = New System.Drawing.Point(620, 4)
        UltraLabel254.Name = "UltraLabel254"
        UltraLabel254.Size = New System.Drawing.Size(156, 20)
        UltraLabel254.TabIndex = 390
        UltraLabel254.Text = "763"
        Appearance235.TextHAlignAsString = "Left"
        Appearance235.TextVAlignAsString = "Middle"
        UltraLabel257.Appearance = Appearance235
        UltraLabel257.Location = New System.Drawing.Point(8, 161)
        UltraLabel257.Name = "UltraLabel257"
        UltraLabel257.Size = New System.Drawing.Size(604, 20)
        UltraLabel257.TabIndex = 384
        UltraLabel257.Text = " Приходи по основ на донации и спонзорства  (< или = АОП 203 од БУ)"
        Appearance236.TextHAlignAsString = "Left"
        Appearance236.TextVAlignAsString = "Middle"
        UltraLabel258.Appearance = Appearance236
        UltraLabel258.Location = New System.Drawing.Point(8, 134)
        UltraLabel258.Name = "UltraLabel258"
        UltraLabel258.Size = New System.Drawing.Size(604, 20)
        UltraLabel258.TabIndex = 383
        UltraLabel258.Text = " Приходи од субвенции "
        Appearance237.TextHAlignAsString = "Left"
        Appearance237.TextVAlignAsString = "Middle"
        UltraLabel259.Appearance = Appearance237
        UltraLabel259.Location = New System.Drawing.Point(8, 107)
        UltraLabel259.Name = "UltraLabel259"
        UltraLabel259.Size = New System.Drawing.Size(604, 20)
        UltraLabel259.TabIndex = 385
        UltraLabel259.Text = " Приходи од премии, субвенции, дотации и донации  (< или = АОП 203 од БУ)"
        Appearance238.TextHAlignAsString = "Left"
        Appearance238.TextVAlignAsString = "Middle"
        UltraLabel260.Appearance = Appearance238
        UltraLabel260.Location = New System.Drawing.Point(8, 81)
        UltraLabel260.Name = "UltraLabel260"
        UltraLabel260.Size = New System.Drawing.Size(604, 20)
        UltraLabel260.TabIndex = 387
        UltraLabel260.Text = " Приходи врз основа на ефекти од договорена заштита од ризик "
        Appearance239.TextHAlignAsString = "Left"
        Appearance239.TextVAlignAsString = "Middle"
        UltraLabel262.Appearance = Appearance239
        UltraLabel262.Location = New System.Drawing.Point(8, 55)
        UltraLabel262.Name = "UltraLabel262"
        UltraLabel262.Size = New System.Drawing.Size(604, 20)
        UltraLabel262.TabIndex = 379
        UltraLabel262.Text = " Наплатени отпишани побарувања и приходи од отпис на обврски  "
        Appearance240.TextHAlignAsString = "Left"
        Appearance240.TextVAlignAsString = "Middle"
        UltraLabel264.Appearance = Appearance240
        UltraLabel264.Location = New System.Drawing.Point(8, 29)
        UltraLabel264.Name = "UltraLabel264"
        UltraLabel264.Size = New System.Drawing.Size(604, 20)
        UltraLabel264.TabIndex = 377
        UltraLabel264.Text = " Приходи од  вишоци "
        Appearance241.TextHAlignAsString = "Left"
        Appearance241.TextVAlignAsString = "Middle"
        UltraLabel266.Appearance = Appearance241
        UltraLabel266.Location = New System.Drawing.Point(8, 3)
        UltraLabel266.Name = "UltraLabel266"
        UltraLabel266.Size = New System.Drawing.Size(604, 20)
        UltraLabel266.TabIndex = 378
        UltraLabel266.Text = " Добивки од продажба на материјали"
        Appearance242.TextHAlignAsString = "Left"
        Appearance242.TextVAlignAsString = "Middle"
        UltraLabel108.Appearance = Appearance242
        UltraLabel108.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UltraLabel108.Location = New System.Drawing.Point(620, 524)
        UltraLabel108.Name = "UltraLabel108"
        UltraLabel108.Size = New System.Drawing.Size(156, 20)
        UltraLabel108.TabIndex = 375
        UltraLabel108.Text = "4005xx"
        Appearance243.TextHAlignAsString = "Left"
        Appearance243.TextVAlignAsString = "Middle"
        UltraLabel109.Appearance = Appearance243
        UltraLabel109.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UltraLabel109.Location = New System.Drawing.Point(618, 342)
        UltraLabel109.Name = "UltraLabel109"
        UltraLabel109.Size = New System.Drawing.Size(156, 20)
        UltraLabel109.TabIndex = 374
        UltraLabel109.Text = "7731xx + 7761xx"
        Appearance244.TextHAlignAsString = "Left"
        Appearance244.TextVAlignAsString = "Middle"
        UltraLabel110.Appearance = Appearance244
        UltraLabel110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UltraLabel110.Location = New System.Drawing.Point(620, 498)
        UltraLabel110.Name = "UltraLabel110"
        UltraLabel110.Size = New System.Drawing.Size(156, 20)
        UltraLabel110.TabIndex = 366
        UltraLabel110.Text = "4004xx"
        Appearance245.TextHAlignAsString = "Left"
        Appearance245.TextVAlignAsString = "Middle"
        UltraLabel111.Appearance = Appearance245
        UltraLabel111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UltraLabel111.Location = New System.Drawing.Point(618, 316)
        UltraLabel111.Name = "UltraLabel111"
        UltraLabel111.Size = New System.Drawing.Size(156, 20)
        UltraLabel111.TabIndex = 365
        UltraLabel111.Text = "7694xx"
        Appearance246.TextHAlignAsString = "Left"
        Appearance246.TextVAlignAsString = "Middle"
        UltraLabel112.Appearance = Appearance246
        UltraLabel112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UltraLabel112.Location = New System.Drawing.Point(620, 472)
        UltraLabel112.Name = "UltraLabel112"
        UltraLabel112.Size = New System.Drawing.Size(156, 20)
        UltraLabel112.TabIndex = 362
        UltraLabel112.Text = "4003xx"
        Appearance247.TextHAlignAsString = "Left"
        Appearance247.TextVAlignAsString = "Middle"
        UltraLabel113.Appearance = Appearance247
        UltraLabel113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UltraLabel113.Location = New System.Drawing.Point(618, 290)
        UltraLabel113.Name = "UltraLabel113"
        UltraLabel113.Size = New System.Drawing.Size(156, 20)
        UltraLabel113.TabIndex = 363
        UltraLabel113.Text = "7693xx"
        Appearance248.TextHAlignAsString = "Left"
        Appearance248.TextVAlignAsString = "Middle"
        UltraLabel114.Appearance = Appearance248
        UltraLabel114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UltraLabel114.Location = New System.Drawing.Point(620, 446)
        UltraLabel114.Name = "UltraLabel114"
        UltraLabel114.Size = New System.Drawing.Size(156, 20)
        UltraLabel114.TabIndex = 371
        UltraLabel114.Text = "4002xx"
        Appearance249.TextHAlignAsString = "Left"
        Appearance249.TextVAlignAsString = "Middle"
        UltraLabel115.Appearance = Appearance249
        UltraLabel115.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UltraLabel115.Location = New System.Drawing.Point(618, 264)
        UltraLabel115.Name = "UltraLabel115"
        UltraLabel115.Size = New System.Drawing.Size(156, 20)
        UltraLabel115.TabIndex = 372
        UltraLabel115.Text = "7692xx"
        Appearance250.TextHAlignAsString = "Left"
        Appearance250.TextVAlignAsString = "Middle"
        UltraLabel116.Appearance = Appearance250
        UltraLabel116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UltraLabel116.Location = New System.Drawing.Point(620, 420)
        UltraLabel116.Name = "UltraLabel116"
        UltraLabel116.Size = New System.Drawing.Size(156, 20)
        UltraLabel116.TabIndex = 373
        UltraLabel116.Text = "4001xx"
        Appearance251.TextHAlignAsString = "Left"
        Appearance251.TextVAlignAsString = "Middle"
        UltraLabel117.Appearance = Appearance251
        UltraLabel117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UltraLabel117.Location = New System.Drawing.Point(618, 238)
        UltraLabel117.Name = "UltraLabel117"
        UltraLabel117.Size = New System.Drawing.Size(156, 20)
        UltraLabel117.TabIndex = 370
        UltraLabel117.Text = "7691xx"
        Appearance252.TextHAlignAsString = "Left"
        Appearance252.TextVAlignAsString = "Middle"
        UltraLabel118.Appearance = Appearance252
        UltraLabel118.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UltraLabel118.Location = New System.Drawing.Point(620, 394)
        UltraLabel118.Name = "UltraLabel118"
        UltraLabel118.Size = New System.Drawing.Size(156, 20)
        UltraLabel118.TabIndex = 367
        UltraLabel118.Text = "4000xx"
        Appearance253.TextHAlignAsString = "Left"
        Appearance253.TextVAlignAsString = "Middle"
        UltraLabel119.Appearance = Appearance253
        UltraLabel119.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UltraLabel119.Location = New System.Drawing.Point(618, 212)
        UltraLabel119.Name = "UltraLabel119"
        UltraLabel119.Size = New System.Drawing.Size(156, 20)
        UltraLabel119.TabIndex = 369
        UltraLabel119.Text = "769"
        Appearance254.TextHAlignAsString = "Left"
        Appearance254.TextVAlignAsString = "Middle"
        UltraLabel120.Appearance = Appearance254
        UltraLabel120.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UltraLabel120.Location = New System.Drawing.Point(620, 368)
        UltraLabel120.Name = "UltraLabel120"
        UltraLabel120.Size = New System.Drawing.Size(156, 20)
        UltraLabel120.TabIndex = 368
        UltraLabel120.Text = "700"
        Appearance255.TextHAlignAsString = "Left"
        Appearance255.TextVAlignAsString = "Middle"
        UltraLabel123.Appearance = Appearance255
        UltraLabel123.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UltraLabel123.Location = New System.Drawing.Point(618, 186)
        UltraLabel123.Name = "UltraLabel123"
        UltraLabel123.Size = New System.Drawing.Size(156, 20)
        UltraLabel123.TabIndex = 364
        UltraLabel123.Text = "768"
        Appearance256.TextHAlignAsString = "Left"
        Appearance256.TextVAlignAsString = "Middle"
        UltraLabel124.Appearance = Appearance256
        UltraLabel124.Location = New System.Drawing.Point(8, 523)
        UltraLabel124.Name = "UltraLabel124"
        UltraLabel124.Size = New System.Drawing.Size(596, 20)
        UltraLabel124.TabIndex = 361
        UltraLabel124.Text = " Униформи-заштитна облека и обувки"
        Appearance257.TextHAlignAsString = "Left"
        Appearance257.TextVAlignAsString = "Middle"
        UltraLabel125.Appearance = Appearance257
        UltraLabel125.Location = New System.Drawing.Point(6, 341)
        UltraLabel125.Name = "UltraLabel125"
        UltraLabel125.Size = New System.Drawing.Size(596, 20)
        UltraLabel125.TabIndex = 360
        UltraLabel125.Text = " Приходи од дивиденди"
        Appearance258.TextHAlignAsString = "Left"
        Appearance258.TextVAlignAsString = "Middle"
        UltraLabel126.Appearance = Appearance258
        UltraLabel126.Location = New System.Drawing.Point(8, 497)
        UltraLabel126.Name = "UltraLabel126"
        UltraLabel126.Size = New System.Drawing.Size(596, 20)
        UltraLabel126.TabIndex = 352
        UltraLabel126.Text = " Трошоци за  амбалажа"
        Appearance259.TextHAlignAsString = "Left"
        Appearance259.TextVAlignAsString = "Middle"
        UltraLabel127.Appearance = Appearance259
        UltraLabel127.Location = New System.Drawing.Point(6, 315)
        UltraLabel127.Name = "UltraLabel127"
        UltraLabel127.Size = New System.Drawing.Size(596, 20)
        UltraLabel127.TabIndex = 351
        UltraLabel127.Text = " Приходи од оперативен наем-лизинг"
        Appearance260.TextHAlignAsString = "Left"
        Appearance260.TextVAlignAsString = "Middle"
        UltraLabel128.Appearance = Appearance260
        UltraLabel128.Location = New System.Drawing.Point(8, 471)
        UltraLabel128.Name = "UltraLabel128"
        UltraLabel128.Size = New System.Drawing.Size(596, 20)
        UltraLabel128.TabIndex = 348
        UltraLabel128.Text = " Канцелариски материјали"
        Appearance261.TextHAlignAsString = "Left"
        Appearance261.TextVAlignAsString = "Middle"
        UltraLabel129.Appearance = Appearance261
        UltraLabel129.Location = New System.Drawing.Point(6, 289)
        UltraLabel129.Name = "UltraLabel129"
        UltraLabel129.Size = New System.Drawing.Size(596, 20)
        UltraLabel129.TabIndex = 349
        UltraLabel129.Text = " Приходи од даноци и  придонеси "
        Appearance262.TextHAlignAsString = "Left"
        Appearance262.TextVAlignAsString = "Middle"
        UltraLabel130.Appearance = Appearance262
        UltraLabel130.Location = New System.Drawing.Point(8, 445)
        UltraLabel130.Name = "UltraLabel130"
        UltraLabel130.Size = New System.Drawing.Size(596, 20)
        UltraLabel130.TabIndex = 357
        UltraLabel130.Text = " Прехранбени артикли"
        Appearance263.TextHAlignAsString = "Left"
        Appearance263.TextVAlignAsString = "Middle"
        UltraLabel233.Appearance = Appearance263
        UltraLabel233.Location = New System.Drawing.Point(6, 263)
        UltraLabel233.Name = "UltraLabel233"
        UltraLabel233.Size = New System.Drawing.Size(596, 20)
        UltraLabel233.TabIndex = 358
        UltraLabel233.Text = " Приходи од поранешни години "
        Appearance264.TextHAlignAsString = "Left"
        Appearance264.TextVAlignAsString = "Middle"
        UltraLabel234.Appearance = Appearance264
        UltraLabel234.Location = New System.Drawing.Point(8, 419)
        UltraLabel234.Name = "UltraLabel234"
        UltraLabel234.Size = New System.Drawing.Size(596, 20)
        UltraLabel234.TabIndex = 359
        UltraLabel234.Text = " Огрев, гориво и мазивa"
        Appearance265.TextHAlignAsString = "Left"
        Appearance265.TextVAlignAsString = "Middle"
        UltraLabel236.Appearance = Appearance265
        UltraLabel236.Location = New System.Drawing.Point(6, 237)
        UltraLabel236.Name = "UltraLabel236"
        UltraLabel236.Size = New System.Drawing.Size(596, 20)
        UltraLabel236.TabIndex = 356
        UltraLabel236.Text = " Приходи од наплатени пенали, неподигнати капари, отстапнини, награди и слично " & _
            ""
        Appearance266.TextHAlignAsString = "Left"
        Appearance266.TextVAlignAsString = "Middle"
        UltraLabel237.Appearance = Appearance266
        UltraLabel237.Location = New System.Drawing.Point(8, 393)
        UltraLabel237.Name = "UltraLabel237"
        UltraLabel237.Size = New System.Drawing.Size(596, 20)
        UltraLabel237.TabIndex = 353
        UltraLabel237.Text = " Трошоци за  суровини и материјали"
        Appearance267.TextHAlignAsString = "Left"
        Appearance267.TextVAlignAsString = "Middle"
        UltraLabel238.Appearance = Appearance267
        UltraLabel238.Location = New System.Drawing.Point(6, 211)
        UltraLabel238.Name = "UltraLabel238"
        UltraLabel238.Size = New System.Drawing.Size(596, 20)
        UltraLabel238.TabIndex = 355
        UltraLabel238.Text = " Останати  приходи од работењето  "
        Appearance268.TextHAlignAsString = "Left"
        Appearance268.TextVAlignAsString = "Middle"
        UltraLabel239.Appearance = Appearance268
        UltraLabel239.Location = New System.Drawing.Point(8, 367)
        UltraLabel239.Name = "UltraLabel239"
        UltraLabel239.Size = New System.Drawing.Size(596, 20)
        UltraLabel239.TabIndex = 354
        UltraLabel239.Text = " Расходи на продадени производи и услуги"
        Appearance269.TextHAlignAsString = "Left"
        Appearance269.TextVAlignAsString = "Middle"
        UltraLabel242.Appearance = Appearance269
        UltraLabel242.Location = New System.Drawing.Point(6, 185)
    End Sub

End Class
