Partial Class Fin_Bilans_Org_Formulari
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance622 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance623 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance624 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance625 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance626 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance627 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance628 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance629 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance630 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance631 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance632 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance633 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance634 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance635 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance636 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance637 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance638 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        UltraLabel679.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel679.Location = New System.Drawing.Point(669, 247)
        Me.UltraLabel679.Name = "UltraLabel679"
        Me.UltraLabel679.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel679.TabIndex = 0
        Me.UltraLabel679.Text = "08"
        UltraLabel680.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel680.Location = New System.Drawing.Point(5, 246)
        Me.UltraLabel680.Name = "UltraLabel680"
        Me.UltraLabel680.Size = New System.Drawing.Size(656, 27)
        Me.UltraLabel680.TabIndex = 0
        Me.UltraLabel680.Text = "7. Надоместоци за лица волонтери и за лица ангажирани"
        Appearance622.TextHAlignAsString = "Center"
        Appearance622.TextVAlignAsString = "Middle"
        Me.UltraLabel681.Appearance = Appearance622
        UltraLabel681.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel681.Location = New System.Drawing.Point(669, 214)
        Me.UltraLabel681.Name = "UltraLabel681"
        Me.UltraLabel681.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel681.TabIndex = 0
        Me.UltraLabel681.Text = "07"
        UltraLabel682.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel682.Location = New System.Drawing.Point(5, 213)
        Me.UltraLabel682.Name = "UltraLabel682"
        Me.UltraLabel682.Size = New System.Drawing.Size(656, 27)
        Me.UltraLabel682.TabIndex = 0
        Me.UltraLabel682.Text = "6. Трошоци по основ на уплатени доброволни придонеси во доброволен пензиски фонд " & _
            "над висината"
        Appearance623.TextHAlignAsString = "Center"
        Appearance623.TextVAlignAsString = "Middle"
        Me.UltraLabel683.Appearance = Appearance623
        UltraLabel683.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel683.Location = New System.Drawing.Point(669, 181)
        Me.UltraLabel683.Name = "UltraLabel683"
        Me.UltraLabel683.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel683.TabIndex = 0
        Me.UltraLabel683.Text = "06"
        UltraLabel684.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel684.Location = New System.Drawing.Point(5, 180)
        Me.UltraLabel684.Name = "UltraLabel684"
        Me.UltraLabel684.Size = New System.Drawing.Size(656, 27)
        Me.UltraLabel684.TabIndex = 0
        Me.UltraLabel684.Text = "5. Трошоци по основ на месечни надоместоци на членови на органи на управување над " & _
            "висината утврдена"
        Appearance624.TextHAlignAsString = "Center"
        Appearance624.TextVAlignAsString = "Middle"
        Me.UltraLabel685.Appearance = Appearance624
        UltraLabel685.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel685.Location = New System.Drawing.Point(669, 148)
        Me.UltraLabel685.Name = "UltraLabel685"
        Me.UltraLabel685.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel685.TabIndex = 0
        Me.UltraLabel685.Text = "05"
        Appearance625.TextHAlignAsString = "Center"
        Appearance625.TextVAlignAsString = "Middle"
        Me.UltraLabel686.Appearance = Appearance625
        UltraLabel686.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel686.Location = New System.Drawing.Point(669, 115)
        Me.UltraLabel686.Name = "UltraLabel686"
        Me.UltraLabel686.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel686.TabIndex = 0
        Me.UltraLabel686.Text = "04"
        UltraLabel687.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel687.Location = New System.Drawing.Point(5, 147)
        Me.UltraLabel687.Name = "UltraLabel687"
        Me.UltraLabel687.Size = New System.Drawing.Size(656, 27)
        Me.UltraLabel687.TabIndex = 0
        Me.UltraLabel687.Text = "4. Трошоци за организирана исхрана и превоз исплатени над износите утврдени со за" & _
            "кон"
        Appearance626.TextHAlignAsString = "Center"
        Appearance626.TextVAlignAsString = "Middle"
        Me.UltraLabel688.Appearance = Appearance626
        UltraLabel688.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel688.Location = New System.Drawing.Point(669, 82)
        Me.UltraLabel688.Name = "UltraLabel688"
        Me.UltraLabel688.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel688.TabIndex = 0
        Me.UltraLabel688.Text = "03"
        UltraLabel689.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel689.Location = New System.Drawing.Point(5, 114)
        Me.UltraLabel689.Name = "UltraLabel689"
        Me.UltraLabel689.Size = New System.Drawing.Size(656, 27)
        Me.UltraLabel689.TabIndex = 0
        Me.UltraLabel689.Text = "3. Исплатени надоместоци на трошоци на вработените што не се утврдени со член 11 с" & _
            "тав 1 точка 2 од ЗДД"
        Appearance627.TextHAlignAsString = "Center"
        Appearance627.TextVAlignAsString = "Middle"
        Me.UltraLabel690.Appearance = Appearance627
        UltraLabel690.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel690.Location = New System.Drawing.Point(667, 49)
        Me.UltraLabel690.Name = "UltraLabel690"
        Me.UltraLabel690.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel690.TabIndex = 0
        Me.UltraLabel690.Text = "02"
        UltraLabel691.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel691.Location = New System.Drawing.Point(5, 81)
        Me.UltraLabel691.Name = "UltraLabel691"
        Me.UltraLabel691.Size = New System.Drawing.Size(656, 27)
        Me.UltraLabel691.TabIndex = 0
        Me.UltraLabel691.Text = "2. Исплатени надоместоци на трошоци и други лични примања од работен однос над ут" & _
            "врдениот износ"
        Appearance628.TextHAlignAsString = "Center"
        Appearance628.TextVAlignAsString = "Middle"
        Me.UltraLabel692.Appearance = Appearance628
        UltraLabel692.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel692.Location = New System.Drawing.Point(669, 19)
        Me.UltraLabel692.Name = "UltraLabel692"
        Me.UltraLabel692.Size = New System.Drawing.Size(27, 24)
        Me.UltraLabel692.TabIndex = 0
        Me.UltraLabel692.Text = "01"
        UltraLabel693.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel693.Location = New System.Drawing.Point(3, 48)
        Me.UltraLabel693.Name = "UltraLabel693"
        Me.UltraLabel693.Size = New System.Drawing.Size(656, 27)
        Me.UltraLabel693.TabIndex = 0
        Me.UltraLabel693.Text = "1. Расходи кои не се поврзани со вршење на дејност на субјектот"
        UltraLabel694.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel694.Location = New System.Drawing.Point(5, 3)
        Me.UltraLabel694.Name = "UltraLabel694"
        Me.UltraLabel694.Size = New System.Drawing.Size(656, 39)
        Me.UltraLabel694.TabIndex = 0
        Me.UltraLabel694.Text = "А. Усогласување на непризнаени расходи за даночни цели од тековната година  ( Сум" & _
            " АОП  02 - 06 )"
        '
        'UltraTabPageControl27
        '
        Me.UltraTabPageControl27.Controls.Add(Me.d26)
        Me.UltraTabPageControl27.Controls.Add(Me.d25)
        Me.UltraTabPageControl27.Controls.Add(Me.d24)
        Me.UltraTabPageControl27.Controls.Add(Me.d23)
        Me.UltraTabPageControl27.Controls.Add(Me.d22)
        Me.UltraTabPageControl27.Controls.Add(Me.d21)
        Me.UltraTabPageControl27.Controls.Add(Me.d20)
        Me.UltraTabPageControl27.Controls.Add(Me.d19)
        Me.UltraTabPageControl27.Controls.Add(Me.d18)
        Me.UltraTabPageControl27.Controls.Add(Me.d17)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel735)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel736)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel737)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel738)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel739)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel740)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel741)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel742)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel743)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel744)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel745)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel746)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel747)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel748)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel749)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel750)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel751)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel752)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel753)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel754)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel755)
        Me.UltraTabPageControl27.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl27.Name = "UltraTabPageControl27"
        Me.UltraTabPageControl27.Size = New System.Drawing.Size(956, 544)
        '
        'd26
        '
        Me.d26.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.d26.Location = New System.Drawing.Point(717, 366)
        Me.d26.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d26.Name = "d26"
        Me.d26.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d26.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d26.Size = New System.Drawing.Size(148, 24)
        Me.d26.TabIndex = 17
        '
        'd25
        '
        Me.d25.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.d25.Location = New System.Drawing.Point(717, 333)
        Me.d25.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d25.Name = "d25"
        Me.d25.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d25.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d25.Size = New System.Drawing.Size(148, 24)
        Me.d25.TabIndex = 17
        '
        'd24
        '
        Me.d24.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.d24.Location = New System.Drawing.Point(717, 291)
        Me.d24.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d24.Name = "d24"
        Me.d24.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d24.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d24.Size = New System.Drawing.Size(148, 24)
        Me.d24.TabIndex = 17
        '
        'd23
        '
        Me.d23.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.d23.Location = New System.Drawing.Point(717, 258)
        Me.d23.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d23.Name = "d23"
        Me.d23.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d23.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d23.Size = New System.Drawing.Size(148, 24)
        Me.d23.TabIndex = 17
        '
        'd22
        '
        Me.d22.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.d22.Location = New System.Drawing.Point(717, 225)
        Me.d22.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d22.Name = "d22"
        Me.d22.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d22.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d22.Size = New System.Drawing.Size(148, 24)
        Me.d22.TabIndex = 17
        '
        'd21
        '
        Me.d21.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.d21.Location = New System.Drawing.Point(717, 192)
        Me.d21.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d21.Name = "d21"
        Me.d21.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d21.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d21.Size = New System.Drawing.Size(148, 24)
        Me.d21.TabIndex = 17
        '
        'd20
        '
        Me.d20.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.d20.Location = New System.Drawing.Point(717, 159)
        Me.d20.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d20.Name = "d20"
        Me.d20.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d20.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d20.Size = New System.Drawing.Size(148, 24)
        Me.d20.TabIndex = 17
        '
        'd19
        '
        Me.d19.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.d19.Location = New System.Drawing.Point(717, 117)
        Me.d19.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d19.Name = "d19"
        Me.d19.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d19.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d19.Size = New System.Drawing.Size(148, 24)
        Me.d19.TabIndex = 17
        '
        'd18
        '
        Me.d18.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.d18.Location = New System.Drawing.Point(717, 84)
        Me.d18.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d18.Name = "d18"
        Me.d18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d18.Size = New System.Drawing.Size(148, 24)
        Me.d18.TabIndex = 17
        '
        'd17
        '
        Me.d17.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.d17.Location = New System.Drawing.Point(717, 51)
        Me.d17.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d17.Name = "d17"
        Me.d17.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d17.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d17.Size = New System.Drawing.Size(148, 24)
        Me.d17.TabIndex = 17
        '
        'UltraLabel735
        '
        Appearance629.TextHAlignAsString = "Center"
        Appearance629.TextVAlignAsString = "Middle"
        Me.UltraLabel735.Appearance = Appearance629
        Me.UltraLabel735.Location = New System.Drawing.Point(684, 363)
        Me.UltraLabel735.Name = "UltraLabel735"
        Me.UltraLabel735.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel735.TabIndex = 16
        Me.UltraLabel735.Text = "26"
        '
        'UltraLabel736
        '
        Me.UltraLabel736.Location = New System.Drawing.Point(5, 363)
        Me.UltraLabel736.Name = "UltraLabel736"
        Me.UltraLabel736.Size = New System.Drawing.Size(671, 27)
        Me.UltraLabel736.TabIndex = 16
        Me.UltraLabel736.Text = "25. Други усогласувања на расходи согласно со ЗДД кои посебно не се наведени во п" & _
            "ретходните редни  броеви"
        '
        'UltraLabel737
        '
        Appearance630.TextHAlignAsString = "Center"
        Appearance630.TextVAlignAsString = "Middle"
        Me.UltraLabel737.Appearance = Appearance630
        Me.UltraLabel737.Location = New System.Drawing.Point(684, 321)
        Me.UltraLabel737.Name = "UltraLabel737"
        Me.UltraLabel737.Size = New System.Drawing.Size(27, 36)
        Me.UltraLabel737.TabIndex = 13
        Me.UltraLabel737.Text = "25"
        '
        'UltraLabel738
        '
        Me.UltraLabel738.Location = New System.Drawing.Point(5, 321)
        Me.UltraLabel738.Name = "UltraLabel738"
        Me.UltraLabel738.Size = New System.Drawing.Size(671, 36)
        Me.UltraLabel738.TabIndex = 13
        Me.UltraLabel738.Text = "24. Износ на камати на заеми добиени од содружници или акционери – нерезиденти со" & _
            " најмалку 25% учество во капиталот на друштвото"
        '
        'UltraLabel739
        '
        Appearance631.TextHAlignAsString = "Center"
        Appearance631.TextVAlignAsString = "Middle"
        Me.UltraLabel739.Appearance = Appearance631
        Me.UltraLabel739.Location = New System.Drawing.Point(684, 288)
        Me.UltraLabel739.Name = "UltraLabel739"
        Me.UltraLabel739.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel739.TabIndex = 14
        Me.UltraLabel739.Text = "24"
        '
        'UltraLabel740
        '
        Me.UltraLabel740.Location = New System.Drawing.Point(5, 288)
        Me.UltraLabel740.Name = "UltraLabel740"
        Me.UltraLabel740.Size = New System.Drawing.Size(671, 27)
        Me.UltraLabel740.TabIndex = 14
        Me.UltraLabel740.Text = "23. Износ на затезни камати помеѓу поврзани лица"
        '
        'UltraLabel741
        '
        Appearance632.TextHAlignAsString = "Center"
        Appearance632.TextVAlignAsString = "Middle"
        Me.UltraLabel741.Appearance = Appearance632
        Me.UltraLabel741.Location = New System.Drawing.Point(684, 255)
        Me.UltraLabel741.Name = "UltraLabel741"
        Me.UltraLabel741.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel741.TabIndex = 3
        Me.UltraLabel741.Text = "23"
        '
        'UltraLabel742
        '
        Me.UltraLabel742.Location = New System.Drawing.Point(5, 255)
        Me.UltraLabel742.Name = "UltraLabel742"
        Me.UltraLabel742.Size = New System.Drawing.Size(671, 27)
        Me.UltraLabel742.TabIndex = 3
        Me.UltraLabel742.Text = "22. Износ на делот од камати по заеми кои се добиени од поврзано лице кое не е ба" & _
            "нка или друга"
        '
        'UltraLabel743
        '
        Appearance633.TextHAlignAsString = "Center"
        Appearance633.TextVAlignAsString = "Middle"
        Me.UltraLabel743.Appearance = Appearance633
        Me.UltraLabel743.Location = New System.Drawing.Point(684, 222)
        Me.UltraLabel743.Name = "UltraLabel743"
        Me.UltraLabel743.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel743.TabIndex = 4
        Me.UltraLabel743.Text = "22"
        '
        'UltraLabel744
        '
        Me.UltraLabel744.Location = New System.Drawing.Point(5, 222)
        Me.UltraLabel744.Name = "UltraLabel744"
        Me.UltraLabel744.Size = New System.Drawing.Size(671, 27)
        Me.UltraLabel744.TabIndex = 4
        Me.UltraLabel744.Text = "21. Разлика помеѓу трансферна и пазарна цена остварена меѓу поврзани лица"
        '
        'UltraLabel745
        '
        Appearance634.TextHAlignAsString = "Center"
        Appearance634.TextVAlignAsString = "Middle"
        Me.UltraLabel745.Appearance = Appearance634
        Me.UltraLabel745.Location = New System.Drawing.Point(684, 189)
        Me.UltraLabel745.Name = "UltraLabel745"
        Me.UltraLabel745.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel745.TabIndex = 1
        Me.UltraLabel745.Text = "21"
        '
        'UltraLabel746
        '
        Me.UltraLabel746.Location = New System.Drawing.Point(5, 189)
        Me.UltraLabel746.Name = "UltraLabel746"
        Me.UltraLabel746.Size = New System.Drawing.Size(671, 27)
        Me.UltraLabel746.TabIndex = 1
        Me.UltraLabel746.Text = "20. Трошоци за исправка на вредноста на ненаплатени побарувања"
        '
        'UltraLabel747
        '
        Appearance635.TextHAlignAsString = "Center"
        Appearance635.TextVAlignAsString = "Middle"
        Me.UltraLabel747.Appearance = Appearance635
        Me.UltraLabel747.Location = New System.Drawing.Point(684, 147)
        Me.UltraLabel747.Name = "UltraLabel747"
        Me.UltraLabel747.Size = New System.Drawing.Size(27, 36)
        Me.UltraLabel747.TabIndex = 2
        Me.UltraLabel747.Text = "20"
        '
        'UltraLabel748
        '
        Me.UltraLabel748.Location = New System.Drawing.Point(5, 147)
        Me.UltraLabel748.Name = "UltraLabel748"
        Me.UltraLabel748.Size = New System.Drawing.Size(671, 36)
        Me.UltraLabel748.TabIndex = 2
        Me.UltraLabel748.Text = "19. Пропорционален износ на амортизацијата на средства за кои е искористено даночн" & _
            "о ослободување по основ на реинвестирана добивка во ДБ за 2007 и 2008 година"
        '
        'UltraLabel749
        '
        Appearance636.TextHAlignAsString = "Center"
        Appearance636.TextVAlignAsString = "Middle"
        Me.UltraLabel749.Appearance = Appearance636
        Me.UltraLabel749.Location = New System.Drawing.Point(684, 114)
        Me.UltraLabel749.Name = "UltraLabel749"
        Me.UltraLabel749.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel749.TabIndex = 7
        Me.UltraLabel749.Text = "19"
        '
        'UltraLabel750
        '
        Me.UltraLabel750.Location = New System.Drawing.Point(5, 114)
        Me.UltraLabel750.Name = "UltraLabel750"
        Me.UltraLabel750.Size = New System.Drawing.Size(671, 27)
        Me.UltraLabel750.TabIndex = 7
        Me.UltraLabel750.Text = "18. Траен отпис на ненаплатени побарувања"
        '
        'UltraLabel751
        '
        Appearance637.TextHAlignAsString = "Center"
        Appearance637.TextVAlignAsString = "Middle"
        Me.UltraLabel751.Appearance = Appearance637
        Me.UltraLabel751.Location = New System.Drawing.Point(684, 81)
        Me.UltraLabel751.Name = "UltraLabel751"
        Me.UltraLabel751.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel751.TabIndex = 8
        Me.UltraLabel751.Text = "18"
        '
        'UltraLabel752
        '
        Me.UltraLabel752.Location = New System.Drawing.Point(5, 81)
        Me.UltraLabel752.Name = "UltraLabel752"
        Me.UltraLabel752.Size = New System.Drawing.Size(671, 27)
        Me.UltraLabel752.TabIndex = 8
        Me.UltraLabel752.Text = "17. Трошоци на кало, растур, крш и расипување"
        '
        'UltraLabel753
        '
        Appearance638.TextHAlignAsString = "Center"
        Appearance638.TextVAlignAsString = "Middle"
        Me.UltraLabel753.Appearance = Appearance638
        Me.UltraLabel753.Location = New System.Drawing.Point(684, 48)
        Me.UltraLabel753.Name = "UltraLabel753"
        Me.UltraLabel753.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel753.TabIndex = 5
        Me.UltraLabel753.Text = "17"
        '
        'UltraLabel754
        '
        Me.UltraLabel754.Location = New System.Drawing.Point(5, 48)
        Me.UltraLabel754.Name = "UltraLabel754"
        Me.UltraLabel754.Size = New System.Drawing.Size(671, 27)
        Me.UltraLabel754.TabIndex = 5
        Me.UltraLabel754.Text = "16. Исплати на стипендии"
        '
        'UltraLabel755
        '
        Me.UltraLabel755.Location = New System.Drawing.Point(5, 3)
        Me.UltraLabel755.Name = "UltraLabel755"
        Me.UltraLabel755.Size = New System.Drawing.Size(671, 39)
        Me.UltraLabel755.TabIndex = 6
        Me.UltraLabel755.Text = "А. Усогласување на непризнаени расходи за даночни цели од тековната година  ( Сум" & _
            " АОП  02 - 06 )"
        '
        'UltraTabPageControl25
        '
        Me.UltraTabPageControl25.Controls.Add(Me.d37)
        Me.UltraTabPageControl25.Controls.Add(Me.d36)
        Me.UltraTabPageControl25.Controls.Add(Me.d35)
        Me.UltraTabPageControl25.Controls.Add(Me.d34)
        Me.UltraTabPageControl25.Controls.Add(Me.d33)
        Me.UltraTabPageControl25.Controls.Add(Me.d32)
        Me.UltraTabPageControl25.Controls.Add(Me.d31)
        Me.UltraTabPageControl25.Controls.Add(Me.d30)
        Me.UltraTabPageControl25.Controls.Add(Me.d29)
        Me.UltraTabPageControl25.Controls.Add(Me.d28)
        Me.UltraTabPageControl25.Controls.Add(Me.d27)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel695)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel696)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel697)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel698)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel699)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel700)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel701)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel702)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel703)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel704)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel705)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel706)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel707)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel708)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel709)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel710)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel711)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel712)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel713)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel714)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel715)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel716)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel717)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel718)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel719)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel720)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel721)
        Me.UltraTabPageControl25.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl25.Name = "UltraTabPageControl25"
        Me.UltraTabPageControl25.Size = New System.Drawing.Size(956, 544)
        '
        'd37
        '
        Me.d37.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.d37.Location = New System.Drawing.Point(694, 496)
        Me.d37.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d37.Name = "d37"
        Me.d37.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d37.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d37.Size = New System.Drawing.Size(148, 24)
        Me.d37.TabIndex = 18
        '
        'd36
        '
        Me.d36.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.d36.Location = New System.Drawing.Point(694, 463)
        Me.d36.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d36.Name = "d36"
        Me.d36.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d36.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d36.Size = New System.Drawing.Size(148, 24)
        Me.d36.TabIndex = 18
        '
        'd35
        '
        Me.d35.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.d35.Location = New System.Drawing.Point(694, 430)
        Me.d35.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d35.Name = "d35"
        Me.d35.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d35.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d35.Size = New System.Drawing.Size(148, 24)
        Me.d35.TabIndex = 18
        '
        'd34
        '
        Me.d34.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.d34.Location = New System.Drawing.Point(694, 397)
        Me.d34.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d34.Name = "d34"
        Me.d34.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d34.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d34.Size = New System.Drawing.Size(148, 24)
        Me.d34.TabIndex = 18
        '
        'd33
        '
        Me.d33.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.d33.Location = New System.Drawing.Point(694, 331)
        Me.d33.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d33.Name = "d33"
        Me.d33.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d33.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d33.Size = New System.Drawing.Size(148, 24)
        Me.d33.TabIndex = 18
        '
        'd32
        '
        Me.d32.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.d32.Location = New System.Drawing.Point(694, 249)
        Me.d32.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d32.Name = "d32"
        Me.d32.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d32.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d32.Size = New System.Drawing.Size(148, 24)
        Me.d32.TabIndex = 18
        '
        'd31
        '
        Me.d31.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.d31.Location = New System.Drawing.Point(694, 183)
        Me.d31.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d31.Name = "d31"
        Me.d31.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d31.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d31.Size = New System.Drawing.Size(148, 24)
        Me.d31.TabIndex = 18
        '
        'd30
        '
        Me.d30.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.d30.Location = New System.Drawing.Point(694, 150)
        Me.d30.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d30.Name = "d30"
        Me.d30.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d30.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d30.Size = New System.Drawing.Size(148, 24)
        Me.d30.TabIndex = 18
        '
        'd29
        '
        Me.d29.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.d29.Location = New System.Drawing.Point(694, 114)
        Me.d29.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d29.Name = "d29"
        Me.d29.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d29.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d29.Size = New System.Drawing.Size(148, 24)
        Me.d29.TabIndex = 18
        '
        'd28
        '
        Me.d28.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.d28.Location = New System.Drawing.Point(694, 84)
        Me.d28.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d28.Name = "d28"
        Me.d28.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d28.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d28.Size = New System.Drawing.Size(148, 24)
        Me.d28.TabIndex = 18
        '
        'd27
        '
        Me.d27.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.d27.Location = New System.Drawing.Point(694, 51)
        Me.d27.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d27.Name = "d27"
        Me.d27.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d27.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d27.Size = New System.Drawing.Size(148, 24)
        Me.d27.TabIndex = 18
        '
        'UltraLabel695
        '
        UltraLabel695.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel695.Location = New System.Drawing.Point(5, 526)
        Me.UltraLabel695.Name = "UltraLabel695"
        Me.UltraLabel695.Size = New System.Drawing.Size(651, 27)
        Me.UltraLabel695.TabIndex = 11
        Me.UltraLabel695.Text = "* пред износот внесете ""+"" за доплата или ""-"" за повеќе платен износ. Доколку барате в" & _
            "раќање, впишете ""Х"" во полето пред знакот "
    End Sub

End Class
