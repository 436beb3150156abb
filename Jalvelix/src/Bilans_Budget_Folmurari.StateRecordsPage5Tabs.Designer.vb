Partial Class Bilans_Budget_Folmurari
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Dim Appearance1152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1144 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1146 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1147 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1148 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1149 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1154 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1155 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab9 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab11 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab12 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab13 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab14 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab15 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab16 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab18 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab19 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab20 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab21 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab22 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab17 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        '
        'UltraTabPageControl25
        '
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel888)
        Me.UltraTabPageControl25.Controls.Add(Me.ppp688)
        Me.UltraTabPageControl25.Controls.Add(Me.pp688)
        Me.UltraTabPageControl25.Controls.Add(Me.ppp687)
        Me.UltraTabPageControl25.Controls.Add(Me.pp687)
        Me.UltraTabPageControl25.Controls.Add(Me.ppp686)
        Me.UltraTabPageControl25.Controls.Add(Me.pp686)
        Me.UltraTabPageControl25.Controls.Add(Me.ppp685)
        Me.UltraTabPageControl25.Controls.Add(Me.pp685)
        Me.UltraTabPageControl25.Controls.Add(Me.ppp684)
        Me.UltraTabPageControl25.Controls.Add(Me.pp684)
        Me.UltraTabPageControl25.Controls.Add(Me.ppp683)
        Me.UltraTabPageControl25.Controls.Add(Me.pp683)
        Me.UltraTabPageControl25.Controls.Add(Me.ppp682)
        Me.UltraTabPageControl25.Controls.Add(Me.pp682)
        Me.UltraTabPageControl25.Controls.Add(Me.ppp681)
        Me.UltraTabPageControl25.Controls.Add(Me.pp681)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel711)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel712)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel713)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel714)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel715)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel716)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel717)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel718)
        Me.UltraTabPageControl25.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl25.Name = "UltraTabPageControl25"
        Me.UltraTabPageControl25.Size = New System.Drawing.Size(1000, 573)
        '
        'UltraLabel944
        '
        Appearance1152.TextHAlignAsString = "Center"
        Appearance1152.TextVAlignAsString = "Middle"
        Me.UltraLabel944.Appearance = Appearance1152
        Me.UltraLabel944.Location = New System.Drawing.Point(818, 3)
        Me.UltraLabel944.Name = "UltraLabel944"
        Me.UltraLabel944.Size = New System.Drawing.Size(152, 20)
        Me.UltraLabel944.TabIndex = 309
        Me.UltraLabel944.Text = "ТЕКОВНА"
        '
        'UltraLabel945
        '
        Appearance1153.TextHAlignAsString = "Center"
        Appearance1153.TextVAlignAsString = "Middle"
        Me.UltraLabel945.Appearance = Appearance1153
        Me.UltraLabel945.Location = New System.Drawing.Point(617, 3)
        Me.UltraLabel945.Name = "UltraLabel945"
        Me.UltraLabel945.Size = New System.Drawing.Size(152, 20)
        Me.UltraLabel945.TabIndex = 308
        Me.UltraLabel945.Text = "ПРЕТХОДНА"
        '
        'UltraLabel880
        '
        Appearance1144.TextHAlignAsString = "Left"
        Appearance1144.TextVAlignAsString = "Middle"
        Me.UltraLabel880.Appearance = Appearance1144
        Me.UltraLabel880.Location = New System.Drawing.Point(32, 132)
        Me.UltraLabel880.Name = "UltraLabel880"
        Me.UltraLabel880.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel880.TabIndex = 307
        Me.UltraLabel880.Text = "Трансфери од Буџетот на Република Македонија"
        '
        'UltraLabel881
        '
        Appearance1145.TextHAlignAsString = "Left"
        Appearance1145.TextVAlignAsString = "Middle"
        Me.UltraLabel881.Appearance = Appearance1145
        Me.UltraLabel881.Location = New System.Drawing.Point(32, 106)
        Me.UltraLabel881.Name = "UltraLabel881"
        Me.UltraLabel881.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel881.TabIndex = 301
        Me.UltraLabel881.Text = "Закупнини"
        '
        'UltraLabel882
        '
        Appearance1146.TextHAlignAsString = "Left"
        Appearance1146.TextVAlignAsString = "Middle"
        Me.UltraLabel882.Appearance = Appearance1146
        Me.UltraLabel882.Location = New System.Drawing.Point(32, 80)
        Me.UltraLabel882.Name = "UltraLabel882"
        Me.UltraLabel882.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel882.TabIndex = 300
        Me.UltraLabel882.Text = "Исхрана за бездомници и други социјални лица"
        '
        'UltraLabel884
        '
        Appearance1147.TextHAlignAsString = "Left"
        Appearance1147.TextVAlignAsString = "Middle"
        Me.UltraLabel884.Appearance = Appearance1147
        Me.UltraLabel884.Location = New System.Drawing.Point(32, 54)
        Me.UltraLabel884.Name = "UltraLabel884"
        Me.UltraLabel884.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel884.TabIndex = 305
        Me.UltraLabel884.Text = "Помош за здравствена заштита на растенија и животни"
        '
        'UltraLabel885
        '
        Appearance1148.TextHAlignAsString = "Left"
        Appearance1148.TextVAlignAsString = "Middle"
        Me.UltraLabel885.Appearance = Appearance1148
        Me.UltraLabel885.Location = New System.Drawing.Point(34, 210)
        Me.UltraLabel885.Name = "UltraLabel885"
        Me.UltraLabel885.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel885.TabIndex = 306
        Me.UltraLabel885.Text = "Просечен број на вработени врз основа на состојбата на крајот на месецот"
        '
        'UltraLabel886
        '
        Appearance1149.TextHAlignAsString = "Left"
        Appearance1149.TextVAlignAsString = "Middle"
        Me.UltraLabel886.Appearance = Appearance1149
        Me.UltraLabel886.Location = New System.Drawing.Point(32, 28)
        Me.UltraLabel886.Name = "UltraLabel886"
        Me.UltraLabel886.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel886.TabIndex = 304
        Me.UltraLabel886.Text = "Детски додаток"
        '
        'UltraLabel887
        '
        Appearance1150.TextHAlignAsString = "Left"
        Appearance1150.TextVAlignAsString = "Middle"
        Me.UltraLabel887.Appearance = Appearance1150
        Me.UltraLabel887.Location = New System.Drawing.Point(34, 184)
        Me.UltraLabel887.Name = "UltraLabel887"
        Me.UltraLabel887.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel887.TabIndex = 302
        Me.UltraLabel887.Text = "Блок дотации на општината по одделни намени"
        '
        'UltraLabel888
        '
        Appearance1161.TextHAlignAsString = "Left"
        Appearance1161.TextVAlignAsString = "Middle"
        Me.UltraLabel888.Appearance = Appearance1161
        Me.UltraLabel888.Location = New System.Drawing.Point(34, 158)
        Me.UltraLabel888.Name = "UltraLabel888"
        Me.UltraLabel888.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel888.TabIndex = 303
        Me.UltraLabel888.Text = "Трансфери од буџетите на фондовите"
        '
        'ppp688
        '
        Me.ppp688.Location = New System.Drawing.Point(617, 209)
        Me.ppp688.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp688.Name = "ppp688"
        Me.ppp688.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp688.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp688.Size = New System.Drawing.Size(152, 24)
        Me.ppp688.TabIndex = 283
        '
        'pp688
        '
        Me.pp688.Location = New System.Drawing.Point(818, 210)
        Me.pp688.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp688.Name = "pp688"
        Me.pp688.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp688.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp688.Size = New System.Drawing.Size(152, 24)
        Me.pp688.TabIndex = 291
        '
        'ppp687
        '
        Me.ppp687.Location = New System.Drawing.Point(617, 183)
        Me.ppp687.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp687.Name = "ppp687"
        Me.ppp687.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp687.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp687.Size = New System.Drawing.Size(152, 24)
        Me.ppp687.TabIndex = 282
        '
        'pp687
        '
        Me.pp687.Location = New System.Drawing.Point(818, 184)
        Me.pp687.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp687.Name = "pp687"
        Me.pp687.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp687.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp687.Size = New System.Drawing.Size(152, 24)
        Me.pp687.TabIndex = 290
        '
        'ppp686
        '
        Me.ppp686.Location = New System.Drawing.Point(617, 157)
        Me.ppp686.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp686.Name = "ppp686"
        Me.ppp686.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp686.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp686.Size = New System.Drawing.Size(152, 24)
        Me.ppp686.TabIndex = 281
        '
        'pp686
        '
        Me.pp686.Location = New System.Drawing.Point(818, 158)
        Me.pp686.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp686.Name = "pp686"
        Me.pp686.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp686.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp686.Size = New System.Drawing.Size(152, 24)
        Me.pp686.TabIndex = 289
        '
        'ppp685
        '
        Me.ppp685.Location = New System.Drawing.Point(617, 131)
        Me.ppp685.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp685.Name = "ppp685"
        Me.ppp685.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp685.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp685.Size = New System.Drawing.Size(152, 24)
        Me.ppp685.TabIndex = 280
        '
        'pp685
        '
        Me.pp685.Location = New System.Drawing.Point(818, 132)
        Me.pp685.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp685.Name = "pp685"
        Me.pp685.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp685.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp685.Size = New System.Drawing.Size(152, 24)
        Me.pp685.TabIndex = 288
        '
        'ppp684
        '
        Me.ppp684.Location = New System.Drawing.Point(617, 105)
        Me.ppp684.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp684.Name = "ppp684"
        Me.ppp684.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp684.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp684.Size = New System.Drawing.Size(152, 24)
        Me.ppp684.TabIndex = 279
        '
        'pp684
        '
        Me.pp684.Location = New System.Drawing.Point(818, 106)
        Me.pp684.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp684.Name = "pp684"
        Me.pp684.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp684.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp684.Size = New System.Drawing.Size(152, 24)
        Me.pp684.TabIndex = 287
        '
        'ppp683
        '
        Me.ppp683.Location = New System.Drawing.Point(617, 79)
        Me.ppp683.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp683.Name = "ppp683"
        Me.ppp683.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp683.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp683.Size = New System.Drawing.Size(152, 24)
        Me.ppp683.TabIndex = 278
        '
        'pp683
        '
        Me.pp683.Location = New System.Drawing.Point(818, 80)
        Me.pp683.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp683.Name = "pp683"
        Me.pp683.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp683.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp683.Size = New System.Drawing.Size(152, 24)
        Me.pp683.TabIndex = 286
        '
        'ppp682
        '
        Me.ppp682.Location = New System.Drawing.Point(617, 53)
        Me.ppp682.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp682.Name = "ppp682"
        Me.ppp682.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp682.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp682.Size = New System.Drawing.Size(152, 24)
        Me.ppp682.TabIndex = 277
        '
        'pp682
        '
        Me.pp682.Location = New System.Drawing.Point(818, 54)
        Me.pp682.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp682.Name = "pp682"
        Me.pp682.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp682.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp682.Size = New System.Drawing.Size(152, 24)
        Me.pp682.TabIndex = 285
        '
        'ppp681
        '
        Me.ppp681.Location = New System.Drawing.Point(617, 28)
        Me.ppp681.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp681.Name = "ppp681"
        Me.ppp681.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.ppp681.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp681.Size = New System.Drawing.Size(152, 24)
        Me.ppp681.TabIndex = 276
        '
        'pp681
        '
        Me.pp681.Location = New System.Drawing.Point(818, 29)
        Me.pp681.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp681.Name = "pp681"
        Me.pp681.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp681.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp681.Size = New System.Drawing.Size(152, 24)
        Me.pp681.TabIndex = 284
        '
        'UltraLabel711
        '
        Appearance1162.TextHAlignAsString = "Left"
        Appearance1162.TextVAlignAsString = "Middle"
        Me.UltraLabel711.Appearance = Appearance1162
        Me.UltraLabel711.Location = New System.Drawing.Point(775, 211)
        Me.UltraLabel711.Name = "UltraLabel711"
        Me.UltraLabel711.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel711.TabIndex = 299
        Me.UltraLabel711.Text = "688"
        '
        'UltraLabel712
        '
        Appearance1163.TextHAlignAsString = "Left"
        Appearance1163.TextVAlignAsString = "Middle"
        Me.UltraLabel712.Appearance = Appearance1163
        Me.UltraLabel712.Location = New System.Drawing.Point(775, 185)
        Me.UltraLabel712.Name = "UltraLabel712"
        Me.UltraLabel712.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel712.TabIndex = 293
        Me.UltraLabel712.Text = "687"
        '
        'UltraLabel713
        '
        Appearance1164.TextHAlignAsString = "Left"
        Appearance1164.TextVAlignAsString = "Middle"
        Me.UltraLabel713.Appearance = Appearance1164
        Me.UltraLabel713.Location = New System.Drawing.Point(775, 159)
        Me.UltraLabel713.Name = "UltraLabel713"
        Me.UltraLabel713.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel713.TabIndex = 292
        Me.UltraLabel713.Text = "686"
        '
        'UltraLabel714
        '
        Appearance1165.TextHAlignAsString = "Left"
        Appearance1165.TextVAlignAsString = "Middle"
        Me.UltraLabel714.Appearance = Appearance1165
        Me.UltraLabel714.Location = New System.Drawing.Point(775, 132)
        Me.UltraLabel714.Name = "UltraLabel714"
        Me.UltraLabel714.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel714.TabIndex = 297
        Me.UltraLabel714.Text = "685"
        '
        'UltraLabel715
        '
        Appearance1166.TextHAlignAsString = "Left"
        Appearance1166.TextVAlignAsString = "Middle"
        Me.UltraLabel715.Appearance = Appearance1166
        Me.UltraLabel715.Location = New System.Drawing.Point(775, 107)
        Me.UltraLabel715.Name = "UltraLabel715"
        Me.UltraLabel715.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel715.TabIndex = 296
        Me.UltraLabel715.Text = "684"
        '
        'UltraLabel716
        '
        Appearance1167.TextHAlignAsString = "Left"
        Appearance1167.TextVAlignAsString = "Middle"
        Me.UltraLabel716.Appearance = Appearance1167
        Me.UltraLabel716.Location = New System.Drawing.Point(775, 81)
        Me.UltraLabel716.Name = "UltraLabel716"
        Me.UltraLabel716.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel716.TabIndex = 298
        Me.UltraLabel716.Text = "683"
        '
        'UltraLabel717
        '
        Appearance1154.TextHAlignAsString = "Left"
        Appearance1154.TextVAlignAsString = "Middle"
        Me.UltraLabel717.Appearance = Appearance1154
        Me.UltraLabel717.Location = New System.Drawing.Point(775, 55)
        Me.UltraLabel717.Name = "UltraLabel717"
        Me.UltraLabel717.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel717.TabIndex = 294
        Me.UltraLabel717.Text = "682"
        '
        'UltraLabel718
        '
        Appearance1155.TextHAlignAsString = "Left"
        Appearance1155.TextVAlignAsString = "Middle"
        Me.UltraLabel718.Appearance = Appearance1155
        Me.UltraLabel718.Location = New System.Drawing.Point(775, 29)
        Me.UltraLabel718.Name = "UltraLabel718"
        Me.UltraLabel718.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel718.TabIndex = 295
        Me.UltraLabel718.Text = "681"
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.UltraTabControl2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 24)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(1004, 600)
        '
        'UltraTabControl2
        '
        Me.UltraTabControl2.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.UltraTabControl2.Controls.Add(Me.UltraTabPageControl4)
        Me.UltraTabControl2.Controls.Add(Me.UltraTabPageControl5)
        Me.UltraTabControl2.Controls.Add(Me.UltraTabPageControl6)
        Me.UltraTabControl2.Controls.Add(Me.UltraTabPageControl7)
        Me.UltraTabControl2.Controls.Add(Me.UltraTabPageControl16)
        Me.UltraTabControl2.Controls.Add(Me.UltraTabPageControl12)
        Me.UltraTabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTabControl2.Location = New System.Drawing.Point(0, 0)
        Me.UltraTabControl2.Name = "UltraTabControl2"
        Me.UltraTabControl2.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.UltraTabControl2.Size = New System.Drawing.Size(1004, 600)
        Me.UltraTabControl2.TabIndex = 0
        UltraTab3.TabPage = Me.UltraTabPageControl4
        UltraTab3.Text = "Страна 1"
        UltraTab4.TabPage = Me.UltraTabPageControl5
        UltraTab4.Text = "Страна 2"
        UltraTab5.TabPage = Me.UltraTabPageControl6
        UltraTab5.Text = "Страна 3"
        UltraTab6.TabPage = Me.UltraTabPageControl7
        UltraTab6.Text = "Страна 4"
        UltraTab8.TabPage = Me.UltraTabPageControl16
        UltraTab8.Text = "Страна 5"
        UltraTab9.TabPage = Me.UltraTabPageControl12
        UltraTab9.Text = "AKTIVA - PASIVA"
        Me.UltraTabControl2.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab3, UltraTab4, UltraTab5, UltraTab6, UltraTab8, UltraTab9})
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(1000, 573)
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.UltraTabControl3)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(1004, 600)
        '
        'UltraTabControl3
        '
        Me.UltraTabControl3.Controls.Add(Me.UltraTabSharedControlsPage3)
        Me.UltraTabControl3.Controls.Add(Me.UltraTabPageControl8)
        Me.UltraTabControl3.Controls.Add(Me.UltraTabPageControl9)
        Me.UltraTabControl3.Controls.Add(Me.UltraTabPageControl10)
        Me.UltraTabControl3.Controls.Add(Me.UltraTabPageControl11)
        Me.UltraTabControl3.Controls.Add(Me.UltraTabPageControl17)
        Me.UltraTabControl3.Controls.Add(Me.UltraTabPageControl18)
        Me.UltraTabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTabControl3.Location = New System.Drawing.Point(0, 0)
        Me.UltraTabControl3.Name = "UltraTabControl3"
        Me.UltraTabControl3.SharedControlsPage = Me.UltraTabSharedControlsPage3
        Me.UltraTabControl3.Size = New System.Drawing.Size(1004, 600)
        Me.UltraTabControl3.TabIndex = 0
        UltraTab11.TabPage = Me.UltraTabPageControl8
        UltraTab11.Text = "Страна 1"
        UltraTab12.TabPage = Me.UltraTabPageControl9
        UltraTab12.Text = "Страна 2"
        UltraTab13.TabPage = Me.UltraTabPageControl10
        UltraTab13.Text = "Страна 3"
        UltraTab14.TabPage = Me.UltraTabPageControl11
        UltraTab14.Text = "Страна 4"
        UltraTab15.TabPage = Me.UltraTabPageControl17
        UltraTab15.Text = "Страна 5"
        UltraTab16.TabPage = Me.UltraTabPageControl18
        UltraTab16.Text = "Страна 6"
        Me.UltraTabControl3.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab11, UltraTab12, UltraTab13, UltraTab14, UltraTab15, UltraTab16})
        '
        'UltraTabSharedControlsPage3
        '
        Me.UltraTabSharedControlsPage3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage3.Name = "UltraTabSharedControlsPage3"
        Me.UltraTabSharedControlsPage3.Size = New System.Drawing.Size(1000, 573)
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.UltraTabControl4)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(1004, 600)
        '
        'UltraTabControl4
        '
        Me.UltraTabControl4.Controls.Add(Me.UltraTabSharedControlsPage4)
        Me.UltraTabControl4.Controls.Add(Me.UltraTabPageControl21)
        Me.UltraTabControl4.Controls.Add(Me.UltraTabPageControl22)
        Me.UltraTabControl4.Controls.Add(Me.UltraTabPageControl23)
        Me.UltraTabControl4.Controls.Add(Me.UltraTabPageControl24)
        Me.UltraTabControl4.Controls.Add(Me.UltraTabPageControl25)
        Me.UltraTabControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTabControl4.Location = New System.Drawing.Point(0, 0)
        Me.UltraTabControl4.Name = "UltraTabControl4"
        Me.UltraTabControl4.SharedControlsPage = Me.UltraTabSharedControlsPage4
        Me.UltraTabControl4.Size = New System.Drawing.Size(1004, 600)
        Me.UltraTabControl4.TabIndex = 0
        UltraTab18.TabPage = Me.UltraTabPageControl21
        UltraTab18.Text = "Страна 1"
        UltraTab19.TabPage = Me.UltraTabPageControl22
        UltraTab19.Text = "Страна 2"
        UltraTab20.TabPage = Me.UltraTabPageControl23
        UltraTab20.Text = "Страна 3"
        UltraTab21.TabPage = Me.UltraTabPageControl24
        UltraTab21.Text = "Страна 4"
        UltraTab22.TabPage = Me.UltraTabPageControl25
        UltraTab22.Text = "Страна 5"
        Me.UltraTabControl4.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab18, UltraTab19, UltraTab20, UltraTab21, UltraTab22})
        '
        'UltraTabSharedControlsPage4
        '
        Me.UltraTabSharedControlsPage4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage4.Name = "UltraTabSharedControlsPage4"
        Me.UltraTabSharedControlsPage4.Size = New System.Drawing.Size(1000, 573)
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl3)
        Me.UltraTabControl1.Location = New System.Drawing.Point(12, 68)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(1008, 627)
        Me.UltraTabControl1.TabIndex = 0
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Биланс на Состојба"
        UltraTab7.TabPage = Me.UltraTabPageControl2
        UltraTab7.Text = "Биланс на Приходи и расходи"
        UltraTab17.TabPage = Me.UltraTabPageControl3
        UltraTab17.Text = "Државна Евиденција"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab7, UltraTab17})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(1004, 600)
        '
        'UltraButton3
        '
        Me.UltraButton3.ButtonStyle = CType(20, Infragistics.Win.UIElementButtonStyle)
        Me.UltraButton3.Location = New System.Drawing.Point(858, 31)
        Me.UltraButton3.Name = "UltraButton3"
        Me.UltraButton3.Size = New System.Drawing.Size(92, 40)
        Me.UltraButton3.TabIndex = 11
        Me.UltraButton3.Text = "Закл. Лист"
        Me.UltraButton3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Bilans_Budget_Folmurari
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1032, 707)
        Me.Controls.Add(Me.UltraButton3)
        Me.Controls.Add(Me.UltraTabControl1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Bilans_Budget_Folmurari"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Завршна Сметка - Буџетски Корисници"
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.UltraTabPageControl4.PerformLayout()
        CType(Me.bs128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs111, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl5.ResumeLayout(False)
        Me.UltraTabPageControl5.PerformLayout()
        CType(Me.bs146, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs146, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs145, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs145, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs144, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs144, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs143, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs143, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs129, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs129, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl6.ResumeLayout(False)
        Me.UltraTabPageControl6.PerformLayout()
        CType(Me.bs164, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs164, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs163, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs163, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs162, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs162, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs161, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs161, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs160, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs160, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs159, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs159, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs156, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs156, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs155, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs155, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs154, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs154, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs153, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs153, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs149, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs149, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs148, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs148, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs147, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs147, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl7.ResumeLayout(False)
        Me.UltraTabPageControl7.PerformLayout()
        CType(Me.bs182, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs182, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs181, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs181, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs180, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs180, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs179, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs179, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs178, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs178, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs177, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs177, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs174, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs174, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs173, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs173, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs172, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs172, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs171, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
