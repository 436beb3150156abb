Partial Class Fin_Bilans_Formulari
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart26()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        UltraLabel559.Size = New System.Drawing.Size(35, 20)
        UltraLabel559.TabIndex = 209
        UltraLabel559.Text = "669"
        Appearance1.TextHAlignAsString = "Left"
        Appearance1.TextVAlignAsString = "Middle"
        UltraLabel560.Appearance = Appearance1
        UltraLabel560.Location = New System.Drawing.Point(779, 59)
        UltraLabel560.Name = "UltraLabel560"
        UltraLabel560.Size = New System.Drawing.Size(35, 20)
        UltraLabel560.TabIndex = 208
        UltraLabel560.Text = "661"
        Appearance2.TextHAlignAsString = "Left"
        Appearance2.TextVAlignAsString = "Middle"
        UltraLabel562.Appearance = Appearance2
        UltraLabel562.Location = New System.Drawing.Point(781, 241)
        UltraLabel562.Name = "UltraLabel562"
        UltraLabel562.Size = New System.Drawing.Size(35, 20)
        UltraLabel562.TabIndex = 210
        UltraLabel562.Text = "668"
        Appearance3.TextHAlignAsString = "Left"
        Appearance3.TextVAlignAsString = "Middle"
        UltraLabel564.Appearance = Appearance3
        UltraLabel564.Location = New System.Drawing.Point(779, 33)
        UltraLabel564.Name = "UltraLabel564"
        UltraLabel564.Size = New System.Drawing.Size(35, 20)
        UltraLabel564.TabIndex = 212
        UltraLabel564.Text = "660"
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel944)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel945)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel880)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel881)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel882)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel883)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel884)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel885)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel886)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel887)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel888)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel533)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel535)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel539)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel541)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel545)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel547)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel551)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel554)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel556)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel558)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel561)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel565)
        Me.UltraTabPageControl19.Controls.Add(Me.ppp701)
        Me.UltraTabPageControl19.Controls.Add(Me.pp701)
        Me.UltraTabPageControl19.Controls.Add(Me.ppp700)
        Me.UltraTabPageControl19.Controls.Add(Me.pp700)
        Me.UltraTabPageControl19.Controls.Add(Me.ppp699)
        Me.UltraTabPageControl19.Controls.Add(Me.pp699)
        Me.UltraTabPageControl19.Controls.Add(Me.ppp694)
        Me.UltraTabPageControl19.Controls.Add(Me.pp694)
        Me.UltraTabPageControl19.Controls.Add(Me.ppp698)
        Me.UltraTabPageControl19.Controls.Add(Me.pp698)
        Me.UltraTabPageControl19.Controls.Add(Me.ppp693)
        Me.UltraTabPageControl19.Controls.Add(Me.pp693)
        Me.UltraTabPageControl19.Controls.Add(Me.ppp697)
        Me.UltraTabPageControl19.Controls.Add(Me.pp697)
        Me.UltraTabPageControl19.Controls.Add(Me.ppp692)
        Me.UltraTabPageControl19.Controls.Add(Me.pp692)
        Me.UltraTabPageControl19.Controls.Add(Me.ppp696)
        Me.UltraTabPageControl19.Controls.Add(Me.pp696)
        Me.UltraTabPageControl19.Controls.Add(Me.ppp691)
        Me.UltraTabPageControl19.Controls.Add(Me.pp691)
        Me.UltraTabPageControl19.Controls.Add(Me.ppp695)
        Me.UltraTabPageControl19.Controls.Add(Me.pp695)
        Me.UltraTabPageControl19.Controls.Add(Me.ppp690)
        Me.UltraTabPageControl19.Controls.Add(Me.pp690)
        Me.UltraTabPageControl19.Controls.Add(Me.ppp689)
        Me.UltraTabPageControl19.Controls.Add(Me.pp689)
        Me.UltraTabPageControl19.Controls.Add(Me.ppp688)
        Me.UltraTabPageControl19.Controls.Add(Me.pp688)
        Me.UltraTabPageControl19.Controls.Add(Me.ppp687)
        Me.UltraTabPageControl19.Controls.Add(Me.pp687)
        Me.UltraTabPageControl19.Controls.Add(Me.ppp686)
        Me.UltraTabPageControl19.Controls.Add(Me.pp686)
        Me.UltraTabPageControl19.Controls.Add(Me.ppp685)
        Me.UltraTabPageControl19.Controls.Add(Me.pp685)
        Me.UltraTabPageControl19.Controls.Add(Me.ppp684)
        Me.UltraTabPageControl19.Controls.Add(Me.pp684)
        Me.UltraTabPageControl19.Controls.Add(Me.ppp683)
        Me.UltraTabPageControl19.Controls.Add(Me.pp683)
        Me.UltraTabPageControl19.Controls.Add(Me.ppp682)
        Me.UltraTabPageControl19.Controls.Add(Me.pp682)
        Me.UltraTabPageControl19.Controls.Add(Me.ppp681)
        Me.UltraTabPageControl19.Controls.Add(Me.pp681)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel568)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel570)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel572)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel574)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel576)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel578)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel580)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel582)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel584)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel586)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel588)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel590)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel592)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel594)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel595)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel597)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel599)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel601)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel602)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel604)
        Me.UltraTabPageControl19.Controls.Add(Me.UltraLabel606)
        Me.UltraTabPageControl19.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl19.Name = "UltraTabPageControl19"
        Me.UltraTabPageControl19.Size = New System.Drawing.Size(998, 585)
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        UltraLabel944.Appearance = Appearance4
        UltraLabel944.Location = New System.Drawing.Point(824, 11)
        UltraLabel944.Name = "UltraLabel944"
        UltraLabel944.Size = New System.Drawing.Size(152, 20)
        UltraLabel944.TabIndex = 275
        UltraLabel944.Text = "ТЕКОВНА"
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        UltraLabel945.Appearance = Appearance5
        UltraLabel945.Location = New System.Drawing.Point(623, 11)
        UltraLabel945.Name = "UltraLabel945"
        UltraLabel945.Size = New System.Drawing.Size(152, 20)
        UltraLabel945.TabIndex = 274
        UltraLabel945.Text = "ПРЕТХОДНА"
        Appearance6.TextHAlignAsString = "Left"
        Appearance6.TextVAlignAsString = "Middle"
        UltraLabel880.Appearance = Appearance6
        UltraLabel880.Location = New System.Drawing.Point(38, 140)
        UltraLabel880.Name = "UltraLabel880"
        UltraLabel880.Size = New System.Drawing.Size(577, 20)
        UltraLabel880.TabIndex = 273
        UltraLabel880.Text = "Производствени и занаетчиски услуги (< или = АОП 211 од БУ)"
        Appearance7.TextHAlignAsString = "Left"
        Appearance7.TextVAlignAsString = "Middle"
        UltraLabel881.Appearance = Appearance7
        UltraLabel881.Location = New System.Drawing.Point(38, 114)
        UltraLabel881.Name = "UltraLabel881"
        UltraLabel881.Size = New System.Drawing.Size(577, 20)
        UltraLabel881.TabIndex = 266
        UltraLabel881.Text = "Надворешни услуги за изработка на производи (лон производство) (< или = АОП 211 " & _
    "од БУ)"
        Appearance8.TextHAlignAsString = "Left"
        Appearance8.TextVAlignAsString = "Middle"
        UltraLabel882.Appearance = Appearance8
        UltraLabel882.Location = New System.Drawing.Point(38, 88)
        UltraLabel882.Name = "UltraLabel882"
        UltraLabel882.Size = New System.Drawing.Size(577, 20)
        UltraLabel882.TabIndex = 265
        UltraLabel882.Text = "ПТТ услуги во странствo (< или = АОП 211 од БУ)" & Global.Microsoft.VisualBasic.ChrW(9)
        Appearance9.TextHAlignAsString = "Left"
        Appearance9.TextVAlignAsString = "Middle"
        UltraLabel883.Appearance = Appearance9
        UltraLabel883.Location = New System.Drawing.Point(40, 244)
        UltraLabel883.Name = "UltraLabel883"
        UltraLabel883.Size = New System.Drawing.Size(577, 20)
        UltraLabel883.TabIndex = 270
        UltraLabel883.Text = "Трошоци за  истражување(< или = АОП 211 од БУ)"
        Appearance10.TextHAlignAsString = "Left"
        Appearance10.TextVAlignAsString = "Middle"
        UltraLabel884.Appearance = Appearance10
        UltraLabel884.Location = New System.Drawing.Point(38, 62)
        UltraLabel884.Name = "UltraLabel884"
        UltraLabel884.Size = New System.Drawing.Size(577, 20)
        UltraLabel884.TabIndex = 271
        UltraLabel884.Text = " ПТТ услуги во земјата(< или = АОП 211 од БУ)"
        Appearance11.TextHAlignAsString = "Left"
        Appearance11.TextVAlignAsString = "Middle"
        UltraLabel885.Appearance = Appearance11
        UltraLabel885.Location = New System.Drawing.Point(40, 218)
        UltraLabel885.Name = "UltraLabel885"
        UltraLabel885.Size = New System.Drawing.Size(577, 20)
        UltraLabel885.TabIndex = 272
        UltraLabel885.Text = "Наемнина за земјиште (< или = АОП 211 од БУ)"
        Appearance12.TextHAlignAsString = "Left"
        Appearance12.TextVAlignAsString = "Middle"
        UltraLabel886.Appearance = Appearance12
        UltraLabel886.Location = New System.Drawing.Point(38, 36)
        UltraLabel886.Name = "UltraLabel886"
        UltraLabel886.Size = New System.Drawing.Size(577, 20)
        UltraLabel886.TabIndex = 269
        UltraLabel886.Text = "Транспортни услуги во странство(< или = АОП 211 од БУ)"
        Appearance13.TextHAlignAsString = "Left"
        Appearance13.TextVAlignAsString = "Middle"
        UltraLabel887.Appearance = Appearance13
        UltraLabel887.Location = New System.Drawing.Point(40, 192)
        UltraLabel887.Name = "UltraLabel887"
        UltraLabel887.Size = New System.Drawing.Size(577, 20)
        UltraLabel887.TabIndex = 267
        UltraLabel887.Text = "Наемнини за опрема(< или = АОП 211 од БУ)"
        Appearance14.TextHAlignAsString = "Left"
        Appearance14.TextVAlignAsString = "Middle"
        UltraLabel888.Appearance = Appearance14
        UltraLabel888.Location = New System.Drawing.Point(40, 166)
        UltraLabel888.Name = "UltraLabel888"
        UltraLabel888.Size = New System.Drawing.Size(577, 20)
        UltraLabel888.TabIndex = 268
        UltraLabel888.Text = "Наемнини за деловни простории во земјата  (< или = АОП 211 од БУ)"
        Appearance15.TextHAlignAsString = "Left"
        Appearance15.TextVAlignAsString = "Middle"
        UltraLabel533.Appearance = Appearance15
        UltraLabel533.Location = New System.Drawing.Point(40, 556)
        UltraLabel533.Name = "UltraLabel533"
        UltraLabel533.Size = New System.Drawing.Size(577, 20)
        UltraLabel533.TabIndex = 264
        UltraLabel533.Text = "Надоместок за сместување и исхрана на терен  (< или = АОП 217 од БУ)"
        Appearance16.TextHAlignAsString = "Left"
        Appearance16.TextVAlignAsString = "Middle"
        UltraLabel535.Appearance = Appearance16
        UltraLabel535.Location = New System.Drawing.Point(38, 374)
        UltraLabel535.Name = "UltraLabel535"
        UltraLabel535.Size = New System.Drawing.Size(577, 20)
        UltraLabel535.TabIndex = 263
        UltraLabel535.Text = "Јубилејни награди(< или = АОП 217 од БУ)"
        Appearance17.TextHAlignAsString = "Left"
        Appearance17.TextVAlignAsString = "Middle"
        UltraLabel539.Appearance = Appearance17
        UltraLabel539.Location = New System.Drawing.Point(40, 530)
        UltraLabel539.Name = "UltraLabel539"
        UltraLabel539.Size = New System.Drawing.Size(577, 20)
        UltraLabel539.TabIndex = 256
        UltraLabel539.Text = "Надомести на трошоците на вработените и  подароци (< или = АОП 217 од БУ)"
        Appearance18.TextHAlignAsString = "Left"
        Appearance18.TextVAlignAsString = "Middle"
        UltraLabel541.Appearance = Appearance18
        UltraLabel541.Location = New System.Drawing.Point(38, 348)
        UltraLabel541.Name = "UltraLabel541"
        UltraLabel541.Size = New System.Drawing.Size(577, 20)
        UltraLabel541.TabIndex = 255
        UltraLabel541.Text = "Еднократен надоместок во вид на испратнина заради трајно работно ангажирање под у" & _
    "слови утврдени со закон (< или = АОП 217 од БУ)"
        Appearance19.TextHAlignAsString = "Left"
        Appearance19.TextVAlignAsString = "Middle"
        UltraLabel545.Appearance = Appearance19
        UltraLabel545.Location = New System.Drawing.Point(40, 504)
        UltraLabel545.Name = "UltraLabel545"
        UltraLabel545.Size = New System.Drawing.Size(577, 20)
        UltraLabel545.TabIndex = 253
        UltraLabel545.Text = "Дневници за службени патувања (< или = АОП 217 од БУ)"
        Appearance20.TextHAlignAsString = "Left"
        Appearance20.TextVAlignAsString = "Middle"
        UltraLabel547.Appearance = Appearance20
        UltraLabel547.Location = New System.Drawing.Point(38, 322)
        UltraLabel547.Name = "UltraLabel547"
        UltraLabel547.Size = New System.Drawing.Size(577, 20)
        UltraLabel547.TabIndex = 254
        UltraLabel547.Text = "Надоместоци за отпремнина при заминување во пензија(< или = АОП 217 од БУ)"
        Appearance21.TextHAlignAsString = "Left"
        Appearance21.TextVAlignAsString = "Middle"
        UltraLabel551.Appearance = Appearance21
        UltraLabel551.Location = New System.Drawing.Point(40, 478)
        UltraLabel551.Name = "UltraLabel551"
        UltraLabel551.Size = New System.Drawing.Size(577, 20)
        UltraLabel551.TabIndex = 260
        UltraLabel551.Text = "Дневници за службени патувања, ноќевања и патни трошоци (< или = АОП 217 од БУ)"
        Appearance22.TextHAlignAsString = "Left"
        Appearance22.TextVAlignAsString = "Middle"
        UltraLabel554.Appearance = Appearance22
        UltraLabel554.Location = New System.Drawing.Point(38, 296)
        UltraLabel554.Name = "UltraLabel554"
        UltraLabel554.Size = New System.Drawing.Size(577, 20)
        UltraLabel554.TabIndex = 261
        UltraLabel554.Text = "Вкалкулирани надомести за време на боледување"
        Appearance23.TextHAlignAsString = "Left"
        Appearance23.TextVAlignAsString = "Middle"
        UltraLabel556.Appearance = Appearance23
        UltraLabel556.Location = New System.Drawing.Point(40, 452)
        UltraLabel556.Name = "UltraLabel556"
        UltraLabel556.Size = New System.Drawing.Size(577, 20)
        UltraLabel556.TabIndex = 262
        UltraLabel556.Text = "Појачана исхрана (< или = АОП 217 од БУ)"
        Appearance24.TextHAlignAsString = "Left"
        Appearance24.TextVAlignAsString = "Middle"
        UltraLabel558.Appearance = Appearance24
        UltraLabel558.Location = New System.Drawing.Point(38, 270)
        UltraLabel558.Name = "UltraLabel558"
        UltraLabel558.Size = New System.Drawing.Size(577, 20)
        UltraLabel558.TabIndex = 259
        UltraLabel558.Text = "Трошоци за  развој(< или = АОП 211 од БУ)"
        Appearance25.TextHAlignAsString = "Left"
        Appearance25.TextVAlignAsString = "Middle"
        UltraLabel561.Appearance = Appearance25
        UltraLabel561.Location = New System.Drawing.Point(40, 426)
        UltraLabel561.Name = "UltraLabel561"
        UltraLabel561.Size = New System.Drawing.Size(577, 20)
        UltraLabel561.TabIndex = 257
        UltraLabel561.Text = "Помошти (< или = АОП 217 од БУ)"
        Appearance26.TextHAlignAsString = "Left"
        Appearance26.TextVAlignAsString = "Middle"
        UltraLabel565.Appearance = Appearance26
        UltraLabel565.Location = New System.Drawing.Point(40, 400)
        UltraLabel565.Name = "UltraLabel565"
        UltraLabel565.Size = New System.Drawing.Size(577, 20)
        UltraLabel565.TabIndex = 258
        UltraLabel565.Text = "Регрес за годишен одмор(< или = АОП 217 од БУ)"
        Me.ppp701.Location = New System.Drawing.Point(623, 557)
        Me.ppp701.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp701.Name = "ppp701"
        Me.ppp701.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp701.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp701.Size = New System.Drawing.Size(152, 21)
        Me.ppp701.TabIndex = 20
        Me.pp701.Location = New System.Drawing.Point(824, 558)
        Me.pp701.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp701.Name = "pp701"
        Me.pp701.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp701.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp701.Size = New System.Drawing.Size(152, 21)
        Me.pp701.TabIndex = 41
        Me.ppp700.Location = New System.Drawing.Point(623, 530)
        Me.ppp700.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp700.Name = "ppp700"
        Me.ppp700.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp700.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp700.Size = New System.Drawing.Size(152, 21)
        Me.ppp700.TabIndex = 19
        Me.pp700.Location = New System.Drawing.Point(824, 531)
        Me.pp700.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp700.Name = "pp700"
        Me.pp700.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp700.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp700.Size = New System.Drawing.Size(152, 21)
        Me.pp700.TabIndex = 40
        Me.ppp699.Location = New System.Drawing.Point(623, 503)
        Me.ppp699.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp699.Name = "ppp699"
        Me.ppp699.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp699.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp699.Size = New System.Drawing.Size(152, 21)
        Me.ppp699.TabIndex = 18
        Me.pp699.Location = New System.Drawing.Point(824, 504)
        Me.pp699.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp699.Name = "pp699"
        Me.pp699.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp699.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp699.Size = New System.Drawing.Size(152, 21)
        Me.pp699.TabIndex = 39
        Me.ppp694.Location = New System.Drawing.Point(623, 373)
        Me.ppp694.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp694.Name = "ppp694"
        Me.ppp694.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp694.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp694.Size = New System.Drawing.Size(152, 21)
        Me.ppp694.TabIndex = 13
        Me.pp694.Location = New System.Drawing.Point(824, 374)
        Me.pp694.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp694.Name = "pp694"
        Me.pp694.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp694.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp694.Size = New System.Drawing.Size(152, 21)
        Me.pp694.TabIndex = 34
        Me.ppp698.Location = New System.Drawing.Point(623, 476)
        Me.ppp698.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp698.Name = "ppp698"
        Me.ppp698.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp698.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp698.Size = New System.Drawing.Size(152, 21)
        Me.ppp698.TabIndex = 17
        Me.pp698.Location = New System.Drawing.Point(824, 477)
        Me.pp698.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp698.Name = "pp698"
        Me.pp698.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp698.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp698.Size = New System.Drawing.Size(152, 21)
        Me.pp698.TabIndex = 38
        Me.ppp693.Location = New System.Drawing.Point(623, 346)
        Me.ppp693.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp693.Name = "ppp693"
        Me.ppp693.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp693.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp693.Size = New System.Drawing.Size(152, 21)
        Me.ppp693.TabIndex = 12
        Me.pp693.Location = New System.Drawing.Point(824, 347)
        Me.pp693.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp693.Name = "pp693"
        Me.pp693.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp693.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp693.Size = New System.Drawing.Size(152, 21)
        Me.pp693.TabIndex = 33
        Me.ppp697.Location = New System.Drawing.Point(623, 451)
        Me.ppp697.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp697.Name = "ppp697"
        Me.ppp697.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp697.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp697.Size = New System.Drawing.Size(152, 21)
        Me.ppp697.TabIndex = 16
        Me.pp697.Location = New System.Drawing.Point(824, 452)
        Me.pp697.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp697.Name = "pp697"
        Me.pp697.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp697.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp697.Size = New System.Drawing.Size(152, 21)
        Me.pp697.TabIndex = 37
        Me.ppp692.Location = New System.Drawing.Point(623, 321)
        Me.ppp692.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp692.Name = "ppp692"
        Me.ppp692.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp692.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp692.Size = New System.Drawing.Size(152, 21)
        Me.ppp692.TabIndex = 11
        Me.pp692.Location = New System.Drawing.Point(824, 322)
        Me.pp692.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp692.Name = "pp692"
        Me.pp692.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp692.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp692.Size = New System.Drawing.Size(152, 21)
        Me.pp692.TabIndex = 32
        Me.ppp696.Location = New System.Drawing.Point(623, 425)
        Me.ppp696.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp696.Name = "ppp696"
        Me.ppp696.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp696.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp696.Size = New System.Drawing.Size(152, 21)
        Me.ppp696.TabIndex = 15
        Me.pp696.Location = New System.Drawing.Point(824, 426)
        Me.pp696.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp696.Name = "pp696"
        Me.pp696.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp696.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp696.Size = New System.Drawing.Size(152, 21)
        Me.pp696.TabIndex = 36
        Me.ppp691.Location = New System.Drawing.Point(623, 295)
        Me.ppp691.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp691.Name = "ppp691"
        Me.ppp691.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp691.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp691.Size = New System.Drawing.Size(152, 21)
        Me.ppp691.TabIndex = 10
        Me.pp691.Location = New System.Drawing.Point(824, 296)
        Me.pp691.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp691.Name = "pp691"
        Me.pp691.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp691.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp691.Size = New System.Drawing.Size(152, 21)
        Me.pp691.TabIndex = 31
        Me.ppp695.Location = New System.Drawing.Point(623, 399)
        Me.ppp695.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp695.Name = "ppp695"
        Me.ppp695.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp695.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp695.Size = New System.Drawing.Size(152, 21)
        Me.ppp695.TabIndex = 14
        Me.pp695.Location = New System.Drawing.Point(824, 400)
        Me.pp695.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp695.Name = "pp695"
        Me.pp695.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp695.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp695.Size = New System.Drawing.Size(152, 21)
        Me.pp695.TabIndex = 35
        Me.ppp690.Location = New System.Drawing.Point(623, 269)
        Me.ppp690.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp690.Name = "ppp690"
        Me.ppp690.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp690.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp690.Size = New System.Drawing.Size(152, 21)
        Me.ppp690.TabIndex = 9
        Me.pp690.Location = New System.Drawing.Point(824, 270)
        Me.pp690.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp690.Name = "pp690"
        Me.pp690.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp690.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp690.Size = New System.Drawing.Size(152, 21)
        Me.pp690.TabIndex = 30
        Me.ppp689.Location = New System.Drawing.Point(623, 243)
        Me.ppp689.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp689.Name = "ppp689"
        Me.ppp689.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp689.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp689.Size = New System.Drawing.Size(152, 21)
        Me.ppp689.TabIndex = 8
        Me.pp689.Location = New System.Drawing.Point(824, 244)
        Me.pp689.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp689.Name = "pp689"
        Me.pp689.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp689.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp689.Size = New System.Drawing.Size(152, 21)
        Me.pp689.TabIndex = 29
        Me.ppp688.Location = New System.Drawing.Point(623, 217)
        Me.ppp688.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp688.Name = "ppp688"
        Me.ppp688.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp688.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp688.Size = New System.Drawing.Size(152, 21)
        Me.ppp688.TabIndex = 7
        Me.pp688.Location = New System.Drawing.Point(824, 218)
        Me.pp688.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp688.Name = "pp688"
        Me.pp688.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp688.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp688.Size = New System.Drawing.Size(152, 21)
        Me.pp688.TabIndex = 28
        Me.ppp687.Location = New System.Drawing.Point(623, 191)
        Me.ppp687.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp687.Name = "ppp687"
        Me.ppp687.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp687.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp687.Size = New System.Drawing.Size(152, 21)
        Me.ppp687.TabIndex = 6
        Me.pp687.Location = New System.Drawing.Point(824, 192)
        Me.pp687.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp687.Name = "pp687"
        Me.pp687.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp687.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp687.Size = New System.Drawing.Size(152, 21)
        Me.pp687.TabIndex = 27
        Me.ppp686.Location = New System.Drawing.Point(623, 165)
        Me.ppp686.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp686.Name = "ppp686"
        Me.ppp686.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp686.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp686.Size = New System.Drawing.Size(152, 21)
        Me.ppp686.TabIndex = 5
        Me.pp686.Location = New System.Drawing.Point(824, 166)
        Me.pp686.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp686.Name = "pp686"
        Me.pp686.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp686.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp686.Size = New System.Drawing.Size(152, 21)
        Me.pp686.TabIndex = 26
    End Sub
End Class
