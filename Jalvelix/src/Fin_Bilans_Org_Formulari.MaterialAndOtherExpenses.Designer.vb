Partial Class Fin_Bilans_Org_Formulari
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    'Do not modify the contents of this method with the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance143 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance144 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance146 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance147 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance148 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance149 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance154 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance155 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance158 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance159 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance160 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraLabel770.Location = New System.Drawing.Point(636, 70)
        Me.UltraLabel770.Name = "UltraLabel770"
        Me.UltraLabel770.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel770.TabIndex = 24
        Me.UltraLabel770.Text = "44"
        Me.UltraLabel771.Location = New System.Drawing.Point(7, 103)
        Me.UltraLabel771.Name = "UltraLabel771"
        Me.UltraLabel771.Size = New System.Drawing.Size(621, 27)
        Me.UltraLabel771.TabIndex = 23
        Me.UltraLabel771.Text = "41. Загуба за деловната година по оданочување со данокот во непризнаените расходи" &
    ""
        Me.UltraLabel772.Location = New System.Drawing.Point(7, 70)
        Me.UltraLabel772.Name = "UltraLabel772"
        Me.UltraLabel772.Size = New System.Drawing.Size(621, 27)
        Me.UltraLabel772.TabIndex = 24
        Me.UltraLabel772.Text = "40.Добивка за деловната година по оданочување со данокот во непризнаените  расходи" &
    ""
        Me.UltraLabel773.Location = New System.Drawing.Point(7, 37)
        Me.UltraLabel773.Name = "UltraLabel773"
        Me.UltraLabel773.Size = New System.Drawing.Size(621, 27)
        Me.UltraLabel773.TabIndex = 21
        Me.UltraLabel773.Text = "Ѕ. Сметководствена добивка/загуба по оданочување"
        Me.UltraLabel774.Location = New System.Drawing.Point(5, 3)
        Me.UltraLabel774.Name = "UltraLabel774"
        Me.UltraLabel774.Size = New System.Drawing.Size(621, 28)
        Me.UltraLabel774.TabIndex = 22
        Me.UltraLabel774.Text = "ПОДАТОЦИ ЗА ОСТВАРЕНИОТ ФИНАНСИСКИ РЕЗУЛТАТ И ЗА РАСПРЕДЕЛБИТЕ"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.bu213)
        Me.UltraTabPageControl2.Controls.Add(Me.bu218)
        Me.UltraTabPageControl2.Controls.Add(Me.bu217)
        Me.UltraTabPageControl2.Controls.Add(Me.bu212)
        Me.UltraTabPageControl2.Controls.Add(Me.bu216)
        Me.UltraTabPageControl2.Controls.Add(Me.bu211)
        Me.UltraTabPageControl2.Controls.Add(Me.bu215)
        Me.UltraTabPageControl2.Controls.Add(Me.bu210)
        Me.UltraTabPageControl2.Controls.Add(Me.bu214)
        Me.UltraTabPageControl2.Controls.Add(Me.bu209)
        Me.UltraTabPageControl2.Controls.Add(Me.bu208)
        Me.UltraTabPageControl2.Controls.Add(Me.bu207)
        Me.UltraTabPageControl2.Controls.Add(Me.bu206)
        Me.UltraTabPageControl2.Controls.Add(Me.bu205)
        Me.UltraTabPageControl2.Controls.Add(Me.bu204)
        Me.UltraTabPageControl2.Controls.Add(Me.bu203)
        Me.UltraTabPageControl2.Controls.Add(Me.bu202)
        Me.UltraTabPageControl2.Controls.Add(Me.bu201)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel11)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel18)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel36)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel14)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel35)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel7)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel19)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel34)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel17)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel33)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel13)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel32)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel6)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel31)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel16)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel30)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel12)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel29)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel5)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel28)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel15)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel27)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel41)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel4)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel25)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel10)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel24)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel3)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel23)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel22)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel9)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel21)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel2)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel20)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel8)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel1)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 24)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(958, 563)
        '
        'bu213
        '
        Me.bu213.Location = New System.Drawing.Point(747, 318)
        Me.bu213.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu213.Name = "bu213"
        Me.bu213.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu213.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu213.Size = New System.Drawing.Size(148, 24)
        Me.bu213.TabIndex = 43
        '
        'bu218
        '
        Me.bu218.Location = New System.Drawing.Point(747, 442)
        Me.bu218.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu218.Name = "bu218"
        Me.bu218.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu218.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu218.Size = New System.Drawing.Size(148, 24)
        Me.bu218.TabIndex = 42
        '
        'bu217
        '
        Me.bu217.Location = New System.Drawing.Point(747, 421)
        Me.bu217.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu217.Name = "bu217"
        Me.bu217.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu217.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu217.Size = New System.Drawing.Size(148, 24)
        Me.bu217.TabIndex = 42
        '
        'bu212
        '
        Me.bu212.Location = New System.Drawing.Point(747, 291)
        Me.bu212.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu212.Name = "bu212"
        Me.bu212.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu212.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu212.Size = New System.Drawing.Size(148, 24)
        Me.bu212.TabIndex = 45
        '
        'bu216
        '
        Me.bu216.Location = New System.Drawing.Point(747, 396)
        Me.bu216.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu216.Name = "bu216"
        Me.bu216.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu216.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu216.Size = New System.Drawing.Size(148, 24)
        Me.bu216.TabIndex = 44
        '
        'bu211
        '
        Me.bu211.Location = New System.Drawing.Point(747, 266)
        Me.bu211.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu211.Name = "bu211"
        Me.bu211.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu211.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu211.Size = New System.Drawing.Size(148, 24)
        Me.bu211.TabIndex = 39
        '
        'bu215
        '
        Me.bu215.Location = New System.Drawing.Point(747, 370)
        Me.bu215.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu215.Name = "bu215"
        Me.bu215.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu215.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu215.Size = New System.Drawing.Size(148, 24)
        Me.bu215.TabIndex = 38
        '
        'bu210
        '
        Me.bu210.Location = New System.Drawing.Point(747, 240)
        Me.bu210.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu210.Name = "bu210"
        Me.bu210.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu210.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu210.Size = New System.Drawing.Size(148, 24)
        Me.bu210.TabIndex = 41
        '
        'bu214
        '
        Me.bu214.Location = New System.Drawing.Point(747, 344)
        Me.bu214.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu214.Name = "bu214"
        Me.bu214.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu214.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu214.Size = New System.Drawing.Size(148, 24)
        Me.bu214.TabIndex = 40
        '
        'bu209
        '
        Me.bu209.Location = New System.Drawing.Point(747, 214)
        Me.bu209.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu209.Name = "bu209"
        Me.bu209.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu209.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu209.Size = New System.Drawing.Size(148, 24)
        Me.bu209.TabIndex = 46
        '
        'bu208
        '
        Me.bu208.Location = New System.Drawing.Point(747, 188)
        Me.bu208.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu208.Name = "bu208"
        Me.bu208.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu208.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu208.Size = New System.Drawing.Size(148, 24)
        Me.bu208.TabIndex = 53
        '
        'bu207
        '
        Me.bu207.Location = New System.Drawing.Point(747, 162)
        Me.bu207.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu207.Name = "bu207"
        Me.bu207.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu207.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu207.Size = New System.Drawing.Size(148, 24)
        Me.bu207.TabIndex = 52
        '
        'bu206
        '
        Me.bu206.Location = New System.Drawing.Point(747, 136)
        Me.bu206.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu206.Name = "bu206"
        Me.bu206.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu206.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu206.Size = New System.Drawing.Size(148, 24)
        Me.bu206.TabIndex = 55
        '
        'bu205
        '
        Me.bu205.Location = New System.Drawing.Point(747, 110)
        Me.bu205.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu205.Name = "bu205"
        Me.bu205.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu205.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu205.Size = New System.Drawing.Size(148, 24)
        Me.bu205.TabIndex = 54
        '
        'bu204
        '
        Me.bu204.Location = New System.Drawing.Point(747, 84)
        Me.bu204.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu204.Name = "bu204"
        Me.bu204.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu204.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu204.Size = New System.Drawing.Size(148, 24)
        Me.bu204.TabIndex = 51
        '
        'bu203
        '
        Me.bu203.Location = New System.Drawing.Point(747, 57)
        Me.bu203.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu203.Name = "bu203"
        Me.bu203.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu203.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu203.Size = New System.Drawing.Size(148, 24)
        Me.bu203.TabIndex = 47
        '
        'bu202
        '
        Me.bu202.Location = New System.Drawing.Point(747, 31)
        Me.bu202.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu202.Name = "bu202"
        Me.bu202.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu202.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu202.Size = New System.Drawing.Size(148, 24)
        Me.bu202.TabIndex = 50
        '
        'bu201
        '
        Me.bu201.Location = New System.Drawing.Point(747, 6)
        Me.bu201.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.bu201.Name = "bu201"
        Me.bu201.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bu201.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu201.Size = New System.Drawing.Size(148, 24)
        Me.bu201.TabIndex = 49
        '
        'UltraLabel11
        '
        Appearance133.TextHAlignAsString = "Left"
        Appearance133.TextVAlignAsString = "Middle"
        Me.UltraLabel11.Appearance = Appearance133
        Me.UltraLabel11.Location = New System.Drawing.Point(5, 446)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel11.TabIndex = 32
        Me.UltraLabel11.Text = "Членарини "
        '
        'UltraLabel18
        '
        Appearance134.TextHAlignAsString = "Left"
        Appearance134.TextVAlignAsString = "Middle"
        Me.UltraLabel18.Appearance = Appearance134
        Me.UltraLabel18.Location = New System.Drawing.Point(5, 421)
        Me.UltraLabel18.Name = "UltraLabel18"
        Me.UltraLabel18.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel18.TabIndex = 32
        Me.UltraLabel18.Text = "Негативни курсни разлики "
        '
        'UltraLabel36
        '
        Appearance135.TextHAlignAsString = "Left"
        Appearance135.TextVAlignAsString = "Middle"
        Me.UltraLabel36.Appearance = Appearance135
        Me.UltraLabel36.Location = New System.Drawing.Point(706, 344)
        Me.UltraLabel36.Name = "UltraLabel36"
        Me.UltraLabel36.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel36.TabIndex = 29
        Me.UltraLabel36.Text = "214"
        '
        'UltraLabel14
        '
        Appearance136.TextHAlignAsString = "Left"
        Appearance136.TextVAlignAsString = "Middle"
        Me.UltraLabel14.Appearance = Appearance136
        Me.UltraLabel14.Location = New System.Drawing.Point(5, 317)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel14.TabIndex = 30
        Me.UltraLabel14.Text = "Камати на кредити и заеми "
        '
        'UltraLabel35
        '
        Appearance137.TextHAlignAsString = "Left"
        Appearance137.TextVAlignAsString = "Middle"
        Me.UltraLabel35.Appearance = Appearance137
        Me.UltraLabel35.Location = New System.Drawing.Point(704, 162)
        Me.UltraLabel35.Name = "UltraLabel35"
        Me.UltraLabel35.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel35.TabIndex = 33
        Me.UltraLabel35.Text = "207"
        '
        'UltraLabel7
        '
        Appearance138.TextHAlignAsString = "Left"
        Appearance138.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance138
        Me.UltraLabel7.Location = New System.Drawing.Point(3, 162)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel7.TabIndex = 36
        Me.UltraLabel7.Text = "Амортизација "
        '
        'UltraLabel19
        '
        Appearance139.TextHAlignAsString = "Left"
        Appearance139.TextVAlignAsString = "Middle"
        Me.UltraLabel19.Appearance = Appearance139
        Me.UltraLabel19.Location = New System.Drawing.Point(706, 446)
        Me.UltraLabel19.Name = "UltraLabel19"
        Me.UltraLabel19.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel19.TabIndex = 37
        Me.UltraLabel19.Text = "218"
        '
        'UltraLabel34
        '
        Appearance140.TextHAlignAsString = "Left"
        Appearance140.TextVAlignAsString = "Middle"
        Me.UltraLabel34.Appearance = Appearance140
        Me.UltraLabel34.Location = New System.Drawing.Point(704, 421)
        Me.UltraLabel34.Name = "UltraLabel34"
        Me.UltraLabel34.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel34.TabIndex = 37
        Me.UltraLabel34.Text = "217"
        '
        'UltraLabel17
        '
        Appearance141.TextHAlignAsString = "Left"
        Appearance141.TextVAlignAsString = "Middle"
        Me.UltraLabel17.Appearance = Appearance141
        Me.UltraLabel17.Location = New System.Drawing.Point(5, 395)
        Me.UltraLabel17.Name = "UltraLabel17"
        Me.UltraLabel17.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel17.TabIndex = 34
        Me.UltraLabel17.Text = "Надоместоци на трошоците на работниците и граѓаните "
        '
        'UltraLabel33
        '
        Appearance142.TextHAlignAsString = "Left"
        Appearance142.TextVAlignAsString = "Middle"
        Me.UltraLabel33.Appearance = Appearance142
        Me.UltraLabel33.Location = New System.Drawing.Point(706, 318)
        Me.UltraLabel33.Name = "UltraLabel33"
        Me.UltraLabel33.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel33.TabIndex = 35
        Me.UltraLabel33.Text = "213"
        '
        'UltraLabel13
        '
        Appearance143.TextHAlignAsString = "Left"
        Appearance143.TextVAlignAsString = "Middle"
        Me.UltraLabel13.Appearance = Appearance143
        Me.UltraLabel13.Location = New System.Drawing.Point(5, 291)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel13.TabIndex = 31
        Me.UltraLabel13.Text = "Провизија за платниот промет "
        '
        'UltraLabel32
        '
        Appearance144.TextHAlignAsString = "Left"
        Appearance144.TextVAlignAsString = "Middle"
        Me.UltraLabel32.Appearance = Appearance144
        Me.UltraLabel32.Location = New System.Drawing.Point(704, 136)
        Me.UltraLabel32.Name = "UltraLabel32"
        Me.UltraLabel32.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel32.TabIndex = 11
        Me.UltraLabel32.Text = "206"
        '
        'UltraLabel6
        '
        Appearance145.TextHAlignAsString = "Left"
        Appearance145.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance145
        Me.UltraLabel6.Location = New System.Drawing.Point(3, 136)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel6.TabIndex = 10
        Me.UltraLabel6.Text = "Издатоци за реклама, пропаганда и репрезентација "
        '
        'UltraLabel31
        '
        Appearance146.TextHAlignAsString = "Left"
        Appearance146.TextVAlignAsString = "Middle"
        Me.UltraLabel31.Appearance = Appearance146
        Me.UltraLabel31.Location = New System.Drawing.Point(704, 395)
        Me.UltraLabel31.Name = "UltraLabel31"
        Me.UltraLabel31.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel31.TabIndex = 9
        Me.UltraLabel31.Text = "216"
        '
        'UltraLabel16
        '
        Appearance147.TextHAlignAsString = "Left"
        Appearance147.TextVAlignAsString = "Middle"
        Me.UltraLabel16.Appearance = Appearance147
        Me.UltraLabel16.Location = New System.Drawing.Point(5, 369)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel16.TabIndex = 14
        Me.UltraLabel16.Text = "Дневници за службено патуванје и патни трошоци "
        '
        'UltraLabel30
        '
        Appearance148.TextHAlignAsString = "Left"
        Appearance148.TextVAlignAsString = "Middle"
        Me.UltraLabel30.Appearance = Appearance148
        Me.UltraLabel30.Location = New System.Drawing.Point(706, 292)
        Me.UltraLabel30.Name = "UltraLabel30"
        Me.UltraLabel30.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel30.TabIndex = 13
        Me.UltraLabel30.Text = "212"
        '
        'UltraLabel12
        '
        Appearance149.TextHAlignAsString = "Left"
        Appearance149.TextVAlignAsString = "Middle"
        Me.UltraLabel12.Appearance = Appearance149
        Me.UltraLabel12.Location = New System.Drawing.Point(5, 265)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel12.TabIndex = 12
        Me.UltraLabel12.Text = "ДРУГИ РАСХОДИ ( 212 до 221)"
        '
        'UltraLabel29
        '
        Appearance150.TextHAlignAsString = "Left"
        Appearance150.TextVAlignAsString = "Middle"
        Me.UltraLabel29.Appearance = Appearance150
        Me.UltraLabel29.Location = New System.Drawing.Point(704, 110)
        Me.UltraLabel29.Name = "UltraLabel29"
        Me.UltraLabel29.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel29.TabIndex = 8
        Me.UltraLabel29.Text = "205"
        '
        'UltraLabel5
        '
        Appearance151.TextHAlignAsString = "Left"
        Appearance151.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance151
        Me.UltraLabel5.Location = New System.Drawing.Point(3, 110)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel5.TabIndex = 4
        Me.UltraLabel5.Text = "Превозни - транспортни услуги "
        '
        'UltraLabel28
        '
        Appearance152.TextHAlignAsString = "Left"
        Appearance152.TextVAlignAsString = "Middle"
        Me.UltraLabel28.Appearance = Appearance152
        Me.UltraLabel28.Location = New System.Drawing.Point(704, 370)
        Me.UltraLabel28.Name = "UltraLabel28"
        Me.UltraLabel28.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel28.TabIndex = 3
        Me.UltraLabel28.Text = "215"
        '
        'UltraLabel15
        '
        Appearance153.TextHAlignAsString = "Left"
        Appearance153.TextVAlignAsString = "Middle"
        Me.UltraLabel15.Appearance = Appearance153
        Me.UltraLabel15.Location = New System.Drawing.Point(5, 343)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel15.TabIndex = 2
        Me.UltraLabel15.Text = "Премии за осигурување"
        '
        'UltraLabel27
        '
        Appearance154.TextHAlignAsString = "Left"
        Appearance154.TextVAlignAsString = "Middle"
        Me.UltraLabel27.Appearance = Appearance154
        Me.UltraLabel27.Location = New System.Drawing.Point(706, 266)
        Me.UltraLabel27.Name = "UltraLabel27"
        Me.UltraLabel27.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel27.TabIndex = 7
        Me.UltraLabel27.Text = "211"
        '
        'UltraLabel41
        '
        Appearance155.TextHAlignAsString = "Left"
        Appearance155.TextVAlignAsString = "Middle"
        Me.UltraLabel41.Appearance = Appearance155
        Me.UltraLabel41.Location = New System.Drawing.Point(704, 83)
        Me.UltraLabel41.Name = "UltraLabel41"
        Me.UltraLabel41.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel41.TabIndex = 5
        Me.UltraLabel41.Text = "204"
        '
        'UltraLabel4
        '
        Appearance156.TextHAlignAsString = "Left"
        Appearance156.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance156
        Me.UltraLabel4.Location = New System.Drawing.Point(3, 84)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel4.TabIndex = 23
        Me.UltraLabel4.Text = "Други услуги "
        '
        'UltraLabel25
        '
        Appearance157.TextHAlignAsString = "Left"
        Appearance157.TextVAlignAsString = "Middle"
        Me.UltraLabel25.Appearance = Appearance157
        Me.UltraLabel25.Location = New System.Drawing.Point(706, 240)
        Me.UltraLabel25.Name = "UltraLabel25"
        Me.UltraLabel25.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel25.TabIndex = 22
        Me.UltraLabel25.Text = "210"
        '
        'UltraLabel10
        '
        Appearance158.TextHAlignAsString = "Left"
        Appearance158.TextVAlignAsString = "Middle"
        Me.UltraLabel10.Appearance = Appearance158
        Me.UltraLabel10.Location = New System.Drawing.Point(5, 240)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel10.TabIndex = 27
        Me.UltraLabel10.Text = "Други материјални расходи "
        '
        'UltraLabel24
        '
        Appearance159.TextHAlignAsString = "Left"
        Appearance159.TextVAlignAsString = "Middle"
        Me.UltraLabel24.Appearance = Appearance159
        Me.UltraLabel24.Location = New System.Drawing.Point(704, 58)
        Me.UltraLabel24.Name = "UltraLabel24"
        Me.UltraLabel24.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel24.TabIndex = 26
        Me.UltraLabel24.Text = "203"
        '
        'UltraLabel3
        '
        Appearance160.TextHAlignAsString = "Left"
        Appearance160.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance160
        Me.UltraLabel3.Location = New System.Drawing.Point(3, 58)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel3.TabIndex = 25
        Me.UltraLabel3.Text = "Потрошена енергија "
        '
        'UltraLabel23
        '
        Appearance161.TextHAlignAsString = "Left"
        Appearance161.TextVAlignAsString = "Middle"
        Me.UltraLabel23.Appearance = Appearance161
        Me.UltraLabel23.Location = New System.Drawing.Point(706, 214)
        Me.UltraLabel23.Name = "UltraLabel23"
        Me.UltraLabel23.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel23.TabIndex = 21
        Me.UltraLabel23.Text = "209"
        '
        'UltraLabel22
        '
        Appearance162.TextHAlignAsString = "Left"
        Appearance162.TextVAlignAsString = "Middle"
        Me.UltraLabel22.Appearance = Appearance162
        Me.UltraLabel22.Location = New System.Drawing.Point(704, 32)
        Me.UltraLabel22.Name = "UltraLabel22"
        Me.UltraLabel22.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel22.TabIndex = 17
        Me.UltraLabel22.Text = "202"
        '
        'UltraLabel9
        '
        Appearance163.TextHAlignAsString = "Left"
        Appearance163.TextVAlignAsString = "Middle"
        Me.UltraLabel9.Appearance = Appearance163
        Me.UltraLabel9.Location = New System.Drawing.Point(5, 214)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel9.TabIndex = 16
        Me.UltraLabel9.Text = "Наемнини "
        '
        'UltraLabel21
        '
        Appearance164.TextHAlignAsString = "Left"
        Appearance164.TextVAlignAsString = "Middle"
        Me.UltraLabel21.Appearance = Appearance164
        Me.UltraLabel21.Location = New System.Drawing.Point(706, 188)
        Me.UltraLabel21.Name = "UltraLabel21"
        Me.UltraLabel21.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel21.TabIndex = 15
        Me.UltraLabel21.Text = "208"
        '
        'UltraLabel2
        '
        Appearance165.TextHAlignAsString = "Left"
        Appearance165.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance165
        Me.UltraLabel2.Location = New System.Drawing.Point(3, 32)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel2.TabIndex = 20
        Me.UltraLabel2.Text = "Потрошени материјали "
        '
        'UltraLabel20
        '
        Appearance166.TextHAlignAsString = "Left"
        Appearance166.TextVAlignAsString = "Middle"
        Me.UltraLabel20.Appearance = Appearance166
        Me.UltraLabel20.Location = New System.Drawing.Point(704, 6)
        Me.UltraLabel20.Name = "UltraLabel20"
        Me.UltraLabel20.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel20.TabIndex = 19
        Me.UltraLabel20.Text = "201"
        '
        'UltraLabel8
        '
        Appearance167.TextHAlignAsString = "Left"
        Appearance167.TextVAlignAsString = "Middle"
        Me.UltraLabel8.Appearance = Appearance167
        Me.UltraLabel8.Location = New System.Drawing.Point(5, 188)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel8.TabIndex = 18
        Me.UltraLabel8.Text = "Набавна вредност на продадените материјали, стоки и услуги "
        '
        'UltraLabel1
        '
        Appearance168.TextHAlignAsString = "Left"
        Appearance168.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance168
        Me.UltraLabel1.Location = New System.Drawing.Point(3, 6)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(695, 20)
        Me.UltraLabel1.TabIndex = 28
        Me.UltraLabel1.Text = "I.    РАСХОДИ 40) МАТЕРИЈАЛНИ РАСХОДИ, УСЛУГИ И АМОРТИЗАЦИЈА (202 до 210 )"
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.bu231)
        Me.UltraTabPageControl3.Controls.Add(Me.bu235)
        Me.UltraTabPageControl3.Controls.Add(Me.bu230)
        Me.UltraTabPageControl3.Controls.Add(Me.bu234)
        Me.UltraTabPageControl3.Controls.Add(Me.bu229)
        Me.UltraTabPageControl3.Controls.Add(Me.bu233)
        Me.UltraTabPageControl3.Controls.Add(Me.bu228)
        Me.UltraTabPageControl3.Controls.Add(Me.bu232)
        Me.UltraTabPageControl3.Controls.Add(Me.bu227)
        Me.UltraTabPageControl3.Controls.Add(Me.bu226)
        Me.UltraTabPageControl3.Controls.Add(Me.bu225)
        Me.UltraTabPageControl3.Controls.Add(Me.bu224)
        Me.UltraTabPageControl3.Controls.Add(Me.bu223)
        Me.UltraTabPageControl3.Controls.Add(Me.bu222)
        Me.UltraTabPageControl3.Controls.Add(Me.bu221)
        Me.UltraTabPageControl3.Controls.Add(Me.bu220)
        Me.UltraTabPageControl3.Controls.Add(Me.bu219)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel26)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel37)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel38)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel39)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel40)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel42)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel43)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel44)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel45)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel46)
    End Sub

End Class
