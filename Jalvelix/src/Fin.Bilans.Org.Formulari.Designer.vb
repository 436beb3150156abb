Partial Class Fin_Bilans_Org_Formulari
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Dim UltraLabel357_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel408_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel360_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel361_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel407_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel362_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel406_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel363_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel365_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel366_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel405_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel367_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel368_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel404_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel369_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel403_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel370_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel372_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel373_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel402_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel374_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel375_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel401_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel376_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel377_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel400_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel378_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel399_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel379_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel380_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab18 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab19 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab17 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab16 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab15 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraLabel109_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel110_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel111_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel73_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel112_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel116_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance

        '
        'UltraLabel409
        '
        Me.UltraLabel409.Location = New System.Drawing.Point(599, 147)
        Me.UltraLabel409.Name = "UltraLabel409"
        Me.UltraLabel409.Size = New System.Drawing.Size(44, 20)
        Me.UltraLabel409.TabIndex = 117
        Me.UltraLabel409.Text = "730д"
        '
        'UltraLabel357
        '
        UltraLabel357_Appearance.TextHAlignAsString = "Left"
        UltraLabel357_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel357.Appearance = UltraLabel357_Appearance
        Me.UltraLabel357.Location = New System.Drawing.Point(4, 147)
        Me.UltraLabel357.Name = "UltraLabel357"
        Me.UltraLabel357.Size = New System.Drawing.Size(589, 20)
        Me.UltraLabel357.TabIndex = 117
        Me.UltraLabel357.Text = " Приходи од членарини (< или = на АОП 244 од БПР)"
        '
        'UltraLabel408
        '
        UltraLabel408_Appearance.TextHAlignAsString = "Left"
        UltraLabel408_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel408.Appearance = UltraLabel408_Appearance
        Me.UltraLabel408.Location = New System.Drawing.Point(601, 276)
        Me.UltraLabel408.Name = "UltraLabel408"
        Me.UltraLabel408.Size = New System.Drawing.Size(44, 20)
        Me.UltraLabel408.TabIndex = 119
        Me.UltraLabel408.Text = "750д"
        '
        'UltraLabel360
        '
        UltraLabel360_Appearance.TextHAlignAsString = "Left"
        UltraLabel360_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel360.Appearance = UltraLabel360_Appearance
        Me.UltraLabel360.Location = New System.Drawing.Point(730, 302)
        Me.UltraLabel360.Name = "UltraLabel360"
        Me.UltraLabel360.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel360.TabIndex = 120
        Me.UltraLabel360.Text = "639"
        '
        'UltraLabel361
        '
        UltraLabel361_Appearance.TextHAlignAsString = "Left"
        UltraLabel361_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel361.Appearance = UltraLabel361_Appearance
        Me.UltraLabel361.Location = New System.Drawing.Point(6, 276)
        Me.UltraLabel361.Name = "UltraLabel361"
        Me.UltraLabel361.Size = New System.Drawing.Size(589, 20)
        Me.UltraLabel361.TabIndex = 119
        Me.UltraLabel361.Text = " Приходи од изработка на основни средства во сопствена режија (< = на АОП 246)"
        '
        'UltraLabel407
        '
        UltraLabel407_Appearance.TextHAlignAsString = "Left"
        UltraLabel407_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel407.Appearance = UltraLabel407_Appearance
        Me.UltraLabel407.Location = New System.Drawing.Point(599, 121)
        Me.UltraLabel407.Name = "UltraLabel407"
        Me.UltraLabel407.Size = New System.Drawing.Size(44, 20)
        Me.UltraLabel407.TabIndex = 112
        Me.UltraLabel407.Text = " 721"
        '
        'UltraLabel362
        '
        UltraLabel362_Appearance.TextHAlignAsString = "Left"
        UltraLabel362_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel362.Appearance = UltraLabel362_Appearance
        Me.UltraLabel362.Location = New System.Drawing.Point(728, 120)
        Me.UltraLabel362.Name = "UltraLabel362"
        Me.UltraLabel362.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel362.TabIndex = 115
        Me.UltraLabel362.Text = "632"
        '
        'UltraLabel406
        '
        UltraLabel406_Appearance.TextHAlignAsString = "Left"
        UltraLabel406_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel406.Appearance = UltraLabel406_Appearance
        Me.UltraLabel406.Location = New System.Drawing.Point(601, 354)
        Me.UltraLabel406.Name = "UltraLabel406"
        Me.UltraLabel406.Size = New System.Drawing.Size(44, 20)
        Me.UltraLabel406.TabIndex = 110
        Me.UltraLabel406.Text = " "
        '
        'UltraLabel363
        '
        UltraLabel363_Appearance.TextHAlignAsString = "Left"
        UltraLabel363_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel363.Appearance = UltraLabel363_Appearance
        Me.UltraLabel363.Location = New System.Drawing.Point(4, 121)
        Me.UltraLabel363.Name = "UltraLabel363"
        Me.UltraLabel363.Size = New System.Drawing.Size(589, 20)
        Me.UltraLabel363.TabIndex = 112
        Me.UltraLabel363.Text = " Приходи од позитивни курсни разлики  (< или = на АОП 243 од БПР)"
        '
        'UltraLabel365
        '
        UltraLabel365_Appearance.TextHAlignAsString = "Left"
        UltraLabel365_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel365.Appearance = UltraLabel365_Appearance
        Me.UltraLabel365.Location = New System.Drawing.Point(6, 354)
        Me.UltraLabel365.Name = "UltraLabel365"
        Me.UltraLabel365.Size = New System.Drawing.Size(589, 20)
        Me.UltraLabel365.TabIndex = 110
        Me.UltraLabel365.Text = " Просечен број на вработени врз основа на состојбата на крајот на месецот"
        '
        'UltraLabel366
        '
        UltraLabel366_Appearance.TextHAlignAsString = "Left"
        UltraLabel366_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel366.Appearance = UltraLabel366_Appearance
        Me.UltraLabel366.Location = New System.Drawing.Point(730, 276)
        Me.UltraLabel366.Name = "UltraLabel366"
        Me.UltraLabel366.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel366.TabIndex = 114
        Me.UltraLabel366.Text = "638"
        '
        'UltraLabel405
        '
        UltraLabel405_Appearance.TextHAlignAsString = "Left"
        UltraLabel405_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel405.Appearance = UltraLabel405_Appearance
        Me.UltraLabel405.Location = New System.Drawing.Point(599, 95)
        Me.UltraLabel405.Name = "UltraLabel405"
        Me.UltraLabel405.Size = New System.Drawing.Size(44, 20)
        Me.UltraLabel405.TabIndex = 130
        Me.UltraLabel405.Text = "720"
        '
        'UltraLabel367
        '
        UltraLabel367_Appearance.TextHAlignAsString = "Left"
        UltraLabel367_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel367.Appearance = UltraLabel367_Appearance
        Me.UltraLabel367.Location = New System.Drawing.Point(728, 93)
        Me.UltraLabel367.Name = "UltraLabel367"
        Me.UltraLabel367.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel367.TabIndex = 113
        Me.UltraLabel367.Text = "631"
        '
        'UltraLabel368
        '
        UltraLabel368_Appearance.TextHAlignAsString = "Left"
        UltraLabel368_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel368.Appearance = UltraLabel368_Appearance
        Me.UltraLabel368.Location = New System.Drawing.Point(4, 95)
        Me.UltraLabel368.Name = "UltraLabel368"
        Me.UltraLabel368.Size = New System.Drawing.Size(589, 20)
        Me.UltraLabel368.TabIndex = 130
        Me.UltraLabel368.Text = " Приходи од камати (< или = на АОП 243 од БПР)"
        '
        'UltraLabel404
        '
        UltraLabel404_Appearance.TextHAlignAsString = "Left"
        UltraLabel404_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel404.Appearance = UltraLabel404_Appearance
        Me.UltraLabel404.Location = New System.Drawing.Point(601, 251)
        Me.UltraLabel404.Name = "UltraLabel404"
        Me.UltraLabel404.Size = New System.Drawing.Size(44, 20)
        Me.UltraLabel404.TabIndex = 133
        Me.UltraLabel404.Text = " 731"
        '
        'UltraLabel369
        '
        UltraLabel369_Appearance.TextHAlignAsString = "Left"
        UltraLabel369_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel369.Appearance = UltraLabel369_Appearance
        Me.UltraLabel369.Location = New System.Drawing.Point(730, 250)
        Me.UltraLabel369.Name = "UltraLabel369"
        Me.UltraLabel369.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel369.TabIndex = 129
        Me.UltraLabel369.Text = "637"
        '
        'UltraLabel403
        '
        UltraLabel403_Appearance.TextHAlignAsString = "Left"
        UltraLabel403_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel403.Appearance = UltraLabel403_Appearance
        Me.UltraLabel403.Location = New System.Drawing.Point(599, 69)
        Me.UltraLabel403.Name = "UltraLabel403"
        Me.UltraLabel403.Size = New System.Drawing.Size(44, 20)
        Me.UltraLabel403.TabIndex = 131
        Me.UltraLabel403.Text = " "
        '
        'UltraLabel370
        '
        UltraLabel370_Appearance.TextHAlignAsString = "Left"
        UltraLabel370_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel370.Appearance = UltraLabel370_Appearance
        Me.UltraLabel370.Location = New System.Drawing.Point(6, 251)
        Me.UltraLabel370.Name = "UltraLabel370"
        Me.UltraLabel370.Size = New System.Drawing.Size(589, 20)
        Me.UltraLabel370.TabIndex = 133
        Me.UltraLabel370.Text = " Приходи од други извори (< или = на АОП 244 од БПР)"
        '
        'UltraLabel372
        '
        UltraLabel372_Appearance.TextHAlignAsString = "Left"
        UltraLabel372_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel372.Appearance = UltraLabel372_Appearance
        Me.UltraLabel372.Location = New System.Drawing.Point(4, 69)
        Me.UltraLabel372.Name = "UltraLabel372"
        Me.UltraLabel372.Size = New System.Drawing.Size(589, 20)
        Me.UltraLabel372.TabIndex = 131
        Me.UltraLabel372.Text = " Г. ПРИХОДИ"
        '
        'UltraLabel373
        '
        UltraLabel373_Appearance.TextHAlignAsString = "Left"
        UltraLabel373_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel373.Appearance = UltraLabel373_Appearance
        Me.UltraLabel373.Location = New System.Drawing.Point(730, 224)
        Me.UltraLabel373.Name = "UltraLabel373"
        Me.UltraLabel373.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel373.TabIndex = 128
        Me.UltraLabel373.Text = "636"
        '
        'UltraLabel402
        '
        UltraLabel402_Appearance.TextHAlignAsString = "Left"
        UltraLabel402_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel402.Appearance = UltraLabel402_Appearance
        Me.UltraLabel402.Location = New System.Drawing.Point(601, 225)
        Me.UltraLabel402.Name = "UltraLabel402"
        Me.UltraLabel402.Size = New System.Drawing.Size(44, 20)
        Me.UltraLabel402.TabIndex = 123
        Me.UltraLabel402.Text = "730д"
        '
        'UltraLabel374
        '
        UltraLabel374_Appearance.TextHAlignAsString = "Left"
        UltraLabel374_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel374.Appearance = UltraLabel374_Appearance
        Me.UltraLabel374.Location = New System.Drawing.Point(728, 42)
        Me.UltraLabel374.Name = "UltraLabel374"
        Me.UltraLabel374.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel374.TabIndex = 124
        Me.UltraLabel374.Text = "630"
        '
        'UltraLabel375
        '
        UltraLabel375_Appearance.TextHAlignAsString = "Left"
        UltraLabel375_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel375.Appearance = UltraLabel375_Appearance
        Me.UltraLabel375.Location = New System.Drawing.Point(6, 225)
        Me.UltraLabel375.Name = "UltraLabel375"
        Me.UltraLabel375.Size = New System.Drawing.Size(589, 20)
        Me.UltraLabel375.TabIndex = 123
        Me.UltraLabel375.Text = " Приходи од донации (< или = на АОП 244 од БПР)"
        '
        'UltraLabel401
        '
        UltraLabel401_Appearance.TextHAlignAsString = "Left"
        UltraLabel401_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel401.Appearance = UltraLabel401_Appearance
        Me.UltraLabel401.Location = New System.Drawing.Point(599, 43)
        Me.UltraLabel401.Name = "UltraLabel401"
        Me.UltraLabel401.Size = New System.Drawing.Size(44, 20)
        Me.UltraLabel401.TabIndex = 127
        Me.UltraLabel401.Text = "461д"
        '
        'UltraLabel376
        '
        UltraLabel376_Appearance.TextHAlignAsString = "Left"
        UltraLabel376_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel376.Appearance = UltraLabel376_Appearance
        Me.UltraLabel376.Location = New System.Drawing.Point(730, 198)
        Me.UltraLabel376.Name = "UltraLabel376"
        Me.UltraLabel376.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel376.TabIndex = 122
        Me.UltraLabel376.Text = "635"
        '
        'UltraLabel377
        '
        UltraLabel377_Appearance.TextHAlignAsString = "Left"
        UltraLabel377_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel377.Appearance = UltraLabel377_Appearance
        Me.UltraLabel377.Location = New System.Drawing.Point(4, 43)
        Me.UltraLabel377.Name = "UltraLabel377"
        Me.UltraLabel377.Size = New System.Drawing.Size(589, 20)
        Me.UltraLabel377.TabIndex = 127
        Me.UltraLabel377.Text = " Придонеси на надомести (< или = на АОП 232 од БПР)"
        '
        'UltraLabel400
        '
        UltraLabel400_Appearance.TextHAlignAsString = "Left"
        UltraLabel400_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel400.Appearance = UltraLabel400_Appearance
        Me.UltraLabel400.Location = New System.Drawing.Point(601, 199)
        Me.UltraLabel400.Name = "UltraLabel400"
        Me.UltraLabel400.Size = New System.Drawing.Size(44, 20)
        Me.UltraLabel400.TabIndex = 125
        Me.UltraLabel400.Text = "730д"
        '
        'UltraLabel378
        '
        UltraLabel378_Appearance.TextHAlignAsString = "Left"
        UltraLabel378_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel378.Appearance = UltraLabel378_Appearance
        Me.UltraLabel378.Location = New System.Drawing.Point(728, 16)
        Me.UltraLabel378.Name = "UltraLabel378"
        Me.UltraLabel378.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel378.TabIndex = 126
        Me.UltraLabel378.Text = "629"
        '
        'UltraLabel399
        '
        UltraLabel399_Appearance.TextHAlignAsString = "Left"
        UltraLabel399_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel399.Appearance = UltraLabel399_Appearance
        Me.UltraLabel399.Location = New System.Drawing.Point(599, 17)
        Me.UltraLabel399.Name = "UltraLabel399"
        Me.UltraLabel399.Size = New System.Drawing.Size(44, 20)
        Me.UltraLabel399.TabIndex = 134
        Me.UltraLabel399.Text = "461д"
        '
        'UltraLabel379
        '
        UltraLabel379_Appearance.TextHAlignAsString = "Left"
        UltraLabel379_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel379.Appearance = UltraLabel379_Appearance
        Me.UltraLabel379.Location = New System.Drawing.Point(6, 199)
        Me.UltraLabel379.Name = "UltraLabel379"
        Me.UltraLabel379.Size = New System.Drawing.Size(589, 20)
        Me.UltraLabel379.TabIndex = 125
        Me.UltraLabel379.Text = " Приходи од подароци  (< или = на АОП 244 од БПР)"
        '
        'UltraLabel380
        '
        UltraLabel380_Appearance.TextHAlignAsString = "Left"
        UltraLabel380_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel380.Appearance = UltraLabel380_Appearance
        Me.UltraLabel380.Location = New System.Drawing.Point(4, 17)
        Me.UltraLabel380.Name = "UltraLabel380"
        Me.UltraLabel380.Size = New System.Drawing.Size(589, 20)
        Me.UltraLabel380.TabIndex = 134
        Me.UltraLabel380.Text = " Даноци на надомести (< или = на АОП 232 од БПР)"
        '
        'UltraTabPageControl23
        '
        Me.UltraTabPageControl23.Controls.Add(Me.Ultratabkontrola1)
        Me.UltraTabPageControl23.Location = New System.Drawing.Point(1, 21)
        Me.UltraTabPageControl23.Name = "UltraTabPageControl23"
        Me.UltraTabPageControl23.Size = New System.Drawing.Size(960, 568)
        '
        'Ultratabkontrola1
        '
        Me.Ultratabkontrola1.Controls.Add(Me.UltraTabSharedControlsPage6)
        Me.Ultratabkontrola1.Controls.Add(Me.UltraTabPageControl24)
        Me.Ultratabkontrola1.Controls.Add(Me.UltraTabPageControl25)
        Me.Ultratabkontrola1.Controls.Add(Me.UltraTabPageControl26)
        Me.Ultratabkontrola1.Controls.Add(Me.UltraTabPageControl27)
        Me.Ultratabkontrola1.Controls.Add(Me.UltraTabPageControl28)
        Me.Ultratabkontrola1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ultratabkontrola1.Location = New System.Drawing.Point(0, 0)
        Me.Ultratabkontrola1.Name = "Ultratabkontrola1"
        Me.Ultratabkontrola1.SharedControlsPage = Me.UltraTabSharedControlsPage6
        Me.Ultratabkontrola1.Size = New System.Drawing.Size(960, 568)
        Me.Ultratabkontrola1.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.VisualStudio
        Me.Ultratabkontrola1.TabIndex = 0
        UltraTab18.TabPage = Me.UltraTabPageControl24
        UltraTab18.Text = "ДБ Дан. Основица - СТР 1"
        UltraTab19.TabPage = Me.UltraTabPageControl27
        UltraTab19.Text = "ДБ Дан. Основица - СТР 2"
        UltraTab17.TabPage = Me.UltraTabPageControl25
        UltraTab17.Text = "ДБ Дан.Основица - СТР 3"
        UltraTab16.TabPage = Me.UltraTabPageControl26
        UltraTab16.Text = "ДБ Посебни под."
        UltraTab15.TabPage = Me.UltraTabPageControl28
        UltraTab15.Text = "Фин. Резултати"
        Me.Ultratabkontrola1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab18, UltraTab19, UltraTab17, UltraTab16, UltraTab15})
        Me.Ultratabkontrola1.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Standard
        '
        'UltraTabSharedControlsPage6
        '
        Me.UltraTabSharedControlsPage6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage6.Name = "UltraTabSharedControlsPage6"
        Me.UltraTabSharedControlsPage6.Size = New System.Drawing.Size(956, 544)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.UltraTabControl2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 24)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(962, 590)
        '
        'UltraTabControl2
        '
        Me.UltraTabControl2.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.UltraTabControl2.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl2.Controls.Add(Me.UltraTabPageControl3)
        Me.UltraTabControl2.Controls.Add(Me.UltraTabPageControl4)
        Me.UltraTabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTabControl2.Location = New System.Drawing.Point(0, 0)
        Me.UltraTabControl2.Name = "UltraTabControl2"
        Me.UltraTabControl2.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.UltraTabControl2.Size = New System.Drawing.Size(962, 590)
        Me.UltraTabControl2.TabIndex = 0
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Страна 1"
        UltraTab3.TabPage = Me.UltraTabPageControl3
        UltraTab3.Text = "Страна 2"
        UltraTab4.TabPage = Me.UltraTabPageControl4
        UltraTab4.Text = "Страна 3"
        Me.UltraTabControl2.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab2, UltraTab3, UltraTab4})
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(958, 563)
        '
        'UltraTabPageControl5
        '
        Me.UltraTabPageControl5.Controls.Add(Me.bu364)
        Me.UltraTabPageControl5.Controls.Add(Me.bu363)
        Me.UltraTabPageControl5.Controls.Add(Me.bu362)
        Me.UltraTabPageControl5.Controls.Add(Me.bu366)
        Me.UltraTabPageControl5.Controls.Add(Me.bu361)
        Me.UltraTabPageControl5.Controls.Add(Me.bu365)
        Me.UltraTabPageControl5.Controls.Add(Me.bu360)
        Me.UltraTabPageControl5.Controls.Add(Me.bu359)
        Me.UltraTabPageControl5.Controls.Add(Me.bu358)
        Me.UltraTabPageControl5.Controls.Add(Me.bu357)
        Me.UltraTabPageControl5.Controls.Add(Me.bu356)
        Me.UltraTabPageControl5.Controls.Add(Me.bu355)
        Me.UltraTabPageControl5.Controls.Add(Me.bu354)
        Me.UltraTabPageControl5.Controls.Add(Me.bu353)
        Me.UltraTabPageControl5.Controls.Add(Me.bu352)
        Me.UltraTabPageControl5.Controls.Add(Me.bu351)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel109)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel110)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel111)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel73)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel112)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel116)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel117)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel118)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel119)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel120)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel121)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel122)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel123)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel124)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel125)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel126)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel127)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel128)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel129)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel130)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel131)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel132)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel133)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel134)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel135)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel136)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel137)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel138)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel139)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel140)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel141)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel142)
        Me.UltraTabPageControl5.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Size = New System.Drawing.Size(962, 590)
        '
        'bu364
        '
        Me.bu364.Location = New System.Drawing.Point(750, 368)
        Me.bu364.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu364.Name = "bu364"
        Me.bu364.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu364.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu364.Size = New System.Drawing.Size(148, 24)
        Me.bu364.TabIndex = 151
        '
        'bu363
        '
        Me.bu363.Location = New System.Drawing.Point(750, 341)
        Me.bu363.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu363.Name = "bu363"
        Me.bu363.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu363.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu363.Size = New System.Drawing.Size(148, 24)
        Me.bu363.TabIndex = 153
        '
        'bu362
        '
        Me.bu362.Location = New System.Drawing.Point(750, 316)
        Me.bu362.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu362.Name = "bu362"
        Me.bu362.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu362.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu362.Size = New System.Drawing.Size(148, 24)
        Me.bu362.TabIndex = 147
        '
        'bu366
        '
        Me.bu366.Location = New System.Drawing.Point(750, 420)
        Me.bu366.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu366.Name = "bu366"
        Me.bu366.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu366.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu366.Size = New System.Drawing.Size(148, 24)
        Me.bu366.TabIndex = 146
        '
        'bu361
        '
        Me.bu361.Location = New System.Drawing.Point(750, 290)
        Me.bu361.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu361.Name = "bu361"
        Me.bu361.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu361.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu361.Size = New System.Drawing.Size(148, 24)
        Me.bu361.TabIndex = 149
        '
        'bu365
        '
        Me.bu365.Location = New System.Drawing.Point(750, 394)
        Me.bu365.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu365.Name = "bu365"
        Me.bu365.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu365.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu365.Size = New System.Drawing.Size(148, 24)
        Me.bu365.TabIndex = 148
        '
        'bu360
        '
        Me.bu360.Location = New System.Drawing.Point(750, 264)
        Me.bu360.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu360.Name = "bu360"
        Me.bu360.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu360.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu360.Size = New System.Drawing.Size(148, 24)
        Me.bu360.TabIndex = 154
        '
        'bu359
        '
        Me.bu359.Location = New System.Drawing.Point(750, 238)
        Me.bu359.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu359.Name = "bu359"
        Me.bu359.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu359.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu359.Size = New System.Drawing.Size(148, 24)
        Me.bu359.TabIndex = 161
        '
        'bu358
        '
        Me.bu358.Location = New System.Drawing.Point(750, 212)
        Me.bu358.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu358.Name = "bu358"
        Me.bu358.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu358.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu358.Size = New System.Drawing.Size(148, 24)
        Me.bu358.TabIndex = 160
        '
        'bu357
        '
        Me.bu357.Location = New System.Drawing.Point(750, 186)
        Me.bu357.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu357.Name = "bu357"
        Me.bu357.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu357.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu357.Size = New System.Drawing.Size(148, 24)
        Me.bu357.TabIndex = 163
        '
        'bu356
        '
        Me.bu356.Location = New System.Drawing.Point(750, 160)
        Me.bu356.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu356.Name = "bu356"
        Me.bu356.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu356.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu356.Size = New System.Drawing.Size(148, 24)
        Me.bu356.TabIndex = 162
        '
        'bu355
        '
        Me.bu355.Location = New System.Drawing.Point(750, 134)
        Me.bu355.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu355.Name = "bu355"
        Me.bu355.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu355.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu355.Size = New System.Drawing.Size(148, 24)
        Me.bu355.TabIndex = 159
        '
        'bu354
        '
        Me.bu354.Location = New System.Drawing.Point(750, 108)
        Me.bu354.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu354.Name = "bu354"
        Me.bu354.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu354.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu354.Size = New System.Drawing.Size(148, 24)
        Me.bu354.TabIndex = 156
        '
        'bu353
        '
        Me.bu353.Location = New System.Drawing.Point(750, 82)
        Me.bu353.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu353.Name = "bu353"
        Me.bu353.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu353.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu353.Size = New System.Drawing.Size(148, 24)
        Me.bu353.TabIndex = 155
        '
        'bu352
        '
        Me.bu352.Location = New System.Drawing.Point(750, 56)
        Me.bu352.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu352.Name = "bu352"
        Me.bu352.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu352.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu352.Size = New System.Drawing.Size(148, 24)
        Me.bu352.TabIndex = 158
        '
        'bu351
        '
        Me.bu351.Location = New System.Drawing.Point(750, 31)
        Me.bu351.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu351.Name = "bu351"
        Me.bu351.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu351.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu351.Size = New System.Drawing.Size(148, 24)
        Me.bu351.TabIndex = 157
        '
        'UltraLabel109
        '
        UltraLabel109_Appearance.TextHAlignAsString = "Left"
        UltraLabel109_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel109.Appearance = UltraLabel109_Appearance
        Me.UltraLabel109.Location = New System.Drawing.Point(709, 369)
        Me.UltraLabel109.Name = "UltraLabel109"
        Me.UltraLabel109.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel109.TabIndex = 135
        Me.UltraLabel109.Text = "364"
        '
        'UltraLabel110
        '
        UltraLabel110_Appearance.TextHAlignAsString = "Left"
        UltraLabel110_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel110.Appearance = UltraLabel110_Appearance
        Me.UltraLabel110.Location = New System.Drawing.Point(8, 367)
        Me.UltraLabel110.Name = "UltraLabel110"
        Me.UltraLabel110.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel110.TabIndex = 136
        Me.UltraLabel110.Text = "б) Покривање на загубата со отпис на побарувањата на доверителите"
        '
        'UltraLabel111
        '
        UltraLabel111_Appearance.TextHAlignAsString = "Left"
        UltraLabel111_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel111.Appearance = UltraLabel111_Appearance
        Me.UltraLabel111.Location = New System.Drawing.Point(707, 187)
        Me.UltraLabel111.Name = "UltraLabel111"
        Me.UltraLabel111.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel111.TabIndex = 140
        Me.UltraLabel111.Text = "357"
        '
        'UltraLabel73
        '
        UltraLabel73_Appearance.TextHAlignAsString = "Left"
        UltraLabel73_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel73.Appearance = UltraLabel73_Appearance
        Me.UltraLabel73.Location = New System.Drawing.Point(6, 212)
        Me.UltraLabel73.Name = "UltraLabel73"
        Me.UltraLabel73.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel73.TabIndex = 143
        Me.UltraLabel73.Text = "д) Дел за пренос во наредната година"
        '
        'UltraLabel112
        '
        UltraLabel112_Appearance.TextHAlignAsString = "Left"
        UltraLabel112_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel112.Appearance = UltraLabel112_Appearance
        Me.UltraLabel112.Location = New System.Drawing.Point(6, 187)
        Me.UltraLabel112.Name = "UltraLabel112"
        Me.UltraLabel112.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel112.TabIndex = 143
        Me.UltraLabel112.Text = "г) Дел за други намени"
        '
        'UltraLabel116
        '
        UltraLabel116_Appearance.TextHAlignAsString = "Left"
        UltraLabel116_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel116.Appearance = UltraLabel116_Appearance
    End Sub

End Class
