Partial Class Fin_Bilans_PosebniPod
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim Appearance519 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance520 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance521 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance522 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance523 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance524 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance525 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance526 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance527 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance528 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance529 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance530 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance531 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance532 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance533 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance534 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance535 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance536 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance537 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance538 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance539 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance540 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance541 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance542 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance543 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance544 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance545 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance546 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance547 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance548 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance549 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'UltraLabel523
        '
        Appearance519.TextHAlignAsString = "Left"
        Appearance519.TextVAlignAsString = "Middle"
        Me.UltraLabel523.Appearance = Appearance519
        Me.UltraLabel523.Location = New System.Drawing.Point(6, 202)
        Me.UltraLabel523.Name = "UltraLabel523"
        Me.UltraLabel523.Size = New System.Drawing.Size(610, 20)
        Me.UltraLabel523.TabIndex = 211
        Me.UltraLabel523.Text = " Набавна вредност на повеќегодишните насади "
        '
        'UltraLabel524
        '
        Appearance520.TextHAlignAsString = "Left"
        Appearance520.TextVAlignAsString = "Middle"
        Me.UltraLabel524.Appearance = Appearance520
        Me.UltraLabel524.Location = New System.Drawing.Point(4, 20)
        Me.UltraLabel524.Name = "UltraLabel524"
        Me.UltraLabel524.Size = New System.Drawing.Size(610, 20)
        Me.UltraLabel524.TabIndex = 201
        Me.UltraLabel524.Text = " Вредносно усогласување на информациска и телекомуникациска опрема"
        '
        'UltraTabPageControl18
        '
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel66)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel67)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel68)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel69)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel70)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel71)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel72)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel73)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel74)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel75)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel76)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel77)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel78)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel79)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel80)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel81)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel82)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel83)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel84)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel85)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel86)
        Me.UltraTabPageControl18.Controls.Add(Me.pp680)
        Me.UltraTabPageControl18.Controls.Add(Me.pp679)
        Me.UltraTabPageControl18.Controls.Add(Me.pp678)
        Me.UltraTabPageControl18.Controls.Add(Me.pp673)
        Me.UltraTabPageControl18.Controls.Add(Me.pp677)
        Me.UltraTabPageControl18.Controls.Add(Me.pp672)
        Me.UltraTabPageControl18.Controls.Add(Me.pp676)
        Me.UltraTabPageControl18.Controls.Add(Me.pp671)
        Me.UltraTabPageControl18.Controls.Add(Me.pp675)
        Me.UltraTabPageControl18.Controls.Add(Me.pp670)
        Me.UltraTabPageControl18.Controls.Add(Me.pp674)
        Me.UltraTabPageControl18.Controls.Add(Me.pp669)
        Me.UltraTabPageControl18.Controls.Add(Me.pp668)
        Me.UltraTabPageControl18.Controls.Add(Me.pp667)
        Me.UltraTabPageControl18.Controls.Add(Me.pp666)
        Me.UltraTabPageControl18.Controls.Add(Me.pp665)
        Me.UltraTabPageControl18.Controls.Add(Me.pp664)
        Me.UltraTabPageControl18.Controls.Add(Me.pp663)
        Me.UltraTabPageControl18.Controls.Add(Me.pp662)
        Me.UltraTabPageControl18.Controls.Add(Me.pp661)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel525)
        Me.UltraTabPageControl18.Controls.Add(Me.pp660)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel526)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel527)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel528)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel529)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel530)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel531)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel532)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel533)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel534)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel535)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel536)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel537)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel538)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel539)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel540)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel541)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel542)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel543)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel544)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel545)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel546)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel547)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel548)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel549)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel550)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel551)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel552)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel553)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel554)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel555)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel556)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel557)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel558)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel559)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel560)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel561)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel562)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel563)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel564)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel565)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel566)
        Me.UltraTabPageControl18.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl18.Name = "UltraTabPageControl18"
        Me.UltraTabPageControl18.Size = New System.Drawing.Size(984, 582)
        '
        'UltraLabel66
        '
        Appearance521.TextHAlignAsString = "Left"
        Appearance521.TextVAlignAsString = "Middle"
        Me.UltraLabel66.Appearance = Appearance521
        Me.UltraLabel66.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.UltraLabel66.Location = New System.Drawing.Point(510, 543)
        Me.UltraLabel66.Name = "UltraLabel66"
        Me.UltraLabel66.Size = New System.Drawing.Size(262, 20)
        Me.UltraLabel66.TabIndex = 271
        Me.UltraLabel66.Text = "9002xx-9012xx+9102xx"
        '
        'UltraLabel67
        '
        Appearance522.TextHAlignAsString = "Left"
        Appearance522.TextVAlignAsString = "Middle"
        Me.UltraLabel67.Appearance = Appearance522
        Me.UltraLabel67.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.UltraLabel67.Location = New System.Drawing.Point(510, 516)
        Me.UltraLabel67.Name = "UltraLabel67"
        Me.UltraLabel67.Size = New System.Drawing.Size(262, 20)
        Me.UltraLabel67.TabIndex = 269
        Me.UltraLabel67.Text = "9001xx-9011xx+9101xx"
        '
        'UltraLabel68
        '
        Appearance523.TextHAlignAsString = "Left"
        Appearance523.TextVAlignAsString = "Middle"
        Me.UltraLabel68.Appearance = Appearance523
        Me.UltraLabel68.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.UltraLabel68.Location = New System.Drawing.Point(510, 489)
        Me.UltraLabel68.Name = "UltraLabel68"
        Me.UltraLabel68.Size = New System.Drawing.Size(262, 20)
        Me.UltraLabel68.TabIndex = 272
        Me.UltraLabel68.Text = "9000xx-9010xx+9100xx"
        '
        'UltraLabel69
        '
        Appearance524.TextHAlignAsString = "Left"
        Appearance524.TextVAlignAsString = "Middle"
        Me.UltraLabel69.Appearance = Appearance524
        Me.UltraLabel69.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.UltraLabel69.Location = New System.Drawing.Point(510, 463)
        Me.UltraLabel69.Name = "UltraLabel69"
        Me.UltraLabel69.Size = New System.Drawing.Size(262, 20)
        Me.UltraLabel69.TabIndex = 274
        Me.UltraLabel69.Text = "2861xx"
        '
        'UltraLabel70
        '
        Appearance525.TextHAlignAsString = "Left"
        Appearance525.TextVAlignAsString = "Middle"
        Me.UltraLabel70.Appearance = Appearance525
        Me.UltraLabel70.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.UltraLabel70.Location = New System.Drawing.Point(512, 359)
        Me.UltraLabel70.Name = "UltraLabel70"
        Me.UltraLabel70.Size = New System.Drawing.Size(262, 20)
        Me.UltraLabel70.TabIndex = 273
        Me.UltraLabel70.Text = "0452xx+ 0472xx+ 1141xx+ 1252xx+ 1262xx+ 1272xx+ 1512xx+ 1522xx+ 1532xx+ 1542xx+ " &
    "1571xx+ 1581xx+ 1681xx+ 1902xx+ (14xx-149xx))"
        '
        'UltraLabel71
        '
        Appearance526.TextHAlignAsString = "Left"
        Appearance526.TextVAlignAsString = "Middle"
        Me.UltraLabel71.Appearance = Appearance526
        Me.UltraLabel71.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.UltraLabel71.Location = New System.Drawing.Point(510, 177)
        Me.UltraLabel71.Name = "UltraLabel71"
        Me.UltraLabel71.Size = New System.Drawing.Size(262, 20)
        Me.UltraLabel71.TabIndex = 270
        Me.UltraLabel71.Text = "0300xx+0310xx+0350xx+0360xx+1650xx"
        '
        'UltraLabel72
        '
        Appearance527.TextHAlignAsString = "Left"
        Appearance527.TextVAlignAsString = "Middle"
        Me.UltraLabel72.Appearance = Appearance527
        Me.UltraLabel72.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.UltraLabel72.Location = New System.Drawing.Point(510, 437)
        Me.UltraLabel72.Name = "UltraLabel72"
        Me.UltraLabel72.Size = New System.Drawing.Size(262, 20)
        Me.UltraLabel72.TabIndex = 258
        Me.UltraLabel72.Text = "2850xx+2860xx"
        '
        'UltraLabel73
        '
        Appearance528.TextHAlignAsString = "Left"
        Appearance528.TextVAlignAsString = "Middle"
        Me.UltraLabel73.Appearance = Appearance528
        Me.UltraLabel73.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.UltraLabel73.Location = New System.Drawing.Point(512, 333)
        Me.UltraLabel73.Name = "UltraLabel73"
        Me.UltraLabel73.Size = New System.Drawing.Size(262, 20)
        Me.UltraLabel73.TabIndex = 261
        Me.UltraLabel73.Text = "0451xx+ 0471xx+ 0500xx+ 1261xx+ 1271xx+ 1511xx+ 1521xx+ 1581xx+ 1681xx+ 1901xx+ " &
    "(13xx- (138xx+ 139xx))"
        '
        'UltraLabel74
        '
        Appearance529.TextHAlignAsString = "Left"
        Appearance529.TextVAlignAsString = "Middle"
        Me.UltraLabel74.Appearance = Appearance529
        Me.UltraLabel74.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.UltraLabel74.Location = New System.Drawing.Point(510, 151)
        Me.UltraLabel74.Name = "UltraLabel74"
        Me.UltraLabel74.Size = New System.Drawing.Size(262, 20)
        Me.UltraLabel74.TabIndex = 260
        Me.UltraLabel74.Text = "0321xx+0411xx+0421xx+0441xx"
        '
        'UltraLabel75
        '
        Appearance530.TextHAlignAsString = "Left"
        Appearance530.TextVAlignAsString = "Middle"
        Me.UltraLabel75.Appearance = Appearance530
        Me.UltraLabel75.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.UltraLabel75.Location = New System.Drawing.Point(510, 411)
        Me.UltraLabel75.Name = "UltraLabel75"
        Me.UltraLabel75.Size = New System.Drawing.Size(262, 20)
        Me.UltraLabel75.TabIndex = 255
        Me.UltraLabel75.Text = "2621xx+2661xx"
        '
        'UltraLabel76
        '
        Appearance531.TextHAlignAsString = "Left"
        Appearance531.TextVAlignAsString = "Middle"
        Me.UltraLabel76.Appearance = Appearance531
        Me.UltraLabel76.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.UltraLabel76.Location = New System.Drawing.Point(512, 307)
        Me.UltraLabel76.Name = "UltraLabel76"
        Me.UltraLabel76.Size = New System.Drawing.Size(262, 20)
        Me.UltraLabel76.TabIndex = 254
        Me.UltraLabel76.Text = "0450xx+ 0470xx+ 1140xx+ 1180xx+ 1250xx+ 1260xx+ 1270xx+ 1510xx+ 1520xx+ 1530xx+" &
    " 1540xx+ 1570xx+ 1580xx+ 1680xx+ 1900xx+ 0302xx+ 0312xx)"
        '
        'UltraLabel77
        '
        Appearance532.TextHAlignAsString = "Left"
        Appearance532.TextVAlignAsString = "Middle"
        Me.UltraLabel77.Appearance = Appearance532
        Me.UltraLabel77.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.UltraLabel77.Location = New System.Drawing.Point(510, 125)
        Me.UltraLabel77.Name = "UltraLabel77"
        Me.UltraLabel77.Size = New System.Drawing.Size(262, 20)
        Me.UltraLabel77.TabIndex = 257
        Me.UltraLabel77.Text = "0320xx+0330xx+0410xx+0420xx+0440xx"
        '
        'UltraLabel78
        '
        Appearance533.TextHAlignAsString = "Left"
        Appearance533.TextVAlignAsString = "Middle"
        Me.UltraLabel78.Appearance = Appearance533
        Me.UltraLabel78.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.UltraLabel78.Location = New System.Drawing.Point(510, 385)
        Me.UltraLabel78.Name = "UltraLabel78"
        Me.UltraLabel78.Size = New System.Drawing.Size(262, 20)
        Me.UltraLabel78.TabIndex = 256
        Me.UltraLabel78.Text = "2600xx+2620xx+2660xx"
        '
        'UltraLabel79
        '
        Appearance534.TextHAlignAsString = "Left"
        Appearance534.TextVAlignAsString = "Middle"
        Me.UltraLabel79.Appearance = Appearance534
        Me.UltraLabel79.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.UltraLabel79.Location = New System.Drawing.Point(512, 281)
        Me.UltraLabel79.Name = "UltraLabel79"
        Me.UltraLabel79.Size = New System.Drawing.Size(262, 20)
        Me.UltraLabel79.TabIndex = 266
        Me.UltraLabel79.Text = "0372xx+0380xx+0444xx+0462xx+1222xx + 1208xx+1209xx"
        '
        'UltraLabel80
        '
        Appearance535.TextHAlignAsString = "Left"
        Appearance535.TextVAlignAsString = "Middle"
        Me.UltraLabel80.Appearance = Appearance535
        Me.UltraLabel80.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.UltraLabel80.Location = New System.Drawing.Point(510, 99)
        Me.UltraLabel80.Name = "UltraLabel80"
        Me.UltraLabel80.Size = New System.Drawing.Size(262, 20)
        Me.UltraLabel80.TabIndex = 267
        Me.UltraLabel80.Text = "1621xx+1681xx"
        '
        'UltraLabel81
        '
        Appearance536.TextHAlignAsString = "Left"
        Appearance536.TextVAlignAsString = "Middle"
        Me.UltraLabel81.Appearance = Appearance536
        Me.UltraLabel81.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.UltraLabel81.Location = New System.Drawing.Point(512, 255)
        Me.UltraLabel81.Name = "UltraLabel81"
        Me.UltraLabel81.Size = New System.Drawing.Size(262, 20)
        Me.UltraLabel81.TabIndex = 268
        Me.UltraLabel81.Text = "0371xx+0443xx+0461xx+1221xx+1380xx + 1207xx"
        '
        'UltraLabel82
        '
        Appearance537.TextHAlignAsString = "Left"
        Appearance537.TextVAlignAsString = "Middle"
        Me.UltraLabel82.Appearance = Appearance537
        Me.UltraLabel82.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.UltraLabel82.Location = New System.Drawing.Point(510, 73)
        Me.UltraLabel82.Name = "UltraLabel82"
        Me.UltraLabel82.Size = New System.Drawing.Size(262, 20)
        Me.UltraLabel82.TabIndex = 265
        Me.UltraLabel82.Text = "1600xx+1620xx+1680xx"
        '
        'UltraLabel83
        '
        Appearance538.TextHAlignAsString = "Left"
        Appearance538.TextVAlignAsString = "Middle"
        Me.UltraLabel83.Appearance = Appearance538
        Me.UltraLabel83.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.UltraLabel83.Location = New System.Drawing.Point(510, 229)
        Me.UltraLabel83.Name = "UltraLabel83"
        Me.UltraLabel83.Size = New System.Drawing.Size(264, 20)
        Me.UltraLabel83.TabIndex = 262
        Me.UltraLabel83.Text = "0050xx+0170xx+0270xx+0370xx+0400xx+0442xx+0460xx+1100xx+1120xx+1160xx+1220xx+124" &
    "0xx + (120000->120699)"
        '
        'UltraLabel84
        '
        Appearance539.TextHAlignAsString = "Left"
        Appearance539.TextVAlignAsString = "Middle"
        Me.UltraLabel84.Appearance = Appearance539
        Me.UltraLabel84.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.UltraLabel84.Location = New System.Drawing.Point(510, 47)
        Me.UltraLabel84.Name = "UltraLabel84"
        Me.UltraLabel84.Size = New System.Drawing.Size(262, 20)
        Me.UltraLabel84.TabIndex = 264
        Me.UltraLabel84.Text = "0162xx"
        '
        'UltraLabel85
        '
        Appearance540.TextHAlignAsString = "Left"
        Appearance540.TextVAlignAsString = "Middle"
        Me.UltraLabel85.Appearance = Appearance540
        Me.UltraLabel85.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.UltraLabel85.Location = New System.Drawing.Point(512, 203)
        Me.UltraLabel85.Name = "UltraLabel85"
        Me.UltraLabel85.Size = New System.Drawing.Size(262, 20)
        Me.UltraLabel85.TabIndex = 263
        Me.UltraLabel85.Text = "0301xx+0311xx"
        '
        'UltraLabel86
        '
        Appearance541.TextHAlignAsString = "Left"
        Appearance541.TextVAlignAsString = "Middle"
        Me.UltraLabel86.Appearance = Appearance541
        Me.UltraLabel86.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.UltraLabel86.Location = New System.Drawing.Point(510, 21)
        Me.UltraLabel86.Name = "UltraLabel86"
        Me.UltraLabel86.Size = New System.Drawing.Size(262, 20)
        Me.UltraLabel86.TabIndex = 259
        Me.UltraLabel86.Text = "0161xx"
        '
        'pp680
        '
        Me.pp680.Location = New System.Drawing.Point(821, 541)
        Me.pp680.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp680.Name = "pp680"
        Me.pp680.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp680.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp680.Size = New System.Drawing.Size(152, 21)
        Me.pp680.TabIndex = 239
        '
        'pp679
        '
        Me.pp679.Location = New System.Drawing.Point(821, 514)
        Me.pp679.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp679.Name = "pp679"
        Me.pp679.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp679.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp679.Size = New System.Drawing.Size(152, 21)
        Me.pp679.TabIndex = 238
        '
        'pp678
        '
        Me.pp678.Location = New System.Drawing.Point(821, 487)
        Me.pp678.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp678.Name = "pp678"
        Me.pp678.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp678.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp678.Size = New System.Drawing.Size(152, 21)
        Me.pp678.TabIndex = 240
        '
        'pp673
        '
        Me.pp673.Location = New System.Drawing.Point(821, 357)
        Me.pp673.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp673.Name = "pp673"
        Me.pp673.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp673.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp673.Size = New System.Drawing.Size(152, 21)
        Me.pp673.TabIndex = 242
        '
        'pp677
        '
        Me.pp677.Location = New System.Drawing.Point(821, 460)
        Me.pp677.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp677.Name = "pp677"
        Me.pp677.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp677.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp677.Size = New System.Drawing.Size(152, 21)
        Me.pp677.TabIndex = 241
        '
        'pp672
        '
        Me.pp672.Location = New System.Drawing.Point(821, 330)
        Me.pp672.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp672.Name = "pp672"
        Me.pp672.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp672.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp672.Size = New System.Drawing.Size(152, 21)
        Me.pp672.TabIndex = 234
        '
        'pp676
        '
        Me.pp676.Location = New System.Drawing.Point(821, 435)
        Me.pp676.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp676.Name = "pp676"
        Me.pp676.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp676.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp676.Size = New System.Drawing.Size(152, 21)
        Me.pp676.TabIndex = 233
        '
        'pp671
        '
        Me.pp671.Location = New System.Drawing.Point(821, 305)
        Me.pp671.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp671.Name = "pp671"
        Me.pp671.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp671.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp671.Size = New System.Drawing.Size(152, 21)
        Me.pp671.TabIndex = 235
        '
        'pp675
        '
        Me.pp675.Location = New System.Drawing.Point(821, 409)
        Me.pp675.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp675.Name = "pp675"
        Me.pp675.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp675.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp675.Size = New System.Drawing.Size(152, 21)
        Me.pp675.TabIndex = 237
        '
        'pp670
        '
        Me.pp670.Location = New System.Drawing.Point(821, 279)
        Me.pp670.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp670.Name = "pp670"
        Me.pp670.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp670.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp670.Size = New System.Drawing.Size(152, 21)
        Me.pp670.TabIndex = 236
        '
        'pp674
        '
        Me.pp674.Location = New System.Drawing.Point(821, 383)
        Me.pp674.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp674.Name = "pp674"
        Me.pp674.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp674.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp674.Size = New System.Drawing.Size(152, 21)
        Me.pp674.TabIndex = 250
        '
        'pp669
        '
        Me.pp669.Location = New System.Drawing.Point(821, 253)
        Me.pp669.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp669.Name = "pp669"
        Me.pp669.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp669.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp669.Size = New System.Drawing.Size(152, 21)
        Me.pp669.TabIndex = 249
        '
        'pp668
        '
        Me.pp668.Location = New System.Drawing.Point(821, 227)
        Me.pp668.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp668.Name = "pp668"
        Me.pp668.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp668.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp668.Size = New System.Drawing.Size(152, 21)
        Me.pp668.TabIndex = 251
        '
        'pp667
        '
        Me.pp667.Location = New System.Drawing.Point(821, 201)
        Me.pp667.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp667.Name = "pp667"
        Me.pp667.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp667.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp667.Size = New System.Drawing.Size(152, 21)
        Me.pp667.TabIndex = 253
        '
        'pp666
        '
        Me.pp666.Location = New System.Drawing.Point(821, 175)
        Me.pp666.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp666.Name = "pp666"
        Me.pp666.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp666.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp666.Size = New System.Drawing.Size(152, 21)
        Me.pp666.TabIndex = 252
        '
        'pp665
        '
        Me.pp665.Location = New System.Drawing.Point(821, 149)
        Me.pp665.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp665.Name = "pp665"
        Me.pp665.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp665.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp665.Size = New System.Drawing.Size(152, 21)
        Me.pp665.TabIndex = 248
        '
        'pp664
        '
        Me.pp664.Location = New System.Drawing.Point(821, 123)
        Me.pp664.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp664.Name = "pp664"
        Me.pp664.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp664.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp664.Size = New System.Drawing.Size(152, 21)
        Me.pp664.TabIndex = 244
        '
        'pp663
        '
        Me.pp663.Location = New System.Drawing.Point(821, 97)
        Me.pp663.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp663.Name = "pp663"
        Me.pp663.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp663.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp663.Size = New System.Drawing.Size(152, 21)
        Me.pp663.TabIndex = 243
        '
        'pp662
        '
        Me.pp662.Location = New System.Drawing.Point(821, 71)
        Me.pp662.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp662.Name = "pp662"
        Me.pp662.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp662.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp662.Size = New System.Drawing.Size(152, 21)
        Me.pp662.TabIndex = 245
        '
        'pp661
        '
        Me.pp661.Location = New System.Drawing.Point(821, 45)
        Me.pp661.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp661.Name = "pp661"
        Me.pp661.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp661.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp661.Size = New System.Drawing.Size(152, 21)
        Me.pp661.TabIndex = 247
        '
        'UltraLabel525
        '
        Appearance542.TextHAlignAsString = "Left"
        Appearance542.TextVAlignAsString = "Middle"
        Me.UltraLabel525.Appearance = Appearance542
        Me.UltraLabel525.Location = New System.Drawing.Point(4, 542)
        Me.UltraLabel525.Name = "UltraLabel525"
        Me.UltraLabel525.Size = New System.Drawing.Size(492, 20)
        Me.UltraLabel525.TabIndex = 226
        Me.UltraLabel525.Text = " Основна главнина (сопственички капитал) во акции поседувани од Владата на Репуб" &
    "лика Македонија, ФПИОМ, ФЗОМ, АВРМ, единици на локална самоуправа и други прав" &
    "ни лица финансирани од буџет"
        '
        'pp660
        '
        Me.pp660.Location = New System.Drawing.Point(821, 20)
        Me.pp660.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp660.Name = "pp660"
        Me.pp660.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp660.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp660.Size = New System.Drawing.Size(152, 21)
        Me.pp660.TabIndex = 246
        '
        'UltraLabel526
        '
        Appearance543.TextHAlignAsString = "Left"
        Appearance543.TextVAlignAsString = "Middle"
        Me.UltraLabel526.Appearance = Appearance543
        Me.UltraLabel526.Location = New System.Drawing.Point(778, 541)
        Me.UltraLabel526.Name = "UltraLabel526"
        Me.UltraLabel526.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel526.TabIndex = 224
        Me.UltraLabel526.Text = "680"
        '
        'UltraLabel527
        '
        Appearance544.TextHAlignAsString = "Left"
        Appearance544.TextVAlignAsString = "Middle"
        Me.UltraLabel527.Appearance = Appearance544
        Me.UltraLabel527.Location = New System.Drawing.Point(4, 515)
        Me.UltraLabel527.Name = "UltraLabel527"
        Me.UltraLabel527.Size = New System.Drawing.Size(492, 20)
        Me.UltraLabel527.TabIndex = 222
        Me.UltraLabel527.Text = " Основна главнина (сопственички капитал) во акции поседувани од физички лица, тр" &
    "говци-поединци, занаетчии, земјоделци, самостојни вршители на дејност и непрофи" &
    "тни организации регистрирани во земјата"
        '
        'UltraLabel528
        '
        Appearance545.TextHAlignAsString = "Left"
        Appearance545.TextVAlignAsString = "Middle"
        Me.UltraLabel528.Appearance = Appearance545
        Me.UltraLabel528.Location = New System.Drawing.Point(778, 514)
        Me.UltraLabel528.Name = "UltraLabel528"
        Me.UltraLabel528.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel528.TabIndex = 223
        Me.UltraLabel528.Text = "679"
        '
        'UltraLabel529
        '
        Appearance546.TextHAlignAsString = "Left"
        Appearance546.TextVAlignAsString = "Middle"
        Me.UltraLabel529.Appearance = Appearance546
        Me.UltraLabel529.Location = New System.Drawing.Point(4, 488)
        Me.UltraLabel529.Name = "UltraLabel529"
        Me.UltraLabel529.Size = New System.Drawing.Size(492, 20)
        Me.UltraLabel529.TabIndex = 227
        Me.UltraLabel529.Text = "  Основна главнина (сопственички капитал) во акции поседувани од други трговски " &
    "друштва во приватна и државна сопственост и јавни претпријатија регистрирани во" &
    " земјата"
        '
        'UltraLabel530
        '
        Appearance547.TextHAlignAsString = "Left"
        Appearance547.TextVAlignAsString = "Middle"
        Me.UltraLabel530.Appearance = Appearance547
        Me.UltraLabel530.Location = New System.Drawing.Point(778, 488)
        Me.UltraLabel530.Name = "UltraLabel530"
        Me.UltraLabel530.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel530.TabIndex = 231
        Me.UltraLabel530.Text = "678"
        '
        'UltraLabel531
        '
        Appearance548.TextHAlignAsString = "Left"
        Appearance548.TextVAlignAsString = "Middle"
        Me.UltraLabel531.Appearance = Appearance548
        Me.UltraLabel531.Location = New System.Drawing.Point(4, 462)
        Me.UltraLabel531.Name = "UltraLabel531"
        Me.UltraLabel531.Size = New System.Drawing.Size(492, 20)
        Me.UltraLabel531.TabIndex = 232
        Me.UltraLabel531.Text = "  Долгорочни обврски по заеми и кредити кон физички лица, трговци-поединци, зан" &
    "аетчии, земјоделци, самостојни вршители на дејност и непрофитни организации во " &
    "земјата"
        '
        'UltraLabel532
        '
        Appearance549.TextHAlignAsString = "Left"
        Appearance549.TextVAlignAsString = "Middle"
        Me.UltraLabel532.Appearance = Appearance549
    End Sub

End Class
