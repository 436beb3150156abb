Partial Class Fin_Bilans_Formulari
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        Dim Appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance177 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance178 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance179 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance180 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance181 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance182 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance183 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance184 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance185 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance186 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance187 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance188 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance189 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance190 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance191 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance192 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance193 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance194 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance195 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance196 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance197 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance198 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance199 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance200 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance201 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance202 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance203 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance204 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance205 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pp620.Name = "pp620"
        Me.pp620.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp620.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp620.Size = New System.Drawing.Size(152, 21)
        Me.pp620.TabIndex = 20
        Appearance164.TextHAlignAsString = "Left"
        Appearance164.TextVAlignAsString = "Middle"
        UltraLabel442.Appearance = Appearance164
        Me.UltraLabel442.Location = New System.Drawing.Point(780, 554)
        Me.UltraLabel442.Name = "UltraLabel442"
        Me.UltraLabel442.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel442.TabIndex = 224
        Me.UltraLabel442.Text = "639"
        Appearance165.TextHAlignAsString = "Left"
        Appearance165.TextVAlignAsString = "Middle"
        UltraLabel444.Appearance = Appearance165
        Me.UltraLabel444.Location = New System.Drawing.Point(780, 527)
        Me.UltraLabel444.Name = "UltraLabel444"
        Me.UltraLabel444.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel444.TabIndex = 223
        Me.UltraLabel444.Text = "638"
        Appearance166.TextHAlignAsString = "Left"
        Appearance166.TextVAlignAsString = "Middle"
        UltraLabel446.Appearance = Appearance166
        Me.UltraLabel446.Location = New System.Drawing.Point(780, 501)
        Me.UltraLabel446.Name = "UltraLabel446"
        Me.UltraLabel446.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel446.TabIndex = 231
        Me.UltraLabel446.Text = "637"
        Appearance167.TextHAlignAsString = "Left"
        Appearance167.TextVAlignAsString = "Middle"
        UltraLabel448.Appearance = Appearance167
        Me.UltraLabel448.Location = New System.Drawing.Point(782, 397)
        Me.UltraLabel448.Name = "UltraLabel448"
        Me.UltraLabel448.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel448.TabIndex = 230
        Me.UltraLabel448.Text = "633"
        Appearance168.TextHAlignAsString = "Left"
        Appearance168.TextVAlignAsString = "Middle"
        UltraLabel452.Appearance = Appearance168
        Me.UltraLabel452.Location = New System.Drawing.Point(780, 475)
        Me.UltraLabel452.Name = "UltraLabel452"
        Me.UltraLabel452.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel452.TabIndex = 200
        Me.UltraLabel452.Text = "636"
        Appearance169.TextHAlignAsString = "Left"
        Appearance169.TextVAlignAsString = "Middle"
        UltraLabel454.Appearance = Appearance169
        Me.UltraLabel454.Location = New System.Drawing.Point(782, 371)
        Me.UltraLabel454.Name = "UltraLabel454"
        Me.UltraLabel454.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel454.TabIndex = 202
        Me.UltraLabel454.Text = "632"
        Appearance170.TextHAlignAsString = "Left"
        Appearance170.TextVAlignAsString = "Middle"
        UltraLabel456.Appearance = Appearance170
        Me.UltraLabel456.Location = New System.Drawing.Point(780, 189)
        Me.UltraLabel456.Name = "UltraLabel456"
        Me.UltraLabel456.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel456.TabIndex = 204
        Me.UltraLabel456.Text = "626"
        Appearance171.TextHAlignAsString = "Left"
        Appearance171.TextVAlignAsString = "Middle"
        UltraLabel458.Appearance = Appearance171
        Me.UltraLabel458.Location = New System.Drawing.Point(780, 449)
        Me.UltraLabel458.Name = "UltraLabel458"
        Me.UltraLabel458.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel458.TabIndex = 198
        Me.UltraLabel458.Text = "635"
        Appearance172.TextHAlignAsString = "Left"
        Appearance172.TextVAlignAsString = "Middle"
        UltraLabel460.Appearance = Appearance172
        Me.UltraLabel460.Location = New System.Drawing.Point(782, 345)
        Me.UltraLabel460.Name = "UltraLabel460"
        Me.UltraLabel460.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel460.TabIndex = 192
        Me.UltraLabel460.Text = "631"
        Appearance173.TextHAlignAsString = "Left"
        Appearance173.TextVAlignAsString = "Middle"
        UltraLabel462.Appearance = Appearance173
        Me.UltraLabel462.Location = New System.Drawing.Point(780, 163)
        Me.UltraLabel462.Name = "UltraLabel462"
        Me.UltraLabel462.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel462.TabIndex = 194
        Me.UltraLabel462.Text = "625"
        Appearance174.TextHAlignAsString = "Left"
        Appearance174.TextVAlignAsString = "Middle"
        UltraLabel464.Appearance = Appearance174
        Me.UltraLabel464.Location = New System.Drawing.Point(780, 423)
        Me.UltraLabel464.Name = "UltraLabel464"
        Me.UltraLabel464.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel464.TabIndex = 196
        Me.UltraLabel464.Text = "634"
        Appearance175.TextHAlignAsString = "Left"
        Appearance175.TextVAlignAsString = "Middle"
        UltraLabel466.Appearance = Appearance175
        Me.UltraLabel466.Location = New System.Drawing.Point(782, 319)
        Me.UltraLabel466.Name = "UltraLabel466"
        Me.UltraLabel466.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel466.TabIndex = 206
        Me.UltraLabel466.Text = "630"
        Appearance176.TextHAlignAsString = "Left"
        Appearance176.TextVAlignAsString = "Middle"
        UltraLabel468.Appearance = Appearance176
        Me.UltraLabel468.Location = New System.Drawing.Point(780, 136)
        Me.UltraLabel468.Name = "UltraLabel468"
        Me.UltraLabel468.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel468.TabIndex = 216
        Me.UltraLabel468.Text = "624"
        Appearance177.TextHAlignAsString = "Left"
        Appearance177.TextVAlignAsString = "Middle"
        UltraLabel469.Appearance = Appearance177
        Me.UltraLabel469.Location = New System.Drawing.Point(780, 111)
        Me.UltraLabel469.Name = "UltraLabel469"
        Me.UltraLabel469.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel469.TabIndex = 215
        Me.UltraLabel469.Text = "623"
        Appearance178.TextHAlignAsString = "Left"
        Appearance178.TextVAlignAsString = "Middle"
        UltraLabel471.Appearance = Appearance178
        Me.UltraLabel471.Location = New System.Drawing.Point(782, 293)
        Me.UltraLabel471.Name = "UltraLabel471"
        Me.UltraLabel471.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel471.TabIndex = 221
        Me.UltraLabel471.Text = "629"
        Appearance179.TextHAlignAsString = "Left"
        Appearance179.TextVAlignAsString = "Middle"
        UltraLabel473.Appearance = Appearance179
        Me.UltraLabel473.Location = New System.Drawing.Point(780, 85)
        Me.UltraLabel473.Name = "UltraLabel473"
        Me.UltraLabel473.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel473.TabIndex = 219
        Me.UltraLabel473.Text = "622"
        Appearance180.TextHAlignAsString = "Left"
        Appearance180.TextVAlignAsString = "Middle"
        UltraLabel475.Appearance = Appearance180
        Me.UltraLabel475.Location = New System.Drawing.Point(782, 267)
        Me.UltraLabel475.Name = "UltraLabel475"
        Me.UltraLabel475.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel475.TabIndex = 209
        Me.UltraLabel475.Text = "628"
        Appearance181.TextHAlignAsString = "Left"
        Appearance181.TextVAlignAsString = "Middle"
        UltraLabel476.Appearance = Appearance181
        Me.UltraLabel476.Location = New System.Drawing.Point(780, 59)
        Me.UltraLabel476.Name = "UltraLabel476"
        Me.UltraLabel476.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel476.TabIndex = 208
        Me.UltraLabel476.Text = "621"
        Appearance182.TextHAlignAsString = "Left"
        Appearance182.TextVAlignAsString = "Middle"
        UltraLabel478.Appearance = Appearance182
        Me.UltraLabel478.Location = New System.Drawing.Point(782, 241)
        Me.UltraLabel478.Name = "UltraLabel478"
        Me.UltraLabel478.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel478.TabIndex = 210
        Me.UltraLabel478.Text = "627"
        Appearance183.TextHAlignAsString = "Left"
        Appearance183.TextVAlignAsString = "Middle"
        UltraLabel480.Appearance = Appearance183
        Me.UltraLabel480.Location = New System.Drawing.Point(780, 33)
        Me.UltraLabel480.Name = "UltraLabel480"
        Me.UltraLabel480.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel480.TabIndex = 212
        Me.UltraLabel480.Text = "620"
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel948)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel949)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel483)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel485)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel487)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel489)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel491)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel493)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel497)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel499)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel501)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel503)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel505)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel507)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel509)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel512)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel514)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel516)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel519)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel521)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel523)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel524)
        Me.UltraTabPageControl17.Controls.Add(Me.ppp659)
        Me.UltraTabPageControl17.Controls.Add(Me.pp659)
        Me.UltraTabPageControl17.Controls.Add(Me.ppp658)
        Me.UltraTabPageControl17.Controls.Add(Me.pp658)
        Me.UltraTabPageControl17.Controls.Add(Me.ppp657)
        Me.UltraTabPageControl17.Controls.Add(Me.pp657)
        Me.UltraTabPageControl17.Controls.Add(Me.ppp653)
        Me.UltraTabPageControl17.Controls.Add(Me.pp653)
        Me.UltraTabPageControl17.Controls.Add(Me.ppp656)
        Me.UltraTabPageControl17.Controls.Add(Me.pp656)
        Me.UltraTabPageControl17.Controls.Add(Me.ppp652)
        Me.UltraTabPageControl17.Controls.Add(Me.pp652)
        Me.UltraTabPageControl17.Controls.Add(Me.ppp651)
        Me.UltraTabPageControl17.Controls.Add(Me.pp651)
        Me.UltraTabPageControl17.Controls.Add(Me.ppp655)
        Me.UltraTabPageControl17.Controls.Add(Me.pp655)
        Me.UltraTabPageControl17.Controls.Add(Me.ppp650)
        Me.UltraTabPageControl17.Controls.Add(Me.pp650)
        Me.UltraTabPageControl17.Controls.Add(Me.ppp654)
        Me.UltraTabPageControl17.Controls.Add(Me.pp654)
        Me.UltraTabPageControl17.Controls.Add(Me.ppp649)
        Me.UltraTabPageControl17.Controls.Add(Me.pp649)
        Me.UltraTabPageControl17.Controls.Add(Me.ppp648)
        Me.UltraTabPageControl17.Controls.Add(Me.pp648)
        Me.UltraTabPageControl17.Controls.Add(Me.ppp647)
        Me.UltraTabPageControl17.Controls.Add(Me.pp647)
        Me.UltraTabPageControl17.Controls.Add(Me.ppp646)
        Me.UltraTabPageControl17.Controls.Add(Me.pp646)
        Me.UltraTabPageControl17.Controls.Add(Me.ppp645)
        Me.UltraTabPageControl17.Controls.Add(Me.pp645)
        Me.UltraTabPageControl17.Controls.Add(Me.ppp644)
        Me.UltraTabPageControl17.Controls.Add(Me.pp644)
        Me.UltraTabPageControl17.Controls.Add(Me.ppp643)
        Me.UltraTabPageControl17.Controls.Add(Me.pp643)
        Me.UltraTabPageControl17.Controls.Add(Me.ppp642)
        Me.UltraTabPageControl17.Controls.Add(Me.pp642)
        Me.UltraTabPageControl17.Controls.Add(Me.ppp641)
        Me.UltraTabPageControl17.Controls.Add(Me.pp641)
        Me.UltraTabPageControl17.Controls.Add(Me.ppp640)
        Me.UltraTabPageControl17.Controls.Add(Me.pp640)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel484)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel486)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel488)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel490)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel492)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel494)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel496)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel498)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel502)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel504)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel506)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel508)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel510)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel511)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel513)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel515)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel517)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel518)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel520)
        Me.UltraTabPageControl17.Controls.Add(Me.UltraLabel522)
        Me.UltraTabPageControl17.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl17.Name = "UltraTabPageControl17"
        Me.UltraTabPageControl17.Size = New System.Drawing.Size(998, 585)
        Appearance184.TextHAlignAsString = "Center"
        Appearance184.TextVAlignAsString = "Middle"
        UltraLabel948.Appearance = Appearance184
        Me.UltraLabel948.Location = New System.Drawing.Point(824, 11)
        Me.UltraLabel948.Name = "UltraLabel948"
        Me.UltraLabel948.Size = New System.Drawing.Size(152, 20)
        Me.UltraLabel948.TabIndex = 389
        Me.UltraLabel948.Text = "ТЕКОВНА"
        Appearance185.TextHAlignAsString = "Center"
        Appearance185.TextVAlignAsString = "Middle"
        UltraLabel949.Appearance = Appearance185
        Me.UltraLabel949.Location = New System.Drawing.Point(623, 11)
        Me.UltraLabel949.Name = "UltraLabel949"
        Me.UltraLabel949.Size = New System.Drawing.Size(152, 20)
        Me.UltraLabel949.TabIndex = 388
        Me.UltraLabel949.Text = "ПРЕТХОДНА"
        Appearance186.TextHAlignAsString = "Left"
        Appearance186.TextVAlignAsString = "Middle"
        UltraLabel483.Appearance = Appearance186
        Me.UltraLabel483.Location = New System.Drawing.Point(40, 558)
        Me.UltraLabel483.Name = "UltraLabel483"
        Me.UltraLabel483.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel483.TabIndex = 264
        Me.UltraLabel483.Text = "Приходи по основ на донации и спонзорства  (< или = АОП 203 од БУ)"
        Appearance187.TextHAlignAsString = "Left"
        Appearance187.TextVAlignAsString = "Middle"
        UltraLabel485.Appearance = Appearance187
        Me.UltraLabel485.Location = New System.Drawing.Point(40, 531)
        Me.UltraLabel485.Name = "UltraLabel485"
        Me.UltraLabel485.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel485.TabIndex = 262
        Me.UltraLabel485.Text = "Приходи од субвенции (< или = АОП 203 од БУ)"
        Appearance188.TextHAlignAsString = "Left"
        Appearance188.TextVAlignAsString = "Middle"
        UltraLabel487.Appearance = Appearance188
        Me.UltraLabel487.Location = New System.Drawing.Point(40, 504)
        Me.UltraLabel487.Name = "UltraLabel487"
        Me.UltraLabel487.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel487.TabIndex = 265
        Me.UltraLabel487.Text = "Приходи од премии, субвенции, дотации и донации  (< или = АОП 203 од БУ)"
        Appearance189.TextHAlignAsString = "Left"
        Appearance189.TextVAlignAsString = "Middle"
        UltraLabel489.Appearance = Appearance189
        Me.UltraLabel489.Location = New System.Drawing.Point(40, 478)
        Me.UltraLabel489.Name = "UltraLabel489"
        Me.UltraLabel489.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel489.TabIndex = 267
        Me.UltraLabel489.Text = "Приходи врз основа на ефекти од договорена заштита од ризик (< или = АОП 203 од Б" & _
            "У)"
        Appearance190.TextHAlignAsString = "Left"
        Appearance190.TextVAlignAsString = "Middle"
        UltraLabel491.Appearance = Appearance190
        Me.UltraLabel491.Location = New System.Drawing.Point(42, 374)
        Me.UltraLabel491.Name = "UltraLabel491"
        Me.UltraLabel491.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel491.TabIndex = 266
        Me.UltraLabel491.Text = "Добивки од продажба на материјали  (< или = АОП 203 од БУ)"
        Appearance191.TextHAlignAsString = "Left"
        Appearance191.TextVAlignAsString = "Middle"
        UltraLabel493.Appearance = Appearance191
        Me.UltraLabel493.Location = New System.Drawing.Point(40, 192)
        Me.UltraLabel493.Name = "UltraLabel493"
        Me.UltraLabel493.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel493.TabIndex = 263
        Me.UltraLabel493.Text = "Приходи по основ на употреба на компјутерски софтвер развиен за сопствена употреб" & _
            "а (< или = АОП 206 од БУ)"
        Appearance192.TextHAlignAsString = "Left"
        Appearance192.TextVAlignAsString = "Middle"
        UltraLabel497.Appearance = Appearance192
        Me.UltraLabel497.Location = New System.Drawing.Point(42, 348)
        Me.UltraLabel497.Name = "UltraLabel497"
        Me.UltraLabel497.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel497.TabIndex = 254
        Me.UltraLabel497.Text = "Добивки од продажба на учество во капитал и хартии од вредност  (< или = АОП 203о" & _
            "д БУ)"
        Appearance193.TextHAlignAsString = "Left"
        Appearance193.TextVAlignAsString = "Middle"
        UltraLabel499.Appearance = Appearance193
        Me.UltraLabel499.Location = New System.Drawing.Point(40, 166)
        Me.UltraLabel499.Name = "UltraLabel499"
        Me.UltraLabel499.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel499.TabIndex = 253
        Me.UltraLabel499.Text = "Приходи од продажба на производи, стоки и услуги во држави членки на Европската " & _
            "унија (< или = АОП 202 од БУ)"
        Appearance194.TextHAlignAsString = "Left"
        Appearance194.TextVAlignAsString = "Middle"
        UltraLabel501.Appearance = Appearance194
        Me.UltraLabel501.Location = New System.Drawing.Point(40, 426)
        Me.UltraLabel501.Name = "UltraLabel501"
        Me.UltraLabel501.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel501.TabIndex = 249
        Me.UltraLabel501.Text = "Наплатени отпишани побарувања и приходи од отпис на обврски  (< или = АОП 203 од " & _
            "БУ)"
        Appearance195.TextHAlignAsString = "Left"
        Appearance195.TextVAlignAsString = "Middle"
        UltraLabel503.Appearance = Appearance195
        Me.UltraLabel503.Location = New System.Drawing.Point(42, 322)
        Me.UltraLabel503.Name = "UltraLabel503"
        Me.UltraLabel503.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel503.TabIndex = 248
        Me.UltraLabel503.Text = "Добивки од продажба на биолошки средства  (< или = АОП 203 од БУ)"
        Appearance196.TextHAlignAsString = "Left"
        Appearance196.TextVAlignAsString = "Middle"
        UltraLabel505.Appearance = Appearance196
        Me.UltraLabel505.Location = New System.Drawing.Point(40, 140)
        Me.UltraLabel505.Name = "UltraLabel505"
        Me.UltraLabel505.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel505.TabIndex = 251
        Me.UltraLabel505.Text = "Приходи од продажба на производи, стоки и услуги на странски пазар (< или = АОП 2" & _
            "02 од БУ)"
        Appearance197.TextHAlignAsString = "Left"
        Appearance197.TextVAlignAsString = "Middle"
        UltraLabel507.Appearance = Appearance197
        Me.UltraLabel507.Location = New System.Drawing.Point(40, 400)
        Me.UltraLabel507.Name = "UltraLabel507"
        Me.UltraLabel507.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel507.TabIndex = 250
        Me.UltraLabel507.Text = "Приходи од  вишоци  (< или = АОП 203 од БУ)"
        Appearance198.TextHAlignAsString = "Left"
        Appearance198.TextVAlignAsString = "Middle"
        UltraLabel509.Appearance = Appearance198
        Me.UltraLabel509.Location = New System.Drawing.Point(42, 296)
        Me.UltraLabel509.Name = "UltraLabel509"
        Me.UltraLabel509.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel509.TabIndex = 259
        Me.UltraLabel509.Text = "Добивки од продажба на нематеријални и материјални средства  (< или = АОП 203 од " & _
            "БУ)"
        Appearance199.TextHAlignAsString = "Left"
        Appearance199.TextVAlignAsString = "Middle"
        UltraLabel512.Appearance = Appearance199
        Me.UltraLabel512.Location = New System.Drawing.Point(40, 114)
        Me.UltraLabel512.Name = "UltraLabel512"
        Me.UltraLabel512.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel512.TabIndex = 260
        Me.UltraLabel512.Text = "Приходи од продажба на производи, стоки и услуги на  домашен  пазар  (< или = АОП" & _
            " 202 од БУ)"
        Appearance200.TextHAlignAsString = "Left"
        Appearance200.TextVAlignAsString = "Middle"
        UltraLabel514.Appearance = Appearance200
        Me.UltraLabel514.Location = New System.Drawing.Point(42, 270)
        Me.UltraLabel514.Name = "UltraLabel514"
        Me.UltraLabel514.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel514.TabIndex = 261
        Me.UltraLabel514.Text = "Приходи од продажба на добра врз основа на финансиски наем (лизинг) (< или = АОП " & _
            "202 од БУ)"
        Appearance201.TextHAlignAsString = "Left"
        Appearance201.TextVAlignAsString = "Middle"
        UltraLabel516.Appearance = Appearance201
        Me.UltraLabel516.Location = New System.Drawing.Point(40, 88)
        Me.UltraLabel516.Name = "UltraLabel516"
        Me.UltraLabel516.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel516.TabIndex = 258
        Me.UltraLabel516.Text = "Приходи од продажба на  услуги (< или = АОП 202 од БУ)"
        Appearance202.TextHAlignAsString = "Left"
        Appearance202.TextVAlignAsString = "Middle"
        UltraLabel519.Appearance = Appearance202
        Me.UltraLabel519.Location = New System.Drawing.Point(42, 244)
        Me.UltraLabel519.Name = "UltraLabel519"
        Me.UltraLabel519.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel519.TabIndex = 255
        Me.UltraLabel519.Text = "Приходи од наемнина на земјиште (< или = АОП 202 од БУ)"
        Appearance203.TextHAlignAsString = "Left"
        Appearance203.TextVAlignAsString = "Middle"
        UltraLabel521.Appearance = Appearance203
        Me.UltraLabel521.Location = New System.Drawing.Point(40, 62)
        Me.UltraLabel521.Name = "UltraLabel521"
        Me.UltraLabel521.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel521.TabIndex = 257
        Me.UltraLabel521.Text = "Приходи од продажба на  стоки (< или = АОП 202 од БУ)"
        Appearance204.TextHAlignAsString = "Left"
        Appearance204.TextVAlignAsString = "Middle"
        UltraLabel523.Appearance = Appearance204
        Me.UltraLabel523.Location = New System.Drawing.Point(42, 218)
        Me.UltraLabel523.Name = "UltraLabel523"
        Me.UltraLabel523.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel523.TabIndex = 256
        Me.UltraLabel523.Text = "Приходи од наемнина (< или = АОП 202 од БУ)"
        Appearance205.TextHAlignAsString = "Left"
        Appearance205.TextVAlignAsString = "Middle"
        UltraLabel524.Appearance = Appearance205
        Me.UltraLabel524.Location = New System.Drawing.Point(40, 36)
        Me.UltraLabel524.Name = "UltraLabel524"
        Me.UltraLabel524.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel524.TabIndex = 252
        Me.UltraLabel524.Text = "Приходи од продажба на  стоки и услуги (АОП 641+АОП 642) (< или = АОП 202 од БУ)"
        Me.ppp659.Location = New System.Drawing.Point(623, 558)
        Me.ppp659.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp659.Name = "ppp659"
        Me.ppp659.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp659.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp659.Size = New System.Drawing.Size(152, 21)
        Me.ppp659.TabIndex = 18
        Me.pp659.Location = New System.Drawing.Point(824, 558)
        Me.pp659.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp659.Name = "pp659"
        Me.pp659.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp659.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp659.Size = New System.Drawing.Size(152, 21)
        Me.pp659.TabIndex = 38
        Me.ppp658.Location = New System.Drawing.Point(623, 531)
        Me.ppp658.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp658.Name = "ppp658"
        Me.ppp658.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp658.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp658.Size = New System.Drawing.Size(152, 21)
        Me.ppp658.TabIndex = 17
        Me.pp658.Location = New System.Drawing.Point(824, 531)
        Me.pp658.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp658.Name = "pp658"
        Me.pp658.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp658.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp658.Size = New System.Drawing.Size(152, 21)
        Me.pp658.TabIndex = 37
        Me.ppp657.Location = New System.Drawing.Point(623, 504)
        Me.ppp657.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp657.Name = "ppp657"
        Me.ppp657.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp657.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp657.Size = New System.Drawing.Size(152, 21)
        Me.ppp657.TabIndex = 16
        Me.pp657.Location = New System.Drawing.Point(824, 504)
        Me.pp657.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp657.Name = "pp657"
        Me.pp657.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp657.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp657.Size = New System.Drawing.Size(152, 21)
        Me.pp657.TabIndex = 36
        Me.ppp653.Location = New System.Drawing.Point(623, 374)
        Me.ppp653.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp653.Name = "ppp653"
        Me.ppp653.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp653.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp653.Size = New System.Drawing.Size(152, 21)
        Me.ppp653.TabIndex = 12
        Me.pp653.Location = New System.Drawing.Point(824, 374)
        Me.pp653.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp653.Name = "pp653"
        Me.pp653.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp653.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp653.Size = New System.Drawing.Size(152, 21)
        Me.pp653.TabIndex = 32
        Me.ppp656.Location = New System.Drawing.Point(623, 477)
        Me.ppp656.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp656.Name = "ppp656"
        Me.ppp656.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp656.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp656.Size = New System.Drawing.Size(152, 21)
        Me.ppp656.TabIndex = 15
        Me.pp656.Location = New System.Drawing.Point(824, 477)
        Me.pp656.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp656.Name = "pp656"
        Me.pp656.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp656.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp656.Size = New System.Drawing.Size(152, 21)
        Me.pp656.TabIndex = 35
        Me.ppp652.Location = New System.Drawing.Point(623, 347)
        Me.ppp652.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp652.Name = "ppp652"
        Me.ppp652.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp652.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp652.Size = New System.Drawing.Size(152, 21)
        Me.ppp652.TabIndex = 11
        Me.pp652.Location = New System.Drawing.Point(824, 347)
        Me.pp652.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp652.Name = "pp652"
        Me.pp652.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp652.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp652.Size = New System.Drawing.Size(152, 21)
    End Sub
End Class
