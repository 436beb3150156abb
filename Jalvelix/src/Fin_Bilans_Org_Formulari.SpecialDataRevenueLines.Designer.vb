Partial Class Fin_Bilans_Org_Formulari
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()

        Dim Appearance1 As New Infragistics.Win.Appearance
        Dim Appearance2 As New Infragistics.Win.Appearance
        Dim Appearance3 As New Infragistics.Win.Appearance
        Dim Appearance4 As New Infragistics.Win.Appearance
        Dim Appearance5 As New Infragistics.Win.Appearance
        Dim Appearance6 As New Infragistics.Win.Appearance
        Dim Appearance7 As New Infragistics.Win.Appearance
        Dim Appearance8 As New Infragistics.Win.Appearance
        Dim Appearance9 As New Infragistics.Win.Appearance
        Dim Appearance10 As New Infragistics.Win.Appearance
        Dim Appearance11 As New Infragistics.Win.Appearance
        Dim Appearance12 As New Infragistics.Win.Appearance
        Dim Appearance13 As New Infragistics.Win.Appearance
        Dim Appearance14 As New Infragistics.Win.Appearance
        Dim Appearance15 As New Infragistics.Win.Appearance
        Dim Appearance16 As New Infragistics.Win.Appearance
        Dim Appearance17 As New Infragistics.Win.Appearance
        Dim Appearance18 As New Infragistics.Win.Appearance
        Dim Appearance19 As New Infragistics.Win.Appearance
        Dim Appearance20 As New Infragistics.Win.Appearance
        Dim Appearance21 As New Infragistics.Win.Appearance
        Dim Appearance22 As New Infragistics.Win.Appearance
        Dim Appearance23 As New Infragistics.Win.Appearance
        Dim Appearance24 As New Infragistics.Win.Appearance
        Dim Appearance25 As New Infragistics.Win.Appearance
        Dim Appearance26 As New Infragistics.Win.Appearance
        Dim Appearance27 As New Infragistics.Win.Appearance
        Dim Appearance28 As New Infragistics.Win.Appearance
        Dim Appearance29 As New Infragistics.Win.Appearance
        Dim Appearance30 As New Infragistics.Win.Appearance
        Dim Appearance31 As New Infragistics.Win.Appearance
        Dim Appearance32 As New Infragistics.Win.Appearance
        Dim Appearance33 As New Infragistics.Win.Appearance
        Dim Appearance34 As New Infragistics.Win.Appearance
        Dim Appearance35 As New Infragistics.Win.Appearance
        Dim Appearance36 As New Infragistics.Win.Appearance
        Dim Appearance37 As New Infragistics.Win.Appearance
        Dim Appearance38 As New Infragistics.Win.Appearance
        Dim Appearance39 As New Infragistics.Win.Appearance
        Dim Appearance40 As New Infragistics.Win.Appearance
        Dim Appearance41 As New Infragistics.Win.Appearance
        Me.UltraLabel323.Location = New System.Drawing.Point(5, 281)
        Me.UltraLabel323.Name = "UltraLabel323"
        Me.UltraLabel323.Size = New System.Drawing.Size(580, 20)
        Me.UltraLabel323.TabIndex = 83
        Me.UltraLabel323.Text = " Надомести и помошти на физичките лица во добра и услуги (< или = на АОП 228 од Б" & _
            "ПР)"
        Appearance1.TextHAlignAsString = "Left"
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel324.Appearance = Appearance1
        Me.UltraLabel324.Location = New System.Drawing.Point(724, 127)
        Me.UltraLabel324.Name = "UltraLabel324"
        Me.UltraLabel324.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel324.TabIndex = 64
        Me.UltraLabel324.Text = "618"
        Appearance2.TextHAlignAsString = "Left"
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel392.Appearance = Appearance2
        Me.UltraLabel392.Location = New System.Drawing.Point(589, 129)
        Me.UltraLabel392.Name = "UltraLabel392"
        Me.UltraLabel392.Size = New System.Drawing.Size(42, 20)
        Me.UltraLabel392.TabIndex = 63
        Me.UltraLabel392.Text = " 414д"
        Appearance3.TextHAlignAsString = "Left"
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel325.Appearance = Appearance3
        Me.UltraLabel325.Location = New System.Drawing.Point(3, 126)
        Me.UltraLabel325.Name = "UltraLabel325"
        Me.UltraLabel325.Size = New System.Drawing.Size(580, 20)
        Me.UltraLabel325.TabIndex = 63
        Me.UltraLabel325.Text = " Помош за вработените (< или = на АОП 216 од БПР)"
        Appearance4.TextHAlignAsString = "Left"
        Appearance4.TextVAlignAsString = "Middle"
        Me.UltraLabel326.Appearance = Appearance4
        Me.UltraLabel326.Location = New System.Drawing.Point(724, 386)
        Me.UltraLabel326.Name = "UltraLabel326"
        Me.UltraLabel326.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel326.TabIndex = 62
        Me.UltraLabel326.Text = "626"
        Appearance5.TextHAlignAsString = "Left"
        Appearance5.TextVAlignAsString = "Middle"
        Me.UltraLabel391.Appearance = Appearance5
        Me.UltraLabel391.Location = New System.Drawing.Point(591, 362)
        Me.UltraLabel391.Name = "UltraLabel391"
        Me.UltraLabel391.Size = New System.Drawing.Size(42, 20)
        Me.UltraLabel391.TabIndex = 67
        Me.UltraLabel391.Text = " 460д"
        Appearance6.TextHAlignAsString = "Left"
        Appearance6.TextVAlignAsString = "Middle"
        Me.UltraLabel327.Appearance = Appearance6
        Me.UltraLabel327.Location = New System.Drawing.Point(5, 359)
        Me.UltraLabel327.Name = "UltraLabel327"
        Me.UltraLabel327.Size = New System.Drawing.Size(580, 20)
        Me.UltraLabel327.TabIndex = 67
        Me.UltraLabel327.Text = " Плати (< или = на АОП 231 од БПР)"
        Appearance7.TextHAlignAsString = "Left"
        Appearance7.TextVAlignAsString = "Middle"
        Me.UltraLabel328.Appearance = Appearance7
        Me.UltraLabel328.Location = New System.Drawing.Point(726, 283)
        Me.UltraLabel328.Name = "UltraLabel328"
        Me.UltraLabel328.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel328.TabIndex = 66
        Me.UltraLabel328.Text = "623"
        Appearance8.TextHAlignAsString = "Left"
        Appearance8.TextVAlignAsString = "Middle"
        Me.UltraLabel390.Appearance = Appearance8
        Me.UltraLabel390.Location = New System.Drawing.Point(591, 258)
        Me.UltraLabel390.Name = "UltraLabel390"
        Me.UltraLabel390.Size = New System.Drawing.Size(42, 20)
        Me.UltraLabel390.TabIndex = 65
        Me.UltraLabel390.Text = " 450д"
        Appearance9.TextHAlignAsString = "Left"
        Appearance9.TextVAlignAsString = "Middle"
        Me.UltraLabel329.Appearance = Appearance9
        Me.UltraLabel329.Location = New System.Drawing.Point(5, 255)
        Me.UltraLabel329.Name = "UltraLabel329"
        Me.UltraLabel329.Size = New System.Drawing.Size(580, 20)
        Me.UltraLabel329.TabIndex = 65
        Me.UltraLabel329.Text = " Помошти, донации и други давања на субјектите во добра и услуги (< или = на АОП " & _
            "227 од БПР)"
        Appearance10.TextHAlignAsString = "Left"
        Appearance10.TextVAlignAsString = "Middle"
        Me.UltraLabel330.Appearance = Appearance10
        Me.UltraLabel330.Location = New System.Drawing.Point(724, 101)
        Me.UltraLabel330.Name = "UltraLabel330"
        Me.UltraLabel330.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel330.TabIndex = 61
        Me.UltraLabel330.Text = "617"
        Appearance11.TextHAlignAsString = "Left"
        Appearance11.TextVAlignAsString = "Middle"
        Me.UltraLabel389.Appearance = Appearance11
        Me.UltraLabel389.Location = New System.Drawing.Point(589, 103)
        Me.UltraLabel389.Name = "UltraLabel389"
        Me.UltraLabel389.Size = New System.Drawing.Size(42, 20)
        Me.UltraLabel389.TabIndex = 58
        Me.UltraLabel389.Text = " 414д"
        Appearance12.TextHAlignAsString = "Left"
        Appearance12.TextVAlignAsString = "Middle"
        Me.UltraLabel331.Appearance = Appearance12
        Me.UltraLabel331.Location = New System.Drawing.Point(3, 100)
        Me.UltraLabel331.Name = "UltraLabel331"
        Me.UltraLabel331.Size = New System.Drawing.Size(580, 20)
        Me.UltraLabel331.TabIndex = 58
        Me.UltraLabel331.Text = " Помош за семејствата на вработените (< или = на АОП 216 од БПР)"
        Appearance13.TextHAlignAsString = "Left"
        Appearance13.TextVAlignAsString = "Middle"
        Me.UltraLabel332.Appearance = Appearance13
        Me.UltraLabel332.Location = New System.Drawing.Point(724, 361)
        Me.UltraLabel332.Name = "UltraLabel332"
        Me.UltraLabel332.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel332.TabIndex = 57
        Me.UltraLabel332.Text = "625"
        Appearance14.TextHAlignAsString = "Left"
        Appearance14.TextVAlignAsString = "Middle"
        Me.UltraLabel388.Appearance = Appearance14
        Me.UltraLabel388.Location = New System.Drawing.Point(591, 336)
        Me.UltraLabel388.Name = "UltraLabel388"
        Me.UltraLabel388.Size = New System.Drawing.Size(42, 20)
        Me.UltraLabel388.TabIndex = 56
        Me.UltraLabel388.Text = " "
        Appearance15.TextHAlignAsString = "Left"
        Appearance15.TextVAlignAsString = "Middle"
        Me.UltraLabel333.Appearance = Appearance15
        Me.UltraLabel333.Location = New System.Drawing.Point(5, 333)
        Me.UltraLabel333.Name = "UltraLabel333"
        Me.UltraLabel333.Size = New System.Drawing.Size(580, 20)
        Me.UltraLabel333.TabIndex = 56
        Me.UltraLabel333.Text = " IV. Плати и надомест на плати"
        Appearance16.TextHAlignAsString = "Left"
        Appearance16.TextVAlignAsString = "Middle"
        Me.UltraLabel334.Appearance = Appearance16
        Me.UltraLabel334.Location = New System.Drawing.Point(726, 257)
        Me.UltraLabel334.Name = "UltraLabel334"
        Me.UltraLabel334.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel334.TabIndex = 60
        Me.UltraLabel334.Text = "622"
        Appearance17.TextHAlignAsString = "Left"
        Appearance17.TextVAlignAsString = "Middle"
        Me.UltraLabel335.Appearance = Appearance17
        Me.UltraLabel335.Location = New System.Drawing.Point(724, 74)
        Me.UltraLabel335.Name = "UltraLabel335"
        Me.UltraLabel335.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel335.TabIndex = 59
        Me.UltraLabel335.Text = "616"
        Appearance18.TextHAlignAsString = "Left"
        Appearance18.TextVAlignAsString = "Middle"
        Me.UltraLabel387.Appearance = Appearance18
        Me.UltraLabel387.Location = New System.Drawing.Point(589, 77)
        Me.UltraLabel387.Name = "UltraLabel387"
        Me.UltraLabel387.Size = New System.Drawing.Size(42, 20)
        Me.UltraLabel387.TabIndex = 76
        Me.UltraLabel387.Text = " 414д"
        Appearance19.TextHAlignAsString = "Left"
        Appearance19.TextVAlignAsString = "Middle"
        Me.UltraLabel336.Appearance = Appearance19
        Me.UltraLabel336.Location = New System.Drawing.Point(3, 74)
        Me.UltraLabel336.Name = "UltraLabel336"
        Me.UltraLabel336.Size = New System.Drawing.Size(580, 20)
        Me.UltraLabel336.TabIndex = 76
        Me.UltraLabel336.Text = " Подароци за деца (< или = на АОП 216 од БПР)"
        Appearance20.TextHAlignAsString = "Left"
        Appearance20.TextVAlignAsString = "Middle"
        Me.UltraLabel386.Appearance = Appearance20
        Me.UltraLabel386.Location = New System.Drawing.Point(591, 233)
        Me.UltraLabel386.Name = "UltraLabel386"
        Me.UltraLabel386.Size = New System.Drawing.Size(42, 20)
        Me.UltraLabel386.TabIndex = 79
        Me.UltraLabel386.Text = " "
        Appearance21.TextHAlignAsString = "Left"
        Appearance21.TextVAlignAsString = "Middle"
        Me.UltraLabel338.Appearance = Appearance21
        Me.UltraLabel338.Location = New System.Drawing.Point(5, 230)
        Me.UltraLabel338.Name = "UltraLabel338"
        Me.UltraLabel338.Size = New System.Drawing.Size(580, 20)
        Me.UltraLabel338.TabIndex = 79
        Me.UltraLabel338.Text = " III. Помошти, донации и други давачки "
        Appearance22.TextHAlignAsString = "Left"
        Appearance22.TextVAlignAsString = "Middle"
        Me.UltraLabel339.Appearance = Appearance22
        Me.UltraLabel339.Location = New System.Drawing.Point(724, 49)
        Me.UltraLabel339.Name = "UltraLabel339"
        Me.UltraLabel339.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel339.TabIndex = 78
        Me.UltraLabel339.Text = "615"
        Appearance23.TextHAlignAsString = "Left"
        Appearance23.TextVAlignAsString = "Middle"
        Me.UltraLabel385.Appearance = Appearance23
        Me.UltraLabel385.Location = New System.Drawing.Point(589, 51)
        Me.UltraLabel385.Name = "UltraLabel385"
        Me.UltraLabel385.Size = New System.Drawing.Size(42, 20)
        Me.UltraLabel385.TabIndex = 77
        Me.UltraLabel385.Text = " 414д"
        Appearance24.TextHAlignAsString = "Left"
        Appearance24.TextVAlignAsString = "Middle"
        Me.UltraLabel340.Appearance = Appearance24
        Me.UltraLabel340.Location = New System.Drawing.Point(3, 48)
        Me.UltraLabel340.Name = "UltraLabel340"
        Me.UltraLabel340.Size = New System.Drawing.Size(580, 20)
        Me.UltraLabel340.TabIndex = 77
        Me.UltraLabel340.Text = " Отпремнини за пензија (< или = на АОП 216 од БПР)"
        Appearance25.TextHAlignAsString = "Left"
        Appearance25.TextVAlignAsString = "Middle"
        Me.UltraLabel341.Appearance = Appearance25
        Me.UltraLabel341.Location = New System.Drawing.Point(726, 205)
        Me.UltraLabel341.Name = "UltraLabel341"
        Me.UltraLabel341.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel341.TabIndex = 74
        Me.UltraLabel341.Text = "621"
        Appearance26.TextHAlignAsString = "Left"
        Appearance26.TextVAlignAsString = "Middle"
        Me.UltraLabel384.Appearance = Appearance26
        Me.UltraLabel384.Location = New System.Drawing.Point(591, 207)
        Me.UltraLabel384.Name = "UltraLabel384"
        Me.UltraLabel384.Size = New System.Drawing.Size(42, 20)
        Me.UltraLabel384.TabIndex = 69
        Me.UltraLabel384.Text = " 417д"
        Appearance27.TextHAlignAsString = "Left"
        Appearance27.TextVAlignAsString = "Middle"
        Me.UltraLabel343.Appearance = Appearance27
        Me.UltraLabel343.Location = New System.Drawing.Point(5, 204)
        Me.UltraLabel343.Name = "UltraLabel343"
        Me.UltraLabel343.Size = New System.Drawing.Size(580, 20)
        Me.UltraLabel343.TabIndex = 69
        Me.UltraLabel343.Text = " Издатоци за повремени и привремени работи (< или = на АОП 219 од БПР)"
        Appearance28.TextHAlignAsString = "Left"
        Appearance28.TextVAlignAsString = "Middle"
        Me.UltraLabel344.Appearance = Appearance28
        Me.UltraLabel344.Location = New System.Drawing.Point(726, 179)
        Me.UltraLabel344.Name = "UltraLabel344"
        Me.UltraLabel344.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel344.TabIndex = 68
        Me.UltraLabel344.Text = "620"
        Appearance29.TextHAlignAsString = "Left"
        Appearance29.TextVAlignAsString = "Middle"
        Me.UltraLabel383.Appearance = Appearance29
        Me.UltraLabel383.Location = New System.Drawing.Point(591, 181)
        Me.UltraLabel383.Name = "UltraLabel383"
        Me.UltraLabel383.Size = New System.Drawing.Size(42, 20)
        Me.UltraLabel383.TabIndex = 71
        Me.UltraLabel383.Text = " 417д"
        Appearance30.TextHAlignAsString = "Left"
        Appearance30.TextVAlignAsString = "Middle"
        Me.UltraLabel345.Appearance = Appearance30
        Me.UltraLabel345.Location = New System.Drawing.Point(5, 178)
        Me.UltraLabel345.Name = "UltraLabel345"
        Me.UltraLabel345.Size = New System.Drawing.Size(580, 20)
        Me.UltraLabel345.TabIndex = 71
        Me.UltraLabel345.Text = " Издатоци за авторски хонорари  (< или = на АОП 219 од БПР)"
        Appearance31.TextHAlignAsString = "Left"
        Appearance31.TextVAlignAsString = "Middle"
        Me.UltraLabel346.Appearance = Appearance31
        Me.UltraLabel346.Location = New System.Drawing.Point(3, 22)
        Me.UltraLabel346.Name = "UltraLabel346"
        Me.UltraLabel346.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel346.TabIndex = 80
        Me.UltraLabel346.Text = " II. Други расходи"
        '
        'UltraTabPageControl15
        '
        Me.UltraTabPageControl15.Controls.Add(Me.c639)
        Me.UltraTabPageControl15.Controls.Add(Me.c638)
        Me.UltraTabPageControl15.Controls.Add(Me.c636)
        Me.UltraTabPageControl15.Controls.Add(Me.c635)
        Me.UltraTabPageControl15.Controls.Add(Me.c634)
        Me.UltraTabPageControl15.Controls.Add(Me.c633)
        Me.UltraTabPageControl15.Controls.Add(Me.c630)
        Me.UltraTabPageControl15.Controls.Add(Me.c629)
        Me.UltraTabPageControl15.Controls.Add(Me.pp640)
        Me.UltraTabPageControl15.Controls.Add(Me.pp639)
        Me.UltraTabPageControl15.Controls.Add(Me.pp638)
        Me.UltraTabPageControl15.Controls.Add(Me.pp637)
        Me.UltraTabPageControl15.Controls.Add(Me.pp636)
        Me.UltraTabPageControl15.Controls.Add(Me.pp635)
        Me.UltraTabPageControl15.Controls.Add(Me.pp634)
        Me.UltraTabPageControl15.Controls.Add(Me.pp633)
        Me.UltraTabPageControl15.Controls.Add(Me.pp632)
        Me.UltraTabPageControl15.Controls.Add(Me.pp631)
        Me.UltraTabPageControl15.Controls.Add(Me.pp630)
        Me.UltraTabPageControl15.Controls.Add(Me.pp629)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel348)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel412)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel349)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel350)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel411)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel351)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel410)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel355)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel356)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel409)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel357)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel408)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel360)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel361)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel407)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel362)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel406)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel363)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel365)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel366)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel405)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel367)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel368)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel404)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel369)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel403)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel370)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel372)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel373)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel402)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel374)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel375)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel401)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel376)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel377)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel400)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel378)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel399)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel379)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel380)
        Me.UltraTabPageControl15.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl15.Name = "UltraTabPageControl15"
        Me.UltraTabPageControl15.Size = New System.Drawing.Size(958, 563)
        '
        'c639
        '
        Me.c639.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.c639.Location = New System.Drawing.Point(649, 301)
        Me.c639.Name = "c639"
        Me.c639.Size = New System.Drawing.Size(73, 25)
        Me.c639.TabIndex = 191
        '
        'c638
        '
        Me.c638.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.c638.Location = New System.Drawing.Point(649, 275)
        Me.c638.Name = "c638"
        Me.c638.Size = New System.Drawing.Size(73, 25)
        Me.c638.TabIndex = 191
        '
        'c636
        '
        Me.c636.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.c636.Location = New System.Drawing.Point(649, 223)
        Me.c636.Name = "c636"
        Me.c636.Size = New System.Drawing.Size(73, 25)
        Me.c636.TabIndex = 191
        '
        'c635
        '
        Me.c635.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.c635.Location = New System.Drawing.Point(649, 197)
        Me.c635.Name = "c635"
        Me.c635.Size = New System.Drawing.Size(73, 25)
        Me.c635.TabIndex = 191
        '
        'c634
        '
        Me.c634.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.c634.Location = New System.Drawing.Point(649, 171)
        Me.c634.Name = "c634"
        Me.c634.Size = New System.Drawing.Size(73, 25)
        Me.c634.TabIndex = 191
        '
        'c633
        '
        Me.c633.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.c633.Location = New System.Drawing.Point(649, 145)
        Me.c633.Name = "c633"
        Me.c633.Size = New System.Drawing.Size(73, 25)
        Me.c633.TabIndex = 191
        '
        'c630
        '
        Me.c630.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.c630.Location = New System.Drawing.Point(649, 41)
        Me.c630.Name = "c630"
        Me.c630.Size = New System.Drawing.Size(73, 25)
        Me.c630.TabIndex = 191
        '
        'c629
        '
        Me.c629.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.c629.Location = New System.Drawing.Point(649, 16)
        Me.c629.Name = "c629"
        Me.c629.Size = New System.Drawing.Size(73, 25)
        Me.c629.TabIndex = 191
        '
        'pp640
        '
        Me.pp640.Location = New System.Drawing.Point(771, 354)
        Me.pp640.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp640.Name = "pp640"
        Me.pp640.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp640.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp640.Size = New System.Drawing.Size(125, 24)
        Me.pp640.TabIndex = 151
        '
        'pp639
        '
        Me.pp639.Location = New System.Drawing.Point(771, 302)
        Me.pp639.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp639.Name = "pp639"
        Me.pp639.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp639.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp639.Size = New System.Drawing.Size(125, 24)
        Me.pp639.TabIndex = 147
        '
        'pp638
        '
        Me.pp638.Location = New System.Drawing.Point(771, 276)
        Me.pp638.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp638.Name = "pp638"
        Me.pp638.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp638.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp638.Size = New System.Drawing.Size(125, 24)
        Me.pp638.TabIndex = 149
        '
        'pp637
        '
        Me.pp637.Location = New System.Drawing.Point(771, 250)
        Me.pp637.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp637.Name = "pp637"
        Me.pp637.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp637.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp637.Size = New System.Drawing.Size(125, 24)
        Me.pp637.TabIndex = 154
        '
        'pp636
        '
        Me.pp636.Location = New System.Drawing.Point(771, 224)
        Me.pp636.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp636.Name = "pp636"
        Me.pp636.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp636.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp636.Size = New System.Drawing.Size(125, 24)
        Me.pp636.TabIndex = 161
        '
        'pp635
        '
        Me.pp635.Location = New System.Drawing.Point(771, 198)
        Me.pp635.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp635.Name = "pp635"
        Me.pp635.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp635.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp635.Size = New System.Drawing.Size(125, 24)
        Me.pp635.TabIndex = 160
        '
        'pp634
        '
        Me.pp634.Location = New System.Drawing.Point(771, 172)
        Me.pp634.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp634.Name = "pp634"
        Me.pp634.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp634.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp634.Size = New System.Drawing.Size(125, 24)
        Me.pp634.TabIndex = 163
        '
        'pp633
        '
        Me.pp633.Location = New System.Drawing.Point(771, 146)
        Me.pp633.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp633.Name = "pp633"
        Me.pp633.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp633.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp633.Size = New System.Drawing.Size(125, 24)
        Me.pp633.TabIndex = 162
        '
        'pp632
        '
        Me.pp632.Location = New System.Drawing.Point(771, 120)
        Me.pp632.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp632.Name = "pp632"
        Me.pp632.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp632.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp632.Size = New System.Drawing.Size(125, 24)
        Me.pp632.TabIndex = 159
        '
        'pp631
        '
        Me.pp631.Location = New System.Drawing.Point(771, 94)
        Me.pp631.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp631.Name = "pp631"
        Me.pp631.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp631.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp631.Size = New System.Drawing.Size(125, 24)
        Me.pp631.TabIndex = 156
        '
        'pp630
        '
        Me.pp630.Location = New System.Drawing.Point(771, 42)
        Me.pp630.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp630.Name = "pp630"
        Me.pp630.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp630.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp630.Size = New System.Drawing.Size(125, 24)
        Me.pp630.TabIndex = 158
        '
        'pp629
        '
        Me.pp629.Location = New System.Drawing.Point(771, 17)
        Me.pp629.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp629.Name = "pp629"
        Me.pp629.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp629.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp629.Size = New System.Drawing.Size(125, 24)
        Me.pp629.TabIndex = 157
        '
        'UltraLabel348
        '
        Appearance32.TextHAlignAsString = "Left"
        Appearance32.TextVAlignAsString = "Middle"
        Me.UltraLabel348.Appearance = Appearance32
        Me.UltraLabel348.Location = New System.Drawing.Point(730, 354)
        Me.UltraLabel348.Name = "UltraLabel348"
        Me.UltraLabel348.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel348.TabIndex = 135
        Me.UltraLabel348.Text = "640"
        '
        'UltraLabel412
        '
        Appearance33.TextHAlignAsString = "Left"
        Appearance33.TextVAlignAsString = "Middle"
        Me.UltraLabel412.Appearance = Appearance33
        Me.UltraLabel412.Location = New System.Drawing.Point(601, 328)
        Me.UltraLabel412.Name = "UltraLabel412"
        Me.UltraLabel412.Size = New System.Drawing.Size(44, 20)
        Me.UltraLabel412.TabIndex = 136
        Me.UltraLabel412.Text = " "
        '
        'UltraLabel349
        '
        Appearance34.TextHAlignAsString = "Left"
        Appearance34.TextVAlignAsString = "Middle"
        Me.UltraLabel349.Appearance = Appearance34
        Me.UltraLabel349.Location = New System.Drawing.Point(6, 328)
        Me.UltraLabel349.Name = "UltraLabel349"
        Me.UltraLabel349.Size = New System.Drawing.Size(589, 20)
        Me.UltraLabel349.TabIndex = 136
        Me.UltraLabel349.Text = " Д. ПОСЕБНИ ПОДАТОЦИ"
        '
        'UltraLabel350
        '
        Appearance35.TextHAlignAsString = "Left"
        Appearance35.TextVAlignAsString = "Middle"
        Me.UltraLabel350.Appearance = Appearance35
        Me.UltraLabel350.Location = New System.Drawing.Point(728, 172)
        Me.UltraLabel350.Name = "UltraLabel350"
        Me.UltraLabel350.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel350.TabIndex = 140
        Me.UltraLabel350.Text = "634"
        '
        'UltraLabel411
        '
        Appearance36.TextHAlignAsString = "Left"
        Appearance36.TextVAlignAsString = "Middle"
        Me.UltraLabel411.Appearance = Appearance36
        Me.UltraLabel411.Location = New System.Drawing.Point(599, 173)
        Me.UltraLabel411.Name = "UltraLabel411"
        Me.UltraLabel411.Size = New System.Drawing.Size(44, 20)
        Me.UltraLabel411.TabIndex = 143
        Me.UltraLabel411.Text = "730д"
        '
        'UltraLabel351
        '
        Appearance37.TextHAlignAsString = "Left"
        Appearance37.TextVAlignAsString = "Middle"
        Me.UltraLabel351.Appearance = Appearance37
        Me.UltraLabel351.Location = New System.Drawing.Point(4, 173)
        Me.UltraLabel351.Name = "UltraLabel351"
        Me.UltraLabel351.Size = New System.Drawing.Size(589, 20)
        Me.UltraLabel351.TabIndex = 143
        Me.UltraLabel351.Text = " Приходи од придонеси (< или = на АОП 244 од БПР)"
        '
        'UltraLabel410
        '
        Appearance38.TextHAlignAsString = "Left"
        Appearance38.TextVAlignAsString = "Middle"
        Me.UltraLabel410.Appearance = Appearance38
        Me.UltraLabel410.Location = New System.Drawing.Point(601, 302)
        Me.UltraLabel410.Name = "UltraLabel410"
        Me.UltraLabel410.Size = New System.Drawing.Size(44, 20)
        Me.UltraLabel410.TabIndex = 137
        Me.UltraLabel410.Text = "750д"
        '
        'UltraLabel355
        '
        Appearance39.TextHAlignAsString = "Left"
        Appearance39.TextVAlignAsString = "Middle"
        Me.UltraLabel355.Appearance = Appearance39
        Me.UltraLabel355.Location = New System.Drawing.Point(6, 302)
        Me.UltraLabel355.Name = "UltraLabel355"
        Me.UltraLabel355.Size = New System.Drawing.Size(589, 20)
        Me.UltraLabel355.TabIndex = 137
        Me.UltraLabel355.Text = " Приходи од изработка на делови и ситен инвентар во сопствена режија (<= на АОП 2" & _
            "46)"
        '
        'UltraLabel356
        '
        Appearance40.TextHAlignAsString = "Left"
        Appearance40.TextVAlignAsString = "Middle"
        Me.UltraLabel356.Appearance = Appearance40
        Me.UltraLabel356.Location = New System.Drawing.Point(728, 146)
        Me.UltraLabel356.Name = "UltraLabel356"
        Me.UltraLabel356.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel356.TabIndex = 118
        Me.UltraLabel356.Text = "633"
        '
        'UltraLabel409
        '
        Appearance41.TextHAlignAsString = "Left"
        Appearance41.TextVAlignAsString = "Middle"
        Me.UltraLabel409.Appearance = Appearance41

    End Sub

End Class
