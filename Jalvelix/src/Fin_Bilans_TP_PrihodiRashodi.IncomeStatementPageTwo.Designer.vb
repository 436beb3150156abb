Partial Class Fin_Bilans_TP_PrihodiRashodi
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96a As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97a As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98a As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance99a As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'UltraLabel20
        '
        Me.UltraLabel20.Text = " Трошоци за извршени услуги кои имаат карактер на материјални трошоци  (транспорт" &
            "ни и други услуги)"
        Appearance96.TextVAlignAsString = "Middle"
        Me.UltraLabel12.Appearance = Appearance96
        Me.UltraLabel12.Location = New System.Drawing.Point(11, 217)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(555, 23)
        Me.UltraLabel12.TabIndex = 0
        Me.UltraLabel12.Text = " Вредност на потрошени суровини и материјали на реализирани готови производи"
        '
        'UltraLabel7
        '
        Appearance97.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance97
        Me.UltraLabel7.Location = New System.Drawing.Point(11, 101)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(555, 23)
        Me.UltraLabel7.TabIndex = 0
        Me.UltraLabel7.Text = " Приходи од продажба на суровини, материјали и трговски стоки"
        '
        'UltraLabel27
        '
        Appearance98.TextVAlignAsString = "Middle"
        Me.UltraLabel27.Appearance = Appearance98
        Me.UltraLabel27.Location = New System.Drawing.Point(11, 420)
        Me.UltraLabel27.Name = "UltraLabel27"
        Me.UltraLabel27.Size = New System.Drawing.Size(555, 23)
        Me.UltraLabel27.TabIndex = 0
        Me.UltraLabel27.Text = " Исплатени бруто-плати на вработените"
        '
        'UltraLabel19
        '
        Appearance99.TextVAlignAsString = "Middle"
        Me.UltraLabel19.Appearance = Appearance99
        Me.UltraLabel19.Location = New System.Drawing.Point(11, 304)
        Me.UltraLabel19.Name = "UltraLabel19"
        Me.UltraLabel19.Size = New System.Drawing.Size(555, 23)
        Me.UltraLabel19.TabIndex = 0
        Me.UltraLabel19.Text = " Закупнина на работни простории"
        '
        'UltraLabel11
        '
        Appearance96a.TextVAlignAsString = "Middle"
        Me.UltraLabel11.Appearance = Appearance96a
        Me.UltraLabel11.Location = New System.Drawing.Point(11, 188)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(555, 23)
        Me.UltraLabel11.TabIndex = 0
        Me.UltraLabel11.Text = " ВКУПНИ РАСХОДИ"
        '
        'UltraLabel5
        '
        Appearance97a.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance97a
        Me.UltraLabel5.Location = New System.Drawing.Point(11, 72)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(555, 23)
        Me.UltraLabel5.TabIndex = 0
        Me.UltraLabel5.Text = " Приходи од продажба на готови производи"
        '
        'UltraLabel26
        '
        Appearance98a.TextVAlignAsString = "Middle"
        Me.UltraLabel26.Appearance = Appearance98a
        Me.UltraLabel26.Location = New System.Drawing.Point(11, 391)
        Me.UltraLabel26.Name = "UltraLabel26"
        Me.UltraLabel26.Size = New System.Drawing.Size(555, 23)
        Me.UltraLabel26.TabIndex = 0
        Me.UltraLabel26.Text = " Трошоци по основ на камати на кредити"
        '
        'UltraLabel18
        '
        Appearance99a.TextVAlignAsString = "Middle"
        Me.UltraLabel18.Appearance = Appearance99a
        Me.UltraLabel18.Location = New System.Drawing.Point(11, 275)
        Me.UltraLabel18.Name = "UltraLabel18"
        Me.UltraLabel18.Size = New System.Drawing.Size(555, 23)
        Me.UltraLabel18.TabIndex = 0
        Me.UltraLabel18.Text = " Вредност на потрошената енергија"
        '
        'UltraLabel10
        '
        Dim Appearance96aa As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance96aa.TextVAlignAsString = "Middle"
        Me.UltraLabel10.Appearance = Appearance96aa
        Me.UltraLabel10.Location = New System.Drawing.Point(11, 159)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(555, 23)
        Me.UltraLabel10.TabIndex = 0
        Me.UltraLabel10.Text = " Други неспомнати приходи"
        '
        'UltraLabel157
        '
        Dim Appearance97aa As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance97aa.TextVAlignAsString = "Middle"
        Me.UltraLabel157.Appearance = Appearance97aa
        Me.UltraLabel157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel157.Location = New System.Drawing.Point(572, 478)
        Me.UltraLabel157.Name = "UltraLabel157"
        Me.UltraLabel157.Size = New System.Drawing.Size(130, 23)
        Me.UltraLabel157.TabIndex = 0
        Me.UltraLabel157.Text = " 230"
        '
        'UltraLabel152
        '
        Dim Appearance98aa As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance98aa.TextVAlignAsString = "Middle"
        Me.UltraLabel152.Appearance = Appearance98aa
        Me.UltraLabel152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel152.Location = New System.Drawing.Point(572, 333)
        Me.UltraLabel152.Name = "UltraLabel152"
        Me.UltraLabel152.Size = New System.Drawing.Size(130, 23)
        Me.UltraLabel152.TabIndex = 0
        Me.UltraLabel152.Text = "446 и од 410-419"
        '
        'UltraLabel156
        '
        Dim Appearance99aa As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance99aa.TextVAlignAsString = "Middle"
        Me.UltraLabel156.Appearance = Appearance99aa
        Me.UltraLabel156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel156.Location = New System.Drawing.Point(572, 449)
        Me.UltraLabel156.Name = "UltraLabel156"
        Me.UltraLabel156.Size = New System.Drawing.Size(130, 23)
        Me.UltraLabel156.TabIndex = 0
        Me.UltraLabel156.Text = " 421"
        '
        'UltraLabel151
        '
        Dim Appearance96ab As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance96ab.TextVAlignAsString = "Middle"
        Me.UltraLabel151.Appearance = Appearance96ab
        Me.UltraLabel151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel151.Location = New System.Drawing.Point(572, 304)
        Me.UltraLabel151.Name = "UltraLabel151"
        Me.UltraLabel151.Size = New System.Drawing.Size(130, 23)
        Me.UltraLabel151.TabIndex = 0
        Me.UltraLabel151.Text = " 414"
        '
        'UltraLabel146
        '
        Dim Appearance97ab As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance97ab.TextVAlignAsString = "Middle"
        Me.UltraLabel146.Appearance = Appearance97ab
        Me.UltraLabel146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel146.Location = New System.Drawing.Point(572, 159)
        Me.UltraLabel146.Name = "UltraLabel146"
        Me.UltraLabel146.Size = New System.Drawing.Size(130, 23)
        Me.UltraLabel146.TabIndex = 0
        Me.UltraLabel146.Text = "од 749 - 779"
        '
        'UltraLabel155
        '
        Dim Appearance98ab As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance98ab.TextVAlignAsString = "Middle"
        Me.UltraLabel155.Appearance = Appearance98ab
        Me.UltraLabel155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel155.Location = New System.Drawing.Point(572, 420)
        Me.UltraLabel155.Name = "UltraLabel155"
        Me.UltraLabel155.Size = New System.Drawing.Size(130, 23)
        Me.UltraLabel155.TabIndex = 0
        Me.UltraLabel155.Text = " 420"
        '
        'UltraLabel150
        '
        Dim Appearance99ab As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance99ab.TextVAlignAsString = "Middle"
        Me.UltraLabel150.Appearance = Appearance99ab
        Me.UltraLabel150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel150.Location = New System.Drawing.Point(572, 275)
        Me.UltraLabel150.Name = "UltraLabel150"
        Me.UltraLabel150.Size = New System.Drawing.Size(130, 23)
        Me.UltraLabel150.TabIndex = 0
        Me.UltraLabel150.Text = " 402 ,. 403"
        '
        'UltraLabel145
        '
        Dim Appearance96ac As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance96ac.TextVAlignAsString = "Middle"
        Me.UltraLabel145.Appearance = Appearance96ac
        Me.UltraLabel145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel145.Location = New System.Drawing.Point(572, 130)
        Me.UltraLabel145.Name = "UltraLabel145"
        Me.UltraLabel145.Size = New System.Drawing.Size(130, 23)
        Me.UltraLabel145.TabIndex = 0
        Me.UltraLabel145.Text = " 741,746,747,748"
        '
        'UltraLabel154
        '
        Dim Appearance97ac As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance97ac.TextVAlignAsString = "Middle"
        Me.UltraLabel154.Appearance = Appearance97ac
        Me.UltraLabel154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel154.Location = New System.Drawing.Point(572, 391)
        Me.UltraLabel154.Name = "UltraLabel154"
        Me.UltraLabel154.Size = New System.Drawing.Size(130, 23)
        Me.UltraLabel154.TabIndex = 0
        Me.UltraLabel154.Text = " 470"
        '
        'UltraLabel149
        '
        Dim Appearance98ac As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance98ac.TextVAlignAsString = "Middle"
        Me.UltraLabel149.Appearance = Appearance98ac
        Me.UltraLabel149.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel149.Location = New System.Drawing.Point(572, 246)
        Me.UltraLabel149.Name = "UltraLabel149"
        Me.UltraLabel149.Size = New System.Drawing.Size(130, 23)
        Me.UltraLabel149.TabIndex = 0
        Me.UltraLabel149.Text = " 701"
        '
        'UltraLabel128
        '
        Dim Appearance99ac As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance99ac.TextVAlignAsString = "Middle"
        Me.UltraLabel128.Appearance = Appearance99ac
        Me.UltraLabel128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel128.Location = New System.Drawing.Point(572, 101)
        Me.UltraLabel128.Name = "UltraLabel128"
        Me.UltraLabel128.Size = New System.Drawing.Size(130, 23)
        Me.UltraLabel128.TabIndex = 0
        Me.UltraLabel128.Text = " 743"
        '
        'UltraLabel153
        '
        Dim Appearance96ad As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance96ad.TextVAlignAsString = "Middle"
        Me.UltraLabel153.Appearance = Appearance96ad
        Me.UltraLabel153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel153.Location = New System.Drawing.Point(572, 362)
        Me.UltraLabel153.Name = "UltraLabel153"
        Me.UltraLabel153.Size = New System.Drawing.Size(130, 23)
        Me.UltraLabel153.TabIndex = 0
        Me.UltraLabel153.Text = " 430"
        '
        'UltraLabel148
        '
        Dim Appearance97ad As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance97ad.TextVAlignAsString = "Middle"
        Me.UltraLabel148.Appearance = Appearance97ad
        Me.UltraLabel148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel148.Location = New System.Drawing.Point(572, 217)
        Me.UltraLabel148.Name = "UltraLabel148"
        Me.UltraLabel148.Size = New System.Drawing.Size(130, 23)
        Me.UltraLabel148.TabIndex = 0
        Me.UltraLabel148.Text = "400 до 409 без 402 403"
        '
        'UltraLabel111
        '
        Dim Appearance98ad As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance98ad.TextVAlignAsString = "Middle"
        Me.UltraLabel111.Appearance = Appearance98ad
        Me.UltraLabel111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel111.Location = New System.Drawing.Point(572, 72)
        Me.UltraLabel111.Name = "UltraLabel111"
        Me.UltraLabel111.Size = New System.Drawing.Size(130, 23)
        Me.UltraLabel111.TabIndex = 0
        Me.UltraLabel111.Text = " 740,744,745"
        '
        'UltraLabel3
        '
        Dim Appearance99ad As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance99ad.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance99ad
        Me.UltraLabel3.Location = New System.Drawing.Point(11, 43)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(555, 23)
        Me.UltraLabel3.TabIndex = 0
        Me.UltraLabel3.Text = "ВКУПНИ ПРИХОДИ"
        '
        'UltraLabel25
        '
        Dim Appearance96ae As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance96ae.TextVAlignAsString = "Middle"
        Me.UltraLabel25.Appearance = Appearance96ae
        Me.UltraLabel25.Location = New System.Drawing.Point(11, 362)
        Me.UltraLabel25.Name = "UltraLabel25"
        Me.UltraLabel25.Size = New System.Drawing.Size(555, 23)
        Me.UltraLabel25.TabIndex = 0
        Me.UltraLabel25.Text = " Пресметана амортизција"
        '
        'UltraLabel17
        '
        Dim Appearance97ae As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance97ae.TextVAlignAsString = "Middle"
        Me.UltraLabel17.Appearance = Appearance97ae
        Me.UltraLabel17.Location = New System.Drawing.Point(11, 246)
        Me.UltraLabel17.Name = "UltraLabel17"
        Me.UltraLabel17.Size = New System.Drawing.Size(555, 23)
        Me.UltraLabel17.TabIndex = 0
        Me.UltraLabel17.Text = " Набавна вредност на продадени суровини, материјали и трговски стоки"
        '
        'UltraLabel9
        '
        Dim Appearance98ae As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance98ae.TextVAlignAsString = "Middle"
        Me.UltraLabel9.Appearance = Appearance98ae
        Me.UltraLabel9.Location = New System.Drawing.Point(11, 130)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(555, 23)
        Me.UltraLabel9.TabIndex = 0
        Me.UltraLabel9.Text = " Приходи од извршени услуги"
        '
        'UltraLabel1
        '
        Dim Appearance99ae As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance99ae.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance99ae
        Me.UltraLabel1.Location = New System.Drawing.Point(11, 14)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(691, 23)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "А. Приходи и расходи од самостојна дејност"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.d28)
        Me.UltraTabPageControl2.Controls.Add(Me.d24)
        Me.UltraTabPageControl2.Controls.Add(Me.d21)
        Me.UltraTabPageControl2.Controls.Add(Me.d27)
        Me.UltraTabPageControl2.Controls.Add(Me.d23)
        Me.UltraTabPageControl2.Controls.Add(Me.d20)
        Me.UltraTabPageControl2.Controls.Add(Me.d30)
        Me.UltraTabPageControl2.Controls.Add(Me.d26)
        Me.UltraTabPageControl2.Controls.Add(Me.d19)
        Me.UltraTabPageControl2.Controls.Add(Me.d29)
        Me.UltraTabPageControl2.Controls.Add(Me.d25)
        Me.UltraTabPageControl2.Controls.Add(Me.d22)
        Me.UltraTabPageControl2.Controls.Add(Me.d17)
        Me.UltraTabPageControl2.Controls.Add(Me.d18)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel37)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel38)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel39)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel41)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel42)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel43)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel44)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel45)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel47)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel48)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel49)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel34)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel50)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel51)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel173)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel53)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel172)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel54)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel171)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel55)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel170)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel56)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel169)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel57)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel168)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel58)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel166)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel59)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel165)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel60)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel61)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel163)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel62)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel162)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel63)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel161)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel64)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel160)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel65)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel159)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel66)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel158)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel67)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel68)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(888, 525)
        '
        'd28
        '
        Me.d28.Location = New System.Drawing.Point(741, 395)
        Me.d28.MaskInput = "-nnn,nnn,nnn"
        Me.d28.Name = "d28"
        Me.d28.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d28.Size = New System.Drawing.Size(137, 24)
        Me.d28.TabIndex = 43
        '
        'd24
        '
        Me.d24.Location = New System.Drawing.Point(742, 249)
        Me.d24.MaskInput = "-nnn,nnn,nnn"
        Me.d24.Name = "d24"
        Me.d24.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d24.Size = New System.Drawing.Size(137, 24)
        Me.d24.TabIndex = 42
        '
        'd21
        '
        Me.d21.Location = New System.Drawing.Point(742, 133)
        Me.d21.MaskInput = "-nnn,nnn,nnn"
        Me.d21.Name = "d21"
        Me.d21.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d21.Size = New System.Drawing.Size(137, 24)
        Me.d21.TabIndex = 37
        '
        'd27
        '
        Me.d27.Location = New System.Drawing.Point(741, 366)
        Me.d27.MaskInput = "-nnn,nnn,nnn"
        Me.d27.Name = "d27"
        Me.d27.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d27.Size = New System.Drawing.Size(137, 24)
        Me.d27.TabIndex = 39
        '
        'd23
        '
        Me.d23.Location = New System.Drawing.Point(742, 220)
        Me.d23.MaskInput = "-nnn,nnn,nnn"
        Me.d23.Name = "d23"
        Me.d23.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.d23.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d23.Size = New System.Drawing.Size(137, 24)
        Me.d23.TabIndex = 38
        '
        'd20
        '
        Me.d20.Location = New System.Drawing.Point(742, 104)
        Me.d20.MaskInput = "-nnn,nnn,nnn"
        Me.d20.Name = "d20"
        Me.d20.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d20.Size = New System.Drawing.Size(137, 24)
        Me.d20.TabIndex = 50
        '
        'd30
        '
        Me.d30.Location = New System.Drawing.Point(741, 453)
        Me.d30.MaskInput = "-nnn,nnn,nnn"
        Me.d30.Name = "d30"
        Me.d30.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d30.Size = New System.Drawing.Size(137, 24)
        Me.d30.TabIndex = 49
        '
        'd26
        '
        Me.d26.Location = New System.Drawing.Point(741, 337)
        Me.d26.MaskInput = "-nnn,nnn,nnn"
        Me.d26.Name = "d26"
        Me.d26.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d26.Size = New System.Drawing.Size(137, 24)
        Me.d26.TabIndex = 52
        '
        'd19
        '
        Me.d19.Location = New System.Drawing.Point(742, 75)
        Me.d19.MaskInput = "-nnn,nnn,nnn"
        Me.d19.Name = "d19"
        Me.d19.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d19.Size = New System.Drawing.Size(137, 24)
        Me.d19.TabIndex = 48
        '
        'd29
        '
        Me.d29.Location = New System.Drawing.Point(741, 424)
        Me.d29.MaskInput = "-nnn,nnn,nnn"
        Me.d29.Name = "d29"
        Me.d29.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d29.Size = New System.Drawing.Size(137, 24)
        Me.d29.TabIndex = 45
        '
        'd25
        '
        Me.d25.Location = New System.Drawing.Point(741, 308)
        Me.d25.MaskInput = "-nnn,nnn,nnn"
        Me.d25.Name = "d25"
        Me.d25.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d25.Size = New System.Drawing.Size(137, 24)
        Me.d25.TabIndex = 44
        '
        'd22
        '
        Me.d22.Location = New System.Drawing.Point(742, 162)
        Me.d22.MaskInput = "-nnn,nnn,nnn"
        Me.d22.Name = "d22"
        Me.d22.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d22.Size = New System.Drawing.Size(137, 24)
        Me.d22.TabIndex = 47
        '
        'd17
        '
        Me.d17.Location = New System.Drawing.Point(742, 17)
        Me.d17.MaskInput = "-nnn,nnn,nnn"
        Me.d17.Name = "d17"
        Me.d17.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d17.Size = New System.Drawing.Size(137, 24)
        Me.d17.TabIndex = 46
        '
        'd18
        '
        Me.d18.Location = New System.Drawing.Point(742, 46)
        Me.d18.MaskInput = "-nnn,nnn,nnn"
        Me.d18.Name = "d18"
        Me.d18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d18.Size = New System.Drawing.Size(137, 24)
        Me.d18.TabIndex = 46
        '
        'UltraLabel37
        '
        Dim Appearance97af As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance97af.TextVAlignAsString = "Middle"
        Me.UltraLabel37.Appearance = Appearance97af
        Me.UltraLabel37.Location = New System.Drawing.Point(707, 395)
        Me.UltraLabel37.Name = "UltraLabel37"
        Me.UltraLabel37.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel37.TabIndex = 28
        Me.UltraLabel37.Text = "28"
        '
        'UltraLabel38
        '
        Dim Appearance98af As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance98af.TextVAlignAsString = "Middle"
        Me.UltraLabel38.Appearance = Appearance98af
        Me.UltraLabel38.Location = New System.Drawing.Point(708, 249)
        Me.UltraLabel38.Name = "UltraLabel38"
        Me.UltraLabel38.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel38.TabIndex = 31
        Me.UltraLabel38.Text = " 24"
        '
        'UltraLabel39
        '
        Dim Appearance99af As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance99af.TextVAlignAsString = "Middle"
        Me.UltraLabel39.Appearance = Appearance99af
        Me.UltraLabel39.Location = New System.Drawing.Point(708, 133)
        Me.UltraLabel39.Name = "UltraLabel39"
        Me.UltraLabel39.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel39.TabIndex = 34
        Me.UltraLabel39.Text = " 21"
        '
        'UltraLabel41
        '
        Dim Appearance96ag As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance96ag.TextVAlignAsString = "Middle"
        Me.UltraLabel41.Appearance = Appearance96ag
        Me.UltraLabel41.Location = New System.Drawing.Point(707, 366)
        Me.UltraLabel41.Name = "UltraLabel41"
        Me.UltraLabel41.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel41.TabIndex = 32
        Me.UltraLabel41.Text = "27"
        '
        'UltraLabel42
        '
        Dim Appearance97ag As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance97ag.TextVAlignAsString = "Middle"
        Me.UltraLabel42.Appearance = Appearance97ag
        Me.UltraLabel42.Location = New System.Drawing.Point(708, 220)
        Me.UltraLabel42.Name = "UltraLabel42"
        Me.UltraLabel42.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel42.TabIndex = 33
        Me.UltraLabel42.Text = " 23"
        '
        'UltraLabel43
        '
        Dim Appearance98ag As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance98ag.TextVAlignAsString = "Middle"
        Me.UltraLabel43.Appearance = Appearance98ag
        Me.UltraLabel43.Location = New System.Drawing.Point(708, 104)
        Me.UltraLabel43.Name = "UltraLabel43"
        Me.UltraLabel43.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel43.TabIndex = 29
        Me.UltraLabel43.Text = " 20 "
        '
        'UltraLabel44
        '
        Dim Appearance99ag As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance99ag.TextVAlignAsString = "Middle"
        Me.UltraLabel44.Appearance = Appearance99ag
        Me.UltraLabel44.Location = New System.Drawing.Point(707, 453)
        Me.UltraLabel44.Name = "UltraLabel44"
        Me.UltraLabel44.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel44.TabIndex = 9
        Me.UltraLabel44.Text = "30"
        '
        'UltraLabel45
        '
        Dim Appearance96ah As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance96ah.TextVAlignAsString = "Middle"
        Me.UltraLabel45.Appearance = Appearance96ah
        Me.UltraLabel45.Location = New System.Drawing.Point(707, 337)
        Me.UltraLabel45.Name = "UltraLabel45"
        Me.UltraLabel45.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel45.TabIndex = 8
        Me.UltraLabel45.Text = "26"
        '
        'UltraLabel47
        '
        Dim Appearance97ah As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance97ah.TextVAlignAsString = "Middle"
        Me.UltraLabel47.Appearance = Appearance97ah
        Me.UltraLabel47.Location = New System.Drawing.Point(708, 75)
        Me.UltraLabel47.Name = "UltraLabel47"
        Me.UltraLabel47.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel47.TabIndex = 12
        Me.UltraLabel47.Text = " 19"
        '
        'UltraLabel48
        '
        Dim Appearance98ah As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance98ah.TextVAlignAsString = "Middle"
        Me.UltraLabel48.Appearance = Appearance98ah
        Me.UltraLabel48.Location = New System.Drawing.Point(707, 424)
        Me.UltraLabel48.Name = "UltraLabel48"
        Me.UltraLabel48.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel48.TabIndex = 11
        Me.UltraLabel48.Text = "29"
        '
        'UltraLabel49
        '
        Dim Appearance99ah As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance99ah.TextVAlignAsString = "Middle"
        Me.UltraLabel49.Appearance = Appearance99ah
        Me.UltraLabel49.Location = New System.Drawing.Point(707, 308)
        Me.UltraLabel49.Name = "UltraLabel49"
        Me.UltraLabel49.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel49.TabIndex = 4
        Me.UltraLabel49.Text = " 25"
        '
        'UltraLabel34
        '
        Dim Appearance96ai As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance96ai.TextVAlignAsString = "Middle"
        Me.UltraLabel34.Appearance = Appearance96ai
        Me.UltraLabel34.Location = New System.Drawing.Point(708, 17)
        Me.UltraLabel34.Name = "UltraLabel34"
        Me.UltraLabel34.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel34.TabIndex = 2
        Me.UltraLabel34.Text = "17 "
        '
        'UltraLabel50
        '
        Dim Appearance97ai As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance97ai.TextVAlignAsString = "Middle"
        Me.UltraLabel50.Appearance = Appearance97ai
        Me.UltraLabel50.Location = New System.Drawing.Point(708, 162)
        Me.UltraLabel50.Name = "UltraLabel50"
        Me.UltraLabel50.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel50.TabIndex = 3
        Me.UltraLabel50.Text = " 22"
        '
        'UltraLabel51
        '
        Dim Appearance98ai As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance98ai.TextVAlignAsString = "Middle"
        Me.UltraLabel51.Appearance = Appearance98ai
        Me.UltraLabel51.Location = New System.Drawing.Point(708, 46)
        Me.UltraLabel51.Name = "UltraLabel51"
        Me.UltraLabel51.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel51.TabIndex = 2
        Me.UltraLabel51.Text = " 18 "
        '
        'UltraLabel173
        '
        Dim Appearance99ai As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance99ai.TextVAlignAsString = "Middle"
        Me.UltraLabel173.Appearance = Appearance99ai
        Me.UltraLabel173.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel173.Location = New System.Drawing.Point(593, 453)
        Me.UltraLabel173.Name = "UltraLabel173"
        Me.UltraLabel173.Size = New System.Drawing.Size(112, 23)
        Me.UltraLabel173.TabIndex = 6
        Me.UltraLabel173.Text = " "
        '
        'UltraLabel53
        '
        Dim Appearance96aj As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance96aj.TextVAlignAsString = "Middle"
        Me.UltraLabel53.Appearance = Appearance96aj
        Me.UltraLabel53.Location = New System.Drawing.Point(10, 453)
        Me.UltraLabel53.Name = "UltraLabel53"
        Me.UltraLabel53.Size = New System.Drawing.Size(577, 23)
        Me.UltraLabel53.TabIndex = 6
        Me.UltraLabel53.Text = " Други неспомнати материјални средства"
        '
        'UltraLabel172
        '
        Dim Appearance97aj As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance97aj.TextVAlignAsString = "Middle"
        Me.UltraLabel172.Appearance = Appearance97aj
        Me.UltraLabel172.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel172.Location = New System.Drawing.Point(593, 337)
        Me.UltraLabel172.Name = "UltraLabel172"
        Me.UltraLabel172.Size = New System.Drawing.Size(112, 23)
        Me.UltraLabel172.TabIndex = 5
        Me.UltraLabel172.Text = " 010"
        '
        'UltraLabel54
        '
        Dim Appearance98aj As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance98aj.TextVAlignAsString = "Middle"
        Me.UltraLabel54.Appearance = Appearance98aj
        Me.UltraLabel54.Location = New System.Drawing.Point(10, 337)
        Me.UltraLabel54.Name = "UltraLabel54"
        Me.UltraLabel54.Size = New System.Drawing.Size(577, 23)
        Me.UltraLabel54.TabIndex = 5
        Me.UltraLabel54.Text = " Земјиште и згради"
        '
        'UltraLabel171
        '
        Dim Appearance99aj As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance99aj.TextVAlignAsString = "Middle"
        Me.UltraLabel171.Appearance = Appearance99aj
        Me.UltraLabel171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel171.Location = New System.Drawing.Point(593, 221)
        Me.UltraLabel171.Name = "UltraLabel171"
        Me.UltraLabel171.Size = New System.Drawing.Size(112, 23)
        Me.UltraLabel171.TabIndex = 14
        '
    End Sub


End Class
