Partial Class Fin_Bilans_TP_PrihodiRashodi
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance216 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance217 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance218 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance220 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance221 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance222 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance223 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance224 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance225 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance226 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance227 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance228 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance229 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance230 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance231 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance232 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance233 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance234 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance235 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance236 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance237 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance238 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance239 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance240 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance241 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance242 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance243 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance244 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance245 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance246 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance247 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance248 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance249 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance250 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance180 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance179 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance177 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance178 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance183 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance184 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance

        Me.UltraLabel171.Text = "800"
        Appearance216.TextVAlignAsString = "Middle"
        Me.UltraLabel55.Appearance = Appearance216
        Me.UltraLabel55.Location = New System.Drawing.Point(10, 221)
        Me.UltraLabel55.Name = "UltraLabel55"
        Me.UltraLabel55.Size = New System.Drawing.Size(577, 23)
        Me.UltraLabel55.TabIndex = 14
        Me.UltraLabel55.Text = " НЕТО-ПРИХОД ПРЕД ОДАНОЧУВАЊЕ"
        Appearance217.TextVAlignAsString = "Middle"
        Me.UltraLabel170.Appearance = Appearance217
        Me.UltraLabel170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel170.Location = New System.Drawing.Point(593, 105)
        Me.UltraLabel170.Name = "UltraLabel170"
        Me.UltraLabel170.Size = New System.Drawing.Size(112, 23)
        Me.UltraLabel170.TabIndex = 23
        Me.UltraLabel170.Text = "од 440-448 дез 446 и 422"
        Appearance218.TextVAlignAsString = "Middle"
        Me.UltraLabel56.Appearance = Appearance218
        Me.UltraLabel56.Location = New System.Drawing.Point(10, 105)
        Me.UltraLabel56.Name = "UltraLabel56"
        Me.UltraLabel56.Size = New System.Drawing.Size(577, 23)
        Me.UltraLabel56.TabIndex = 23
        Me.UltraLabel56.Text = " Дневници, патни трошоци и теренски додатоци и други надоместоци утврдени со Зак" & _
            "он"
        Appearance220.TextVAlignAsString = "Middle"
        Me.UltraLabel169.Appearance = Appearance220
        Me.UltraLabel169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel169.Location = New System.Drawing.Point(593, 424)
        Me.UltraLabel169.Name = "UltraLabel169"
        Me.UltraLabel169.Size = New System.Drawing.Size(112, 23)
        Me.UltraLabel169.TabIndex = 22
        Me.UltraLabel169.Text = " 351"
        Appearance221.TextVAlignAsString = "Middle"
        Me.UltraLabel57.Appearance = Appearance221
        Me.UltraLabel57.Location = New System.Drawing.Point(10, 424)
        Me.UltraLabel57.Name = "UltraLabel57"
        Me.UltraLabel57.Size = New System.Drawing.Size(577, 23)
        Me.UltraLabel57.TabIndex = 22
        Me.UltraLabel57.Text = " Алат, погонски и канцелариски инвентар, мебел и транспортни средства"
        Appearance222.TextVAlignAsString = "Middle"
        Me.UltraLabel168.Appearance = Appearance222
        Me.UltraLabel168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel168.Location = New System.Drawing.Point(593, 308)
        Me.UltraLabel168.Name = "UltraLabel168"
        Me.UltraLabel168.Size = New System.Drawing.Size(112, 23)
        Me.UltraLabel168.TabIndex = 21
        Me.UltraLabel168.Text = " "
        Appearance223.TextVAlignAsString = "Middle"
        Me.UltraLabel58.Appearance = Appearance223
        Me.UltraLabel58.Location = New System.Drawing.Point(10, 308)
        Me.UltraLabel58.Name = "UltraLabel58"
        Me.UltraLabel58.Size = New System.Drawing.Size(577, 23)
        Me.UltraLabel58.TabIndex = 21
        Me.UltraLabel58.Text = "ВРЕДНОСТ НА СРЕДСТВА ЗА РАБОТА"
        Appearance224.TextVAlignAsString = "Middle"
        Me.UltraLabel166.Appearance = Appearance224
        Me.UltraLabel166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel166.Location = New System.Drawing.Point(593, 76)
        Me.UltraLabel166.Name = "UltraLabel166"
        Me.UltraLabel166.Size = New System.Drawing.Size(112, 23)
        Me.UltraLabel166.TabIndex = 25
        Me.UltraLabel166.Text = " 449"
        Appearance225.TextVAlignAsString = "Middle"
        Me.UltraLabel59.Appearance = Appearance225
        Me.UltraLabel59.Location = New System.Drawing.Point(10, 192)
        Me.UltraLabel59.Name = "UltraLabel59"
        Me.UltraLabel59.Size = New System.Drawing.Size(577, 23)
        Me.UltraLabel59.TabIndex = 26
        Me.UltraLabel59.Text = " Б. Финансиски резултат"
        Appearance226.TextVAlignAsString = "Middle"
        Me.UltraLabel165.Appearance = Appearance226
        Me.UltraLabel165.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel165.Location = New System.Drawing.Point(593, 395)
        Me.UltraLabel165.Name = "UltraLabel165"
        Me.UltraLabel165.Size = New System.Drawing.Size(112, 23)
        Me.UltraLabel165.TabIndex = 24
        Me.UltraLabel165.Text = " 012+013 - 019"
        Appearance227.TextVAlignAsString = "Middle"
        Me.UltraLabel60.Appearance = Appearance227
        Me.UltraLabel60.Location = New System.Drawing.Point(10, 76)
        Me.UltraLabel60.Name = "UltraLabel60"
        Me.UltraLabel60.Size = New System.Drawing.Size(577, 23)
        Me.UltraLabel60.TabIndex = 25
        Me.UltraLabel60.Text = " Канцелариски трошоци и набавка на стручна литература"
        Appearance228.TextVAlignAsString = "Middle"
        Me.UltraLabel61.Appearance = Appearance228
        Me.UltraLabel61.Location = New System.Drawing.Point(10, 395)
        Me.UltraLabel61.Name = "UltraLabel61"
        Me.UltraLabel61.Size = New System.Drawing.Size(577, 23)
        Me.UltraLabel61.TabIndex = 24
        Me.UltraLabel61.Text = " Постројки и опрема"
        Appearance229.TextVAlignAsString = "Middle"
        Me.UltraLabel163.Appearance = Appearance229
        Me.UltraLabel163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel163.Location = New System.Drawing.Point(593, 163)
        Me.UltraLabel163.Name = "UltraLabel163"
        Me.UltraLabel163.Size = New System.Drawing.Size(112, 23)
        Me.UltraLabel163.TabIndex = 16
        Me.UltraLabel163.Text = " 431 до 439"
        Appearance230.TextVAlignAsString = "Middle"
        Me.UltraLabel62.Appearance = Appearance230
        Me.UltraLabel62.Location = New System.Drawing.Point(10, 279)
        Me.UltraLabel62.Name = "UltraLabel62"
        Me.UltraLabel62.Size = New System.Drawing.Size(577, 23)
        Me.UltraLabel62.TabIndex = 17
        Me.UltraLabel62.Text = " В. Посебни податоци"
        Appearance231.TextVAlignAsString = "Middle"
        Me.UltraLabel162.Appearance = Appearance231
        Me.UltraLabel162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel162.Location = New System.Drawing.Point(593, 47)
        Me.UltraLabel162.Name = "UltraLabel162"
        Me.UltraLabel162.Size = New System.Drawing.Size(112, 23)
        Me.UltraLabel162.TabIndex = 15
        Me.UltraLabel162.Text = " 445"
        Appearance232.TextVAlignAsString = "Middle"
        Me.UltraLabel63.Appearance = Appearance232
        Me.UltraLabel63.Location = New System.Drawing.Point(10, 163)
        Me.UltraLabel63.Name = "UltraLabel63"
        Me.UltraLabel63.Size = New System.Drawing.Size(577, 23)
        Me.UltraLabel63.TabIndex = 16
        Me.UltraLabel63.Text = " Други расходи неопходни за остварување на приходите"
        Appearance233.TextVAlignAsString = "Middle"
        Me.UltraLabel161.Appearance = Appearance233
        Me.UltraLabel161.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel161.Location = New System.Drawing.Point(593, 366)
        Me.UltraLabel161.Name = "UltraLabel161"
        Me.UltraLabel161.Size = New System.Drawing.Size(112, 23)
        Me.UltraLabel161.TabIndex = 20
        Me.UltraLabel161.Text = " 011"
        Appearance234.TextVAlignAsString = "Middle"
        Me.UltraLabel64.Appearance = Appearance234
        Me.UltraLabel64.Location = New System.Drawing.Point(10, 47)
        Me.UltraLabel64.Name = "UltraLabel64"
        Me.UltraLabel64.Size = New System.Drawing.Size(577, 23)
        Me.UltraLabel64.TabIndex = 15
        Me.UltraLabel64.Text = " Платени премии за осигурување на деловниот имот и сите задолжителни видови на"
        Appearance235.TextVAlignAsString = "Middle"
        Me.UltraLabel160.Appearance = Appearance235
        Me.UltraLabel160.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel160.Location = New System.Drawing.Point(593, 250)
        Me.UltraLabel160.Name = "UltraLabel160"
        Me.UltraLabel160.Size = New System.Drawing.Size(112, 23)
        Me.UltraLabel160.TabIndex = 19
        Me.UltraLabel160.Text = " 801"
        Appearance236.TextVAlignAsString = "Middle"
        Me.UltraLabel65.Appearance = Appearance236
        Me.UltraLabel65.Location = New System.Drawing.Point(10, 366)
        Me.UltraLabel65.Name = "UltraLabel65"
        Me.UltraLabel65.Size = New System.Drawing.Size(577, 23)
        Me.UltraLabel65.TabIndex = 20
        Me.UltraLabel65.Text = " Градежни објекти"
        Appearance237.TextVAlignAsString = "Middle"
        Me.UltraLabel159.Appearance = Appearance237
        Me.UltraLabel159.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel159.Location = New System.Drawing.Point(593, 134)
        Me.UltraLabel159.Name = "UltraLabel159"
        Me.UltraLabel159.Size = New System.Drawing.Size(112, 23)
        Me.UltraLabel159.TabIndex = 18
        Me.UltraLabel159.Text = "од450 до 479"
        Appearance238.TextVAlignAsString = "Middle"
        Me.UltraLabel66.Appearance = Appearance238
        Me.UltraLabel66.Location = New System.Drawing.Point(10, 250)
        Me.UltraLabel66.Name = "UltraLabel66"
        Me.UltraLabel66.Size = New System.Drawing.Size(577, 23)
        Me.UltraLabel66.TabIndex = 19
        Me.UltraLabel66.Text = "ЗАГУБА ПРЕД ОДАНОЧУВАЊЕ"
        Appearance239.TextVAlignAsString = "Middle"
        Me.UltraLabel158.Appearance = Appearance239
        Me.UltraLabel158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel158.Location = New System.Drawing.Point(593, 18)
        Me.UltraLabel158.Name = "UltraLabel158"
        Me.UltraLabel158.Size = New System.Drawing.Size(112, 23)
        Me.UltraLabel158.TabIndex = 10
        Me.UltraLabel158.Text = "233 447"
        Appearance240.TextVAlignAsString = "Middle"
        Me.UltraLabel67.Appearance = Appearance240
        Me.UltraLabel67.Location = New System.Drawing.Point(10, 134)
        Me.UltraLabel67.Name = "UltraLabel67"
        Me.UltraLabel67.Size = New System.Drawing.Size(577, 23)
        Me.UltraLabel67.TabIndex = 18
        Me.UltraLabel67.Text = " Трошоци што даночниот обврзник е должен да ги направи според одредени прописи"
        Appearance241.TextVAlignAsString = "Middle"
        Me.UltraLabel68.Appearance = Appearance241
        Me.UltraLabel68.Location = New System.Drawing.Point(10, 18)
        Me.UltraLabel68.Name = "UltraLabel68"
        Me.UltraLabel68.Size = New System.Drawing.Size(577, 23)
        Me.UltraLabel68.TabIndex = 10
        Me.UltraLabel68.Text = " Платени царини, акцизи, даноци на имот, комунални такси и други јавни давачки"
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.d34)
        Me.UltraTabPageControl3.Controls.Add(Me.d36)
        Me.UltraTabPageControl3.Controls.Add(Me.d33)
        Me.UltraTabPageControl3.Controls.Add(Me.d35)
        Me.UltraTabPageControl3.Controls.Add(Me.d32)
        Me.UltraTabPageControl3.Controls.Add(Me.d31)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel73)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel76)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel77)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel80)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel81)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel85)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel178)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel90)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel93)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel176)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel94)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel97)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel174)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel98)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel101)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel164)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel102)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(1, 24)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(888, 525)
        '
        'd34
        '
        Me.d34.Location = New System.Drawing.Point(741, 105)
        Me.d34.MaskInput = "-nnn,nnn,nnn"
        Me.d34.Name = "d34"
        Me.d34.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d34.Size = New System.Drawing.Size(137, 24)
        Me.d34.TabIndex = 88
        '
        'd36
        '
        Me.d36.Location = New System.Drawing.Point(741, 192)
        Me.d36.MaskInput = "-nnn,nnn,nnn"
        Me.d36.Name = "d36"
        Me.d36.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d36.Size = New System.Drawing.Size(137, 24)
        Me.d36.TabIndex = 89
        '
        'd33
        '
        Me.d33.Location = New System.Drawing.Point(741, 76)
        Me.d33.MaskInput = "-nnn,nnn,nnn"
        Me.d33.Name = "d33"
        Me.d33.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d33.Size = New System.Drawing.Size(137, 24)
        Me.d33.TabIndex = 101
        '
        'd35
        '
        Me.d35.Location = New System.Drawing.Point(741, 163)
        Me.d35.MaskInput = "-nnn,nnn,nnn"
        Me.d35.Name = "d35"
        Me.d35.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d35.Size = New System.Drawing.Size(137, 24)
        Me.d35.TabIndex = 102
        '
        'd32
        '
        Me.d32.Location = New System.Drawing.Point(741, 47)
        Me.d32.MaskInput = "-nnn,nnn,nnn"
        Me.d32.Name = "d32"
        Me.d32.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d32.Size = New System.Drawing.Size(137, 24)
        Me.d32.TabIndex = 99
        '
        'd31
        '
        Me.d31.Location = New System.Drawing.Point(741, 18)
        Me.d31.MaskInput = "-nnn,nnn,nnn"
        Me.d31.Name = "d31"
        Me.d31.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d31.Size = New System.Drawing.Size(137, 24)
        Me.d31.TabIndex = 97
        '
        'UltraLabel73
        '
        Appearance242.TextVAlignAsString = "Middle"
        Me.UltraLabel73.Appearance = Appearance242
        Me.UltraLabel73.Location = New System.Drawing.Point(707, 105)
        Me.UltraLabel73.Name = "UltraLabel73"
        Me.UltraLabel73.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel73.TabIndex = 85
        Me.UltraLabel73.Text = "34"
        '
        'UltraLabel76
        '
        Appearance243.TextVAlignAsString = "Middle"
        Me.UltraLabel76.Appearance = Appearance243
        Me.UltraLabel76.Location = New System.Drawing.Point(707, 192)
        Me.UltraLabel76.Name = "UltraLabel76"
        Me.UltraLabel76.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel76.TabIndex = 84
        Me.UltraLabel76.Text = "36"
        '
        'UltraLabel77
        '
        Appearance244.TextVAlignAsString = "Middle"
        Me.UltraLabel77.Appearance = Appearance244
        Me.UltraLabel77.Location = New System.Drawing.Point(707, 76)
        Me.UltraLabel77.Name = "UltraLabel77"
        Me.UltraLabel77.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel77.TabIndex = 80
        Me.UltraLabel77.Text = "33"
        '
        'UltraLabel80
        '
        Appearance245.TextVAlignAsString = "Middle"
        Me.UltraLabel80.Appearance = Appearance245
        Me.UltraLabel80.Location = New System.Drawing.Point(707, 163)
        Me.UltraLabel80.Name = "UltraLabel80"
        Me.UltraLabel80.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel80.TabIndex = 64
        Me.UltraLabel80.Text = "35"
        '
        'UltraLabel81
        '
        Appearance246.TextVAlignAsString = "Middle"
        Me.UltraLabel81.Appearance = Appearance246
        Me.UltraLabel81.Location = New System.Drawing.Point(707, 47)
        Me.UltraLabel81.Name = "UltraLabel81"
        Me.UltraLabel81.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel81.TabIndex = 63
        Me.UltraLabel81.Text = "32"
        '
        'UltraLabel85
        '
        Appearance247.TextVAlignAsString = "Middle"
        Me.UltraLabel85.Appearance = Appearance247
        Me.UltraLabel85.Location = New System.Drawing.Point(707, 18)
        Me.UltraLabel85.Name = "UltraLabel85"
        Me.UltraLabel85.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel85.TabIndex = 53
        Me.UltraLabel85.Text = " 31"
        '
        'UltraLabel178
        '
        Appearance248.TextVAlignAsString = "Middle"
        Me.UltraLabel178.Appearance = Appearance248
        Me.UltraLabel178.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel178.Location = New System.Drawing.Point(579, 106)
        Me.UltraLabel178.Name = "UltraLabel178"
        Me.UltraLabel178.Size = New System.Drawing.Size(122, 23)
        Me.UltraLabel178.TabIndex = 74
        Me.UltraLabel178.Text = "663"
        '
        'UltraLabel90
        '
        Appearance249.TextVAlignAsString = "Middle"
        Me.UltraLabel90.Appearance = Appearance249
        Me.UltraLabel90.Location = New System.Drawing.Point(10, 105)
        Me.UltraLabel90.Name = "UltraLabel90"
        Me.UltraLabel90.Size = New System.Drawing.Size(563, 23)
        Me.UltraLabel90.TabIndex = 74
        Me.UltraLabel90.Text = " Трговски стоки и готови производи"
        '
        'UltraLabel93
        '
        Appearance114.TextVAlignAsString = "Middle"
        Me.UltraLabel93.Appearance = Appearance114
        Me.UltraLabel93.Location = New System.Drawing.Point(10, 192)
        Me.UltraLabel93.Name = "UltraLabel93"
        Me.UltraLabel93.Size = New System.Drawing.Size(563, 23)
        Me.UltraLabel93.TabIndex = 77
        Me.UltraLabel93.Text = " Број на месеци на вршење на дејноста"
        '
        'UltraLabel176
        '
        Appearance113.TextVAlignAsString = "Middle"
        Me.UltraLabel176.Appearance = Appearance113
        Me.UltraLabel176.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel176.Location = New System.Drawing.Point(579, 77)
        Me.UltraLabel176.Name = "UltraLabel176"
        Me.UltraLabel176.Size = New System.Drawing.Size(122, 23)
        Me.UltraLabel176.TabIndex = 76
        Me.UltraLabel176.Text = " 630"
        '
        'UltraLabel94
        '
        Appearance250.TextVAlignAsString = "Middle"
        Me.UltraLabel94.Appearance = Appearance250
        Me.UltraLabel94.Location = New System.Drawing.Point(10, 76)
        Me.UltraLabel94.Name = "UltraLabel94"
        Me.UltraLabel94.Size = New System.Drawing.Size(563, 23)
        Me.UltraLabel94.TabIndex = 76
        Me.UltraLabel94.Text = " Производство во тек (недовршено производство и полупроизводи)"
        '
        'UltraLabel97
        '
        Appearance180.TextVAlignAsString = "Middle"
        Me.UltraLabel97.Appearance = Appearance180
        Me.UltraLabel97.Location = New System.Drawing.Point(10, 163)
        Me.UltraLabel97.Name = "UltraLabel97"
        Me.UltraLabel97.Size = New System.Drawing.Size(563, 23)
        Me.UltraLabel97.TabIndex = 67
        Me.UltraLabel97.Text = " Број на работници"
        '
        'UltraLabel174
        '
        Appearance179.TextVAlignAsString = "Middle"
        Me.UltraLabel174.Appearance = Appearance179
        Me.UltraLabel174.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel174.Location = New System.Drawing.Point(579, 48)
        Me.UltraLabel174.Name = "UltraLabel174"
        Me.UltraLabel174.Size = New System.Drawing.Size(122, 23)
        Me.UltraLabel174.TabIndex = 66
        Me.UltraLabel174.Text = " 310"
        '
        'UltraLabel98
        '
        Appearance177.TextVAlignAsString = "Middle"
        Me.UltraLabel98.Appearance = Appearance177
        Me.UltraLabel98.Location = New System.Drawing.Point(10, 47)
        Me.UltraLabel98.Name = "UltraLabel98"
        Me.UltraLabel98.Size = New System.Drawing.Size(563, 23)
        Me.UltraLabel98.TabIndex = 66
        Me.UltraLabel98.Text = " Суровини и други материјали"
        '
        'UltraLabel101
        '
        Appearance178.TextVAlignAsString = "Middle"
        Me.UltraLabel101.Appearance = Appearance178
        Me.UltraLabel101.Location = New System.Drawing.Point(10, 134)
        Me.UltraLabel101.Name = "UltraLabel101"
        Me.UltraLabel101.Size = New System.Drawing.Size(563, 23)
        Me.UltraLabel101.TabIndex = 69
        Me.UltraLabel101.Text = " ПОДАТОЦИ ЗА ВРАБОТЕНИ ЛИЦА"
        '
        'UltraLabel164
        '
        Appearance183.TextVAlignAsString = "Middle"
        Me.UltraLabel164.Appearance = Appearance183
        Me.UltraLabel164.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel164.Location = New System.Drawing.Point(579, 19)
        Me.UltraLabel164.Name = "UltraLabel164"
        Me.UltraLabel164.Size = New System.Drawing.Size(122, 23)
        Me.UltraLabel164.TabIndex = 61
        Me.UltraLabel164.Text = " "
        '
        'UltraLabel102
        '
        Appearance184.TextVAlignAsString = "Middle"
        Me.UltraLabel102.Appearance = Appearance184
        Me.UltraLabel102.Location = New System.Drawing.Point(10, 18)
        Me.UltraLabel102.Name = "UltraLabel102"
        Me.UltraLabel102.Size = New System.Drawing.Size(563, 23)
        Me.UltraLabel102.TabIndex = 61
        Me.UltraLabel102.Text = "ВРЕДНОСТ НА ЗАЛИХИ"
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.a17)
        Me.UltraTabPageControl6.Controls.Add(Me.a16)
        Me.UltraTabPageControl6.Controls.Add(Me.a12)
        Me.UltraTabPageControl6.Controls.Add(Me.a08)
        Me.UltraTabPageControl6.Controls.Add(Me.a04)
        Me.UltraTabPageControl6.Controls.Add(Me.a15)
        Me.UltraTabPageControl6.Controls.Add(Me.a11)
        Me.UltraTabPageControl6.Controls.Add(Me.a07)
        Me.UltraTabPageControl6.Controls.Add(Me.a03)
        Me.UltraTabPageControl6.Controls.Add(Me.a14)
        Me.UltraTabPageControl6.Controls.Add(Me.a10)
        Me.UltraTabPageControl6.Controls.Add(Me.a06)
        Me.UltraTabPageControl6.Controls.Add(Me.a02)
        Me.UltraTabPageControl6.Controls.Add(Me.a13)
        Me.UltraTabPageControl6.Controls.Add(Me.a09)
        Me.UltraTabPageControl6.Controls.Add(Me.a05)
        Me.UltraTabPageControl6.Controls.Add(Me.a01)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel35)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel36)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel40)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel46)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel52)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel69)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel70)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel71)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel72)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel74)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel75)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel78)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel79)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel82)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel83)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel84)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel86)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel87)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel88)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel89)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel91)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel92)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel95)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel96)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel99)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel100)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel103)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel104)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel105)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel106)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel107)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel108)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel109)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel110)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(1, 24)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(895, 525)
        '
        'a17
        '
        Me.a17.Location = New System.Drawing.Point(742, 478)
        Me.a17.MaskInput = "nnn,nnn,nnn"
        Me.a17.Name = "a17"
        Me.a17.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a17.Size = New System.Drawing.Size(137, 24)
        Me.a17.TabIndex = 1
        '
        'a16
        '
        Me.a16.Location = New System.Drawing.Point(742, 449)
        Me.a16.MaskInput = "nnn,nnn,nnn"
        Me.a16.Name = "a16"
        Me.a16.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a16.Size = New System.Drawing.Size(137, 24)
        Me.a16.TabIndex = 1
        '
        'a12
        '
        Me.a12.Location = New System.Drawing.Point(742, 333)
        Me.a12.MaskInput = "nnn,nnn,nnn"
        Me.a12.Name = "a12"
        Me.a12.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a12.Size = New System.Drawing.Size(137, 24)
        Me.a12.TabIndex = 1
        '
        'a08
        '
        Me.a08.Location = New System.Drawing.Point(742, 217)
        Me.a08.MaskInput = "nnn,nnn,nnn"
        Me.a08.Name = "a08"
        Me.a08.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a08.Size = New System.Drawing.Size(137, 24)
        Me.a08.TabIndex = 1
        '
        'a04
        '
        Me.a04.Location = New System.Drawing.Point(742, 101)
        Me.a04.MaskInput = "nnn,nnn,nnn"
        Me.a04.Name = "a04"
        Me.a04.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a04.Size = New System.Drawing.Size(137, 24)
        Me.a04.TabIndex = 1
        '
        'a15
        '
        Me.a15.Location = New System.Drawing.Point(742, 420)
        Me.a15.MaskInput = "nnn,nnn,nnn"
        Me.a15.Name = "a15"
        Me.a15.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a15.Size = New System.Drawing.Size(137, 24)
        Me.a15.TabIndex = 1
        '
        'a11
        '
        Me.a11.Location = New System.Drawing.Point(742, 304)
        Me.a11.MaskInput = "nnn,nnn,nnn"
        Me.a11.Name = "a11"
        Me.a11.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a11.Size = New System.Drawing.Size(137, 24)
        Me.a11.TabIndex = 1
        '
        'a07
        '
        Me.a07.Location = New System.Drawing.Point(742, 188)
        Me.a07.MaskInput = "nnn,nnn,nnn"
        Me.a07.Name = "a07"
        Me.a07.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a07.Size = New System.Drawing.Size(137, 24)
        Me.a07.TabIndex = 1
        '
        'a03
        '
        Me.a03.Location = New System.Drawing.Point(742, 72)
        Me.a03.MaskInput = "nnn,nnn,nnn"
        Me.a03.Name = "a03"
        Me.a03.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.a03.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a03.Size = New System.Drawing.Size(137, 24)
        Me.a03.TabIndex = 1
        '
        'a14
        '
        Me.a14.Location = New System.Drawing.Point(742, 391)
        Me.a14.MaskInput = "nnn,nnn,nnn"
        Me.a14.Name = "a14"
        Me.a14.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a14.Size = New System.Drawing.Size(137, 24)
        Me.a14.TabIndex = 1
        '
        'a10
        '
        Me.a10.Location = New System.Drawing.Point(742, 275)
        Me.a10.MaskInput = "nnn,nnn,nnn"
        Me.a10.Name = "a10"
        Me.a10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a10.Size = New System.Drawing.Size(137, 24)
        Me.a10.TabIndex = 1
    End Sub

End Class
