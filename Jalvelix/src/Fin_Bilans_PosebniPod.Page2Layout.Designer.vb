Partial Class Fin_Bilans_PosebniPod
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance255 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance241 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance246 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance247 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance248 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance249 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance250 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance274 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance275 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance289 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance290 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance300 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance304 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance309 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance315 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance316 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance317 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance318 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance319 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance320 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance321 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance322 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance323 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance324 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance325 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance326 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance327 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance328 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance329 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance330 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance331 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance332 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance333 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance334 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance335 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance336 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance337 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance255.TextHAlignAsString = "Left"
        Appearance255.TextVAlignAsString = "Middle"
        Me.UltraLabel424.Appearance = Appearance255
        Me.UltraLabel424.Location = New System.Drawing.Point(780, 306)
        Me.UltraLabel424.Name = "UltraLabel424"
        Me.UltraLabel424.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel424.TabIndex = 206
        Me.UltraLabel424.Text = "610"
        Appearance241.TextHAlignAsString = "Left"
        Appearance241.TextVAlignAsString = "Middle"
        Me.UltraLabel8.Appearance = Appearance241
        Me.UltraLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel8.Location = New System.Drawing.Point(619, 280)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel8.TabIndex = 217
        Me.UltraLabel8.Text = "0031xx"
        Appearance246.TextHAlignAsString = "Left"
        Appearance246.TextVAlignAsString = "Middle"
        Me.UltraLabel425.Appearance = Appearance246
        Me.UltraLabel425.Location = New System.Drawing.Point(6, 280)
        Me.UltraLabel425.Name = "UltraLabel425"
        Me.UltraLabel425.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel425.TabIndex = 217
        Me.UltraLabel425.Text = " Набавна вредност на софтвер со лиценца"
        Appearance247.TextHAlignAsString = "Left"
        Appearance247.TextVAlignAsString = "Middle"
        Me.UltraLabel426.Appearance = Appearance247
        Me.UltraLabel426.Location = New System.Drawing.Point(778, 123)
        Me.UltraLabel426.Name = "UltraLabel426"
        Me.UltraLabel426.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel426.TabIndex = 216
        Me.UltraLabel426.Text = "604"
        Appearance248.TextHAlignAsString = "Left"
        Appearance248.TextVAlignAsString = "Middle"
        Me.UltraLabel427.Appearance = Appearance248
        Me.UltraLabel427.Location = New System.Drawing.Point(778, 98)
        Me.UltraLabel427.Name = "UltraLabel427"
        Me.UltraLabel427.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel427.TabIndex = 215
        Me.UltraLabel427.Text = "603"
        Appearance249.TextHAlignAsString = "Left"
        Appearance249.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance249
        Me.UltraLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel7.Location = New System.Drawing.Point(617, 98)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel7.TabIndex = 218
        Me.UltraLabel7.Text = "0002xx"
        Appearance250.TextHAlignAsString = "Left"
        Appearance250.TextVAlignAsString = "Middle"
        Me.UltraLabel428.Appearance = Appearance250
        Me.UltraLabel428.Location = New System.Drawing.Point(4, 98)
        Me.UltraLabel428.Name = "UltraLabel428"
        Me.UltraLabel428.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel428.TabIndex = 218
        Me.UltraLabel428.Text = " Трошоци за материјали и услуги ) користени "
        Appearance274.TextHAlignAsString = "Left"
        Appearance274.TextVAlignAsString = "Middle"
        Me.UltraLabel429.Appearance = Appearance274
        Me.UltraLabel429.Location = New System.Drawing.Point(780, 280)
        Me.UltraLabel429.Name = "UltraLabel429"
        Me.UltraLabel429.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel429.TabIndex = 221
        Me.UltraLabel429.Text = "609"
        Appearance275.TextHAlignAsString = "Left"
        Appearance275.TextVAlignAsString = "Middle"
        Me.UltraLabel430.Appearance = Appearance275
        Me.UltraLabel430.Location = New System.Drawing.Point(6, 254)
        Me.UltraLabel430.Name = "UltraLabel430"
        Me.UltraLabel430.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel430.TabIndex = 220
        Me.UltraLabel430.Text = " Сегашна вредност на издатоци за развој за сопствени цели  "
        Appearance289.TextHAlignAsString = "Left"
        Appearance289.TextVAlignAsString = "Middle"
        Me.UltraLabel431.Appearance = Appearance289
        Me.UltraLabel431.Location = New System.Drawing.Point(778, 72)
        Me.UltraLabel431.Name = "UltraLabel431"
        Me.UltraLabel431.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel431.TabIndex = 219
        Me.UltraLabel431.Text = "602"
        Appearance290.TextHAlignAsString = "Left"
        Appearance290.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance290
        Me.UltraLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel5.Location = New System.Drawing.Point(617, 72)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel5.TabIndex = 214
        Me.UltraLabel5.Text = "0001xx"
        Appearance300.TextHAlignAsString = "Left"
        Appearance300.TextVAlignAsString = "Middle"
        Me.UltraLabel432.Appearance = Appearance300
        Me.UltraLabel432.Location = New System.Drawing.Point(4, 72)
        Me.UltraLabel432.Name = "UltraLabel432"
        Me.UltraLabel432.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel432.TabIndex = 214
        Me.UltraLabel432.Text = " Плата и надоместоци на плата на вработените кои директно работат на развојот на и" & _
            "нтерен проект"
        Appearance304.TextHAlignAsString = "Left"
        Appearance304.TextVAlignAsString = "Middle"
        Me.UltraLabel433.Appearance = Appearance304
        Me.UltraLabel433.Location = New System.Drawing.Point(780, 254)
        Me.UltraLabel433.Name = "UltraLabel433"
        Me.UltraLabel433.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel433.TabIndex = 209
        Me.UltraLabel433.Text = "608"
        Appearance309.TextHAlignAsString = "Left"
        Appearance309.TextVAlignAsString = "Middle"
        Me.UltraLabel434.Appearance = Appearance309
        Me.UltraLabel434.Location = New System.Drawing.Point(778, 46)
        Me.UltraLabel434.Name = "UltraLabel434"
        Me.UltraLabel434.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel434.TabIndex = 208
        Me.UltraLabel434.Text = "601"
        Appearance315.TextHAlignAsString = "Left"
        Appearance315.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance315
        Me.UltraLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel4.Location = New System.Drawing.Point(619, 228)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel4.TabIndex = 207
        Me.UltraLabel4.Text = "0080xx"
        Appearance316.TextHAlignAsString = "Left"
        Appearance316.TextVAlignAsString = "Middle"
        Me.UltraLabel435.Appearance = Appearance316
        Me.UltraLabel435.Location = New System.Drawing.Point(6, 228)
        Me.UltraLabel435.Name = "UltraLabel435"
        Me.UltraLabel435.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel435.TabIndex = 207
        Me.UltraLabel435.Text = " Акумулирана амортизација на издатоци за развој  за сопствени цели"
        Appearance317.TextHAlignAsString = "Left"
        Appearance317.TextVAlignAsString = "Middle"
        Me.UltraLabel436.Appearance = Appearance317
        Me.UltraLabel436.Location = New System.Drawing.Point(780, 228)
        Me.UltraLabel436.Name = "UltraLabel436"
        Me.UltraLabel436.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel436.TabIndex = 210
        Me.UltraLabel436.Text = "607"
        Appearance318.TextHAlignAsString = "Left"
        Appearance318.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance318
        Me.UltraLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel3.Location = New System.Drawing.Point(617, 46)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel3.TabIndex = 213
        Me.UltraLabel3.Text = "0000xx"
        Appearance319.TextHAlignAsString = "Left"
        Appearance319.TextVAlignAsString = "Middle"
        Me.UltraLabel437.Appearance = Appearance319
        Me.UltraLabel437.Location = New System.Drawing.Point(4, 46)
        Me.UltraLabel437.Name = "UltraLabel437"
        Me.UltraLabel437.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel437.TabIndex = 213
        Me.UltraLabel437.Text = " Набавна вредност на издатоци за развој за сопствени цели (интерен проект)"
        Appearance320.TextHAlignAsString = "Left"
        Appearance320.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance320
        Me.UltraLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel2.Location = New System.Drawing.Point(619, 202)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel2.TabIndex = 211
        Me.UltraLabel2.Text = "0080xx"
        Appearance321.TextHAlignAsString = "Left"
        Appearance321.TextVAlignAsString = "Middle"
        Me.UltraLabel439.Appearance = Appearance321
        Me.UltraLabel439.Location = New System.Drawing.Point(6, 202)
        Me.UltraLabel439.Name = "UltraLabel439"
        Me.UltraLabel439.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel439.TabIndex = 211
        Me.UltraLabel439.Text = " Вредносно усогласување на издатоци за развој  за сопствени цели"
        Appearance322.TextHAlignAsString = "Left"
        Appearance322.TextVAlignAsString = "Middle"
        Me.UltraLabel440.Appearance = Appearance322
        Me.UltraLabel440.Location = New System.Drawing.Point(4, 20)
        Me.UltraLabel440.Name = "UltraLabel440"
        Me.UltraLabel440.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel440.TabIndex = 201
        Me.UltraLabel440.Text = "А.НЕМАТЕРИЈАЛНИ СРЕДСТВА "
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel24)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel26)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel27)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel28)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel29)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel30)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel31)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel32)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel36)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel37)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel38)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel39)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel40)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel41)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel42)
        Me.UltraTabPageControl16.Controls.Add(Me.pp639)
        Me.UltraTabPageControl16.Controls.Add(Me.pp638)
        Me.UltraTabPageControl16.Controls.Add(Me.pp637)
        Me.UltraTabPageControl16.Controls.Add(Me.pp632)
        Me.UltraTabPageControl16.Controls.Add(Me.pp636)
        Me.UltraTabPageControl16.Controls.Add(Me.pp631)
        Me.UltraTabPageControl16.Controls.Add(Me.pp635)
        Me.UltraTabPageControl16.Controls.Add(Me.pp630)
        Me.UltraTabPageControl16.Controls.Add(Me.pp634)
        Me.UltraTabPageControl16.Controls.Add(Me.pp629)
        Me.UltraTabPageControl16.Controls.Add(Me.pp633)
        Me.UltraTabPageControl16.Controls.Add(Me.pp628)
        Me.UltraTabPageControl16.Controls.Add(Me.pp627)
        Me.UltraTabPageControl16.Controls.Add(Me.pp626)
        Me.UltraTabPageControl16.Controls.Add(Me.pp625)
        Me.UltraTabPageControl16.Controls.Add(Me.pp624)
        Me.UltraTabPageControl16.Controls.Add(Me.pp623)
        Me.UltraTabPageControl16.Controls.Add(Me.pp622)
        Me.UltraTabPageControl16.Controls.Add(Me.pp621)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel441)
        Me.UltraTabPageControl16.Controls.Add(Me.pp620)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel442)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel443)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel444)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel445)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel446)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel447)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel448)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel449)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel451)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel452)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel453)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel454)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel455)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel456)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel457)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel458)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel459)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel460)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel461)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel462)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel463)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel464)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel465)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel466)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel467)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel468)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel469)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel470)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel471)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel472)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel473)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel474)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel475)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel476)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel477)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel478)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel479)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel480)
        Me.UltraTabPageControl16.Controls.Add(Me.UltraLabel482)
        Me.UltraTabPageControl16.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl16.Name = "UltraTabPageControl16"
        Me.UltraTabPageControl16.Size = New System.Drawing.Size(984, 582)
        Appearance323.TextHAlignAsString = "Left"
        Appearance323.TextVAlignAsString = "Middle"
        Me.UltraLabel24.Appearance = Appearance323
        Me.UltraLabel24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel24.Location = New System.Drawing.Point(616, 542)
        Me.UltraLabel24.Name = "UltraLabel24"
        Me.UltraLabel24.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel24.TabIndex = 270
        Me.UltraLabel24.Text = "0124xx"
        Appearance324.TextHAlignAsString = "Left"
        Appearance324.TextVAlignAsString = "Middle"
        Me.UltraLabel26.Appearance = Appearance324
        Me.UltraLabel26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel26.Location = New System.Drawing.Point(616, 488)
        Me.UltraLabel26.Name = "UltraLabel26"
        Me.UltraLabel26.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel26.TabIndex = 271
        Me.UltraLabel26.Text = "0193xx"
        Appearance325.TextHAlignAsString = "Left"
        Appearance325.TextVAlignAsString = "Middle"
        Me.UltraLabel27.Appearance = Appearance325
        Me.UltraLabel27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel27.Location = New System.Drawing.Point(616, 462)
        Me.UltraLabel27.Name = "UltraLabel27"
        Me.UltraLabel27.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel27.TabIndex = 273
        Me.UltraLabel27.Text = "0183xx"
        Appearance326.TextHAlignAsString = "Left"
        Appearance326.TextVAlignAsString = "Middle"
        Me.UltraLabel28.Appearance = Appearance326
        Me.UltraLabel28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel28.Location = New System.Drawing.Point(618, 358)
        Me.UltraLabel28.Name = "UltraLabel28"
        Me.UltraLabel28.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel28.TabIndex = 272
        Me.UltraLabel28.Text = "0182xx"
        Appearance327.TextHAlignAsString = "Left"
        Appearance327.TextVAlignAsString = "Middle"
        Me.UltraLabel29.Appearance = Appearance327
        Me.UltraLabel29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel29.Location = New System.Drawing.Point(616, 176)
        Me.UltraLabel29.Name = "UltraLabel29"
        Me.UltraLabel29.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel29.TabIndex = 269
        Me.UltraLabel29.Text = "0141xx"
        Appearance328.TextHAlignAsString = "Left"
        Appearance328.TextVAlignAsString = "Middle"
        Me.UltraLabel30.Appearance = Appearance328
        Me.UltraLabel30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel30.Location = New System.Drawing.Point(616, 436)
        Me.UltraLabel30.Name = "UltraLabel30"
        Me.UltraLabel30.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel30.TabIndex = 257
        Me.UltraLabel30.Text = "0113xx"
        Appearance329.TextHAlignAsString = "Left"
        Appearance329.TextVAlignAsString = "Middle"
        Me.UltraLabel31.Appearance = Appearance329
        Me.UltraLabel31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel31.Location = New System.Drawing.Point(618, 332)
        Me.UltraLabel31.Name = "UltraLabel31"
        Me.UltraLabel31.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel31.TabIndex = 260
        Me.UltraLabel31.Text = "0112xx"
        Appearance330.TextHAlignAsString = "Left"
        Appearance330.TextVAlignAsString = "Middle"
        Me.UltraLabel32.Appearance = Appearance330
        Me.UltraLabel32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel32.Location = New System.Drawing.Point(616, 150)
        Me.UltraLabel32.Name = "UltraLabel32"
        Me.UltraLabel32.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel32.TabIndex = 259
        Me.UltraLabel32.Text = "0101xx"
        Appearance331.TextHAlignAsString = "Left"
        Appearance331.TextVAlignAsString = "Middle"
        Me.UltraLabel36.Appearance = Appearance331
        Me.UltraLabel36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel36.Location = New System.Drawing.Point(616, 384)
        Me.UltraLabel36.Name = "UltraLabel36"
        Me.UltraLabel36.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel36.TabIndex = 255
        Me.UltraLabel36.Text = "0192xx"
        Appearance332.TextHAlignAsString = "Left"
        Appearance332.TextVAlignAsString = "Middle"
        Me.UltraLabel37.Appearance = Appearance332
        Me.UltraLabel37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel37.Location = New System.Drawing.Point(618, 280)
        Me.UltraLabel37.Name = "UltraLabel37"
        Me.UltraLabel37.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel37.TabIndex = 265
        Me.UltraLabel37.Text = "0191xx"
        Appearance333.TextHAlignAsString = "Left"
        Appearance333.TextVAlignAsString = "Middle"
        Me.UltraLabel38.Appearance = Appearance333
        Me.UltraLabel38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel38.Location = New System.Drawing.Point(616, 98)
        Me.UltraLabel38.Name = "UltraLabel38"
        Me.UltraLabel38.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel38.TabIndex = 266
        Me.UltraLabel38.Text = "0094xx"
        Appearance334.TextHAlignAsString = "Left"
        Appearance334.TextVAlignAsString = "Middle"
        Me.UltraLabel39.Appearance = Appearance334
        Me.UltraLabel39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel39.Location = New System.Drawing.Point(618, 254)
        Me.UltraLabel39.Name = "UltraLabel39"
        Me.UltraLabel39.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel39.TabIndex = 267
        Me.UltraLabel39.Text = "0181xx"
        Appearance335.TextHAlignAsString = "Left"
        Appearance335.TextVAlignAsString = "Middle"
        Me.UltraLabel40.Appearance = Appearance335
        Me.UltraLabel40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel40.Location = New System.Drawing.Point(616, 72)
        Me.UltraLabel40.Name = "UltraLabel40"
        Me.UltraLabel40.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel40.TabIndex = 264
        Me.UltraLabel40.Text = "0084xx"
        Appearance336.TextHAlignAsString = "Left"
        Appearance336.TextVAlignAsString = "Middle"
        Me.UltraLabel41.Appearance = Appearance336
        Me.UltraLabel41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel41.Location = New System.Drawing.Point(618, 228)
        Me.UltraLabel41.Name = "UltraLabel41"
        Me.UltraLabel41.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel41.TabIndex = 261
        Me.UltraLabel41.Text = "0111xx"
        Appearance337.TextHAlignAsString = "Left"
        Appearance337.TextVAlignAsString = "Middle"
        Me.UltraLabel42.Appearance = Appearance337
        Me.UltraLabel42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel42.Location = New System.Drawing.Point(616, 46)
        Me.UltraLabel42.Name = "UltraLabel42"
        Me.UltraLabel42.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel42.TabIndex = 263
        Me.UltraLabel42.Text = "0034xx"
        Me.pp639.Location = New System.Drawing.Point(821, 541)
        Me.pp639.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp639.Name = "pp639"
        Me.pp639.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp639.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp639.Size = New System.Drawing.Size(152, 21)
        Me.pp639.TabIndex = 239
        Me.pp638.Location = New System.Drawing.Point(821, 514)
        Me.pp638.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp638.Name = "pp638"
        Me.pp638.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp638.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp638.Size = New System.Drawing.Size(152, 21)
        Me.pp638.TabIndex = 238
        Me.pp637.Location = New System.Drawing.Point(821, 487)
        Me.pp637.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp637.Name = "pp637"
        Me.pp637.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp637.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp637.Size = New System.Drawing.Size(152, 21)
        Me.pp637.TabIndex = 240
        Me.pp632.Location = New System.Drawing.Point(821, 357)
        Me.pp632.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp632.Name = "pp632"
        Me.pp632.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp632.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp632.Size = New System.Drawing.Size(152, 21)
        Me.pp632.TabIndex = 242
        Me.pp636.Location = New System.Drawing.Point(821, 460)
        Me.pp636.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp636.Name = "pp636"
        Me.pp636.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp636.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp636.Size = New System.Drawing.Size(152, 21)
        Me.pp636.TabIndex = 241
        Me.pp631.Location = New System.Drawing.Point(821, 330)
        Me.pp631.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp631.Name = "pp631"
        Me.pp631.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp631.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp631.Size = New System.Drawing.Size(152, 21)
        Me.pp631.TabIndex = 234
        Me.pp635.Location = New System.Drawing.Point(821, 435)
        Me.pp635.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp635.Name = "pp635"
        Me.pp635.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp635.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp635.Size = New System.Drawing.Size(152, 21)
        Me.pp635.TabIndex = 233
        Me.pp630.Location = New System.Drawing.Point(821, 305)
        Me.pp630.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp630.Name = "pp630"
        Me.pp630.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp630.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp630.Size = New System.Drawing.Size(152, 21)
        Me.pp630.TabIndex = 235
        Me.pp634.Location = New System.Drawing.Point(821, 409)
        Me.pp634.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp634.Name = "pp634"
        Me.pp634.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp634.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp634.Size = New System.Drawing.Size(152, 21)
        Me.pp634.TabIndex = 237
        Me.pp629.Location = New System.Drawing.Point(821, 279)
        Me.pp629.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp629.Name = "pp629"
        Me.pp629.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp629.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp629.Size = New System.Drawing.Size(152, 21)
        Me.pp629.TabIndex = 236
        Me.pp633.Location = New System.Drawing.Point(821, 383)
        Me.pp633.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp633.Name = "pp633"
        Me.pp633.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp633.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp633.Size = New System.Drawing.Size(152, 21)
        Me.pp633.TabIndex = 250
        Me.pp628.Location = New System.Drawing.Point(821, 253)
        Me.pp628.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp628.Name = "pp628"
        Me.pp628.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp628.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp628.Size = New System.Drawing.Size(152, 21)
        Me.pp628.TabIndex = 249
        Me.pp627.Location = New System.Drawing.Point(821, 227)
        Me.pp627.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp627.Name = "pp627"
        Me.pp627.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp627.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp627.Size = New System.Drawing.Size(152, 21)
        Me.pp627.TabIndex = 251
        Me.pp626.Location = New System.Drawing.Point(821, 175)
        Me.pp626.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp626.Name = "pp626"
        Me.pp626.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp626.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp626.Size = New System.Drawing.Size(152, 21)
        Me.pp626.TabIndex = 252
        Me.pp625.Location = New System.Drawing.Point(821, 149)
        Me.pp625.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp625.Name = "pp625"
        Me.pp625.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp625.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp625.Size = New System.Drawing.Size(152, 21)
        Me.pp625.TabIndex = 248
        Me.pp624.Location = New System.Drawing.Point(821, 123)
        Me.pp624.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp624.Name = "pp624"
        Me.pp624.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp624.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp624.Size = New System.Drawing.Size(152, 21)
        Me.pp624.TabIndex = 244

    End Sub
End Class
