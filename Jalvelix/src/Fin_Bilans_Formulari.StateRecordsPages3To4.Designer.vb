Partial Class Fin_Bilans_Formulari
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart24()
        Dim Appearance541 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance777 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance778 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance779 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance780 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance781 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance782 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance783 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance784 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance785 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance786 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance787 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance788 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance789 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance790 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance791 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance792 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance793 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance794 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance795 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance796 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance797 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance798 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance799 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance800 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance801 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance802 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance803 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance804 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance805 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pp652.TabIndex = 31
        Me.ppp651.Location = New System.Drawing.Point(623, 322)
        Me.ppp651.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp651.Name = "ppp651"
        Me.ppp651.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp651.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp651.Size = New System.Drawing.Size(152, 21)
        Me.ppp651.TabIndex = 10
        Me.pp651.Location = New System.Drawing.Point(824, 322)
        Me.pp651.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp651.Name = "pp651"
        Me.pp651.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp651.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp651.Size = New System.Drawing.Size(152, 21)
        Me.pp651.TabIndex = 30
        Me.ppp655.Location = New System.Drawing.Point(623, 426)
        Me.ppp655.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp655.Name = "ppp655"
        Me.ppp655.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp655.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp655.Size = New System.Drawing.Size(152, 21)
        Me.ppp655.TabIndex = 14
        Me.pp655.Location = New System.Drawing.Point(824, 426)
        Me.pp655.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp655.Name = "pp655"
        Me.pp655.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp655.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp655.Size = New System.Drawing.Size(152, 21)
        Me.pp655.TabIndex = 34
        Me.ppp650.Location = New System.Drawing.Point(623, 296)
        Me.ppp650.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp650.Name = "ppp650"
        Me.ppp650.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp650.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp650.Size = New System.Drawing.Size(152, 21)
        Me.ppp650.TabIndex = 9
        Me.pp650.Location = New System.Drawing.Point(824, 296)
        Me.pp650.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp650.Name = "pp650"
        Me.pp650.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp650.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp650.Size = New System.Drawing.Size(152, 21)
        Me.pp650.TabIndex = 29
        Me.ppp654.Location = New System.Drawing.Point(623, 400)
        Me.ppp654.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp654.Name = "ppp654"
        Me.ppp654.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp654.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp654.Size = New System.Drawing.Size(152, 21)
        Me.ppp654.TabIndex = 13
        Me.pp654.Location = New System.Drawing.Point(824, 400)
        Me.pp654.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp654.Name = "pp654"
        Me.pp654.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp654.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp654.Size = New System.Drawing.Size(152, 21)
        Me.pp654.TabIndex = 33
        Me.ppp649.Location = New System.Drawing.Point(623, 270)
        Me.ppp649.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp649.Name = "ppp649"
        Me.ppp649.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp649.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp649.Size = New System.Drawing.Size(152, 21)
        Me.ppp649.TabIndex = 8
        Me.pp649.Location = New System.Drawing.Point(824, 270)
        Me.pp649.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp649.Name = "pp649"
        Me.pp649.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp649.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp649.Size = New System.Drawing.Size(152, 21)
        Me.pp649.TabIndex = 28
        Me.ppp648.Location = New System.Drawing.Point(623, 244)
        Me.ppp648.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp648.Name = "ppp648"
        Me.ppp648.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp648.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp648.Size = New System.Drawing.Size(152, 21)
        Me.ppp648.TabIndex = 7
        Me.pp648.Location = New System.Drawing.Point(824, 244)
        Me.pp648.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp648.Name = "pp648"
        Me.pp648.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp648.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp648.Size = New System.Drawing.Size(152, 21)
        Me.pp648.TabIndex = 27
        Me.ppp647.Location = New System.Drawing.Point(623, 218)
        Me.ppp647.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp647.Name = "ppp647"
        Me.ppp647.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp647.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp647.Size = New System.Drawing.Size(152, 21)
        Me.ppp647.TabIndex = 6
        Me.pp647.Location = New System.Drawing.Point(824, 218)
        Me.pp647.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp647.Name = "pp647"
        Me.pp647.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp647.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp647.Size = New System.Drawing.Size(152, 21)
        Me.pp647.TabIndex = 26
        Me.ppp646.Location = New System.Drawing.Point(623, 192)
        Me.ppp646.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp646.Name = "ppp646"
        Me.ppp646.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp646.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp646.Size = New System.Drawing.Size(152, 21)
        Me.ppp646.TabIndex = 5
        Me.pp646.Location = New System.Drawing.Point(824, 192)
        Me.pp646.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp646.Name = "pp646"
        Me.pp646.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp646.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp646.Size = New System.Drawing.Size(152, 21)
        Me.pp646.TabIndex = 25
        Me.ppp645.Location = New System.Drawing.Point(623, 166)
        Me.ppp645.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp645.Name = "ppp645"
        Me.ppp645.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp645.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp645.Size = New System.Drawing.Size(152, 21)
        Me.ppp645.TabIndex = 4
        Me.pp645.Location = New System.Drawing.Point(824, 166)
        Me.pp645.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp645.Name = "pp645"
        Me.pp645.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp645.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp645.Size = New System.Drawing.Size(152, 21)
        Me.pp645.TabIndex = 24
        Me.ppp644.Location = New System.Drawing.Point(623, 140)
        Me.ppp644.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp644.Name = "ppp644"
        Me.ppp644.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp644.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp644.Size = New System.Drawing.Size(152, 21)
        Me.ppp644.TabIndex = 3
        Me.pp644.Location = New System.Drawing.Point(824, 140)
        Me.pp644.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp644.Name = "pp644"
        Me.pp644.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp644.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp644.Size = New System.Drawing.Size(152, 21)
        Me.pp644.TabIndex = 23
        Me.ppp643.Location = New System.Drawing.Point(623, 114)
        Me.ppp643.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp643.Name = "ppp643"
        Me.ppp643.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp643.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp643.Size = New System.Drawing.Size(152, 21)
        Me.ppp643.TabIndex = 2
        Me.pp643.Location = New System.Drawing.Point(824, 114)
        Me.pp643.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp643.Name = "pp643"
        Me.pp643.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp643.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp643.Size = New System.Drawing.Size(152, 21)
        Me.pp643.TabIndex = 22
        Me.ppp642.Location = New System.Drawing.Point(623, 88)
        Me.ppp642.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp642.Name = "ppp642"
        Me.ppp642.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp642.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp642.Size = New System.Drawing.Size(152, 21)
        Me.ppp642.TabIndex = 1
        Me.pp642.Location = New System.Drawing.Point(824, 88)
        Me.pp642.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp642.Name = "pp642"
        Me.pp642.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp642.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp642.Size = New System.Drawing.Size(152, 21)
        Me.pp642.TabIndex = 21
        Me.ppp641.Location = New System.Drawing.Point(623, 62)
        Me.ppp641.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp641.Name = "ppp641"
        Me.ppp641.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp641.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp641.Size = New System.Drawing.Size(152, 21)
        Me.ppp641.TabIndex = 247
        Me.pp641.Location = New System.Drawing.Point(824, 62)
        Me.pp641.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp641.Name = "pp641"
        Me.pp641.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp641.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp641.Size = New System.Drawing.Size(152, 21)
        Me.pp641.TabIndex = 20
        Me.ppp640.Location = New System.Drawing.Point(623, 37)
        Me.ppp640.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.ppp640.Name = "ppp640"
        Me.ppp640.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.ppp640.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.ppp640.Size = New System.Drawing.Size(152, 21)
        Me.ppp640.TabIndex = 0
        Me.pp640.Location = New System.Drawing.Point(824, 37)
        Me.pp640.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pp640.Name = "pp640"
        Me.pp640.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp640.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp640.Size = New System.Drawing.Size(152, 21)
        Me.pp640.TabIndex = 19
        Appearance541.TextHAlignAsString = "Left"
        Appearance541.TextVAlignAsString = "Middle"
        Me.UltraLabel484.Appearance = Appearance541
        Me.UltraLabel484.Location = New System.Drawing.Point(781, 558)
        Me.UltraLabel484.Name = "UltraLabel484"
        Me.UltraLabel484.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel484.TabIndex = 224
        Me.UltraLabel484.Text = "659"
        Appearance777.TextHAlignAsString = "Left"
        Appearance777.TextVAlignAsString = "Middle"
        Me.UltraLabel486.Appearance = Appearance777
        Me.UltraLabel486.Location = New System.Drawing.Point(781, 531)
        Me.UltraLabel486.Name = "UltraLabel486"
        Me.UltraLabel486.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel486.TabIndex = 223
        Me.UltraLabel486.Text = "658"
        Appearance778.TextHAlignAsString = "Left"
        Appearance778.TextVAlignAsString = "Middle"
        Me.UltraLabel488.Appearance = Appearance778
        Me.UltraLabel488.Location = New System.Drawing.Point(781, 505)
        Me.UltraLabel488.Name = "UltraLabel488"
        Me.UltraLabel488.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel488.TabIndex = 231
        Me.UltraLabel488.Text = "657"
        Appearance779.TextHAlignAsString = "Left"
        Appearance779.TextVAlignAsString = "Middle"
        Me.UltraLabel490.Appearance = Appearance779
        Me.UltraLabel490.Location = New System.Drawing.Point(783, 401)
        Me.UltraLabel490.Name = "UltraLabel490"
        Me.UltraLabel490.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel490.TabIndex = 230
        Me.UltraLabel490.Text = "654"
        Appearance780.TextHAlignAsString = "Left"
        Appearance780.TextVAlignAsString = "Middle"
        Me.UltraLabel492.Appearance = Appearance780
        Me.UltraLabel492.Location = New System.Drawing.Point(781, 219)
        Me.UltraLabel492.Name = "UltraLabel492"
        Me.UltraLabel492.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel492.TabIndex = 229
        Me.UltraLabel492.Text = "647"
        Appearance781.TextHAlignAsString = "Left"
        Appearance781.TextVAlignAsString = "Middle"
        Me.UltraLabel494.Appearance = Appearance781
        Me.UltraLabel494.Location = New System.Drawing.Point(781, 479)
        Me.UltraLabel494.Name = "UltraLabel494"
        Me.UltraLabel494.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel494.TabIndex = 200
        Me.UltraLabel494.Text = "656"
        Appearance782.TextHAlignAsString = "Left"
        Appearance782.TextVAlignAsString = "Middle"
        Me.UltraLabel496.Appearance = Appearance782
        Me.UltraLabel496.Location = New System.Drawing.Point(783, 375)
        Me.UltraLabel496.Name = "UltraLabel496"
        Me.UltraLabel496.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel496.TabIndex = 202
        Me.UltraLabel496.Text = "653"
        Appearance783.TextHAlignAsString = "Left"
        Appearance783.TextVAlignAsString = "Middle"
        Me.UltraLabel498.Appearance = Appearance783
        Me.UltraLabel498.Location = New System.Drawing.Point(781, 193)
        Me.UltraLabel498.Name = "UltraLabel498"
        Me.UltraLabel498.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel498.TabIndex = 204
        Me.UltraLabel498.Text = "646"
        Appearance784.TextHAlignAsString = "Left"
        Appearance784.TextVAlignAsString = "Middle"
        Me.UltraLabel502.Appearance = Appearance784
        Me.UltraLabel502.Location = New System.Drawing.Point(783, 349)
        Me.UltraLabel502.Name = "UltraLabel502"
        Me.UltraLabel502.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel502.TabIndex = 192
        Me.UltraLabel502.Text = "652"
        Appearance785.TextHAlignAsString = "Left"
        Appearance785.TextVAlignAsString = "Middle"
        Me.UltraLabel504.Appearance = Appearance785
        Me.UltraLabel504.Location = New System.Drawing.Point(781, 167)
        Me.UltraLabel504.Name = "UltraLabel504"
        Me.UltraLabel504.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel504.TabIndex = 194
        Me.UltraLabel504.Text = "645"
        Appearance786.TextHAlignAsString = "Left"
        Appearance786.TextVAlignAsString = "Middle"
        Me.UltraLabel506.Appearance = Appearance786
        Me.UltraLabel506.Location = New System.Drawing.Point(781, 427)
        Me.UltraLabel506.Name = "UltraLabel506"
        Me.UltraLabel506.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel506.TabIndex = 196
        Me.UltraLabel506.Text = "655"
        Appearance787.TextHAlignAsString = "Left"
        Appearance787.TextVAlignAsString = "Middle"
        Me.UltraLabel508.Appearance = Appearance787
        Me.UltraLabel508.Location = New System.Drawing.Point(783, 323)
        Me.UltraLabel508.Name = "UltraLabel508"
        Me.UltraLabel508.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel508.TabIndex = 206
        Me.UltraLabel508.Text = "651"
        Appearance788.TextHAlignAsString = "Left"
        Appearance788.TextVAlignAsString = "Middle"
        Me.UltraLabel510.Appearance = Appearance788
        Me.UltraLabel510.Location = New System.Drawing.Point(781, 140)
        Me.UltraLabel510.Name = "UltraLabel510"
        Me.UltraLabel510.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel510.TabIndex = 216
        Me.UltraLabel510.Text = "644"
        Appearance789.TextHAlignAsString = "Left"
        Appearance789.TextVAlignAsString = "Middle"
        Me.UltraLabel511.Appearance = Appearance789
        Me.UltraLabel511.Location = New System.Drawing.Point(781, 115)
        Me.UltraLabel511.Name = "UltraLabel511"
        Me.UltraLabel511.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel511.TabIndex = 215
        Me.UltraLabel511.Text = "643"
        Appearance790.TextHAlignAsString = "Left"
        Appearance790.TextVAlignAsString = "Middle"
        Me.UltraLabel513.Appearance = Appearance790
        Me.UltraLabel513.Location = New System.Drawing.Point(783, 297)
        Me.UltraLabel513.Name = "UltraLabel513"
        Me.UltraLabel513.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel513.TabIndex = 221
        Me.UltraLabel513.Text = "650"
        Appearance791.TextHAlignAsString = "Left"
        Appearance791.TextVAlignAsString = "Middle"
        Me.UltraLabel515.Appearance = Appearance791
        Me.UltraLabel515.Location = New System.Drawing.Point(781, 89)
        Me.UltraLabel515.Name = "UltraLabel515"
        Me.UltraLabel515.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel515.TabIndex = 219
        Me.UltraLabel515.Text = "642"
        Appearance792.TextHAlignAsString = "Left"
        Appearance792.TextVAlignAsString = "Middle"
        Me.UltraLabel517.Appearance = Appearance792
        Me.UltraLabel517.Location = New System.Drawing.Point(783, 271)
        Me.UltraLabel517.Name = "UltraLabel517"
        Me.UltraLabel517.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel517.TabIndex = 209
        Me.UltraLabel517.Text = "649"
        Appearance793.TextHAlignAsString = "Left"
        Appearance793.TextVAlignAsString = "Middle"
        Me.UltraLabel518.Appearance = Appearance793
        Me.UltraLabel518.Location = New System.Drawing.Point(781, 63)
        Me.UltraLabel518.Name = "UltraLabel518"
        Me.UltraLabel518.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel518.TabIndex = 208
        Me.UltraLabel518.Text = "641"
        Appearance794.TextHAlignAsString = "Left"
        Appearance794.TextVAlignAsString = "Middle"
        Me.UltraLabel520.Appearance = Appearance794
        Me.UltraLabel520.Location = New System.Drawing.Point(783, 245)
        Me.UltraLabel520.Name = "UltraLabel520"
        Me.UltraLabel520.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel520.TabIndex = 210
        Me.UltraLabel520.Text = "648"
        Appearance795.TextHAlignAsString = "Left"
        Appearance795.TextVAlignAsString = "Middle"
        Me.UltraLabel522.Appearance = Appearance795
        Me.UltraLabel522.Location = New System.Drawing.Point(781, 37)
        Me.UltraLabel522.Name = "UltraLabel522"
        Me.UltraLabel522.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel522.TabIndex = 212
        Me.UltraLabel522.Text = "640"
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel946)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel947)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel854)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel855)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel856)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel857)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel858)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel860)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel861)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel863)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel864)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel866)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel867)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel870)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel872)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel874)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel875)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel876)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel877)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel878)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel879)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel563)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel566)
        Me.UltraTabPageControl18.Controls.Add(Me.ppp680)
        Me.UltraTabPageControl18.Controls.Add(Me.pp680)
        Me.UltraTabPageControl18.Controls.Add(Me.ppp679)
        Me.UltraTabPageControl18.Controls.Add(Me.pp679)
        Me.UltraTabPageControl18.Controls.Add(Me.ppp678)
        Me.UltraTabPageControl18.Controls.Add(Me.pp678)
        Me.UltraTabPageControl18.Controls.Add(Me.ppp673)
        Me.UltraTabPageControl18.Controls.Add(Me.pp673)
        Me.UltraTabPageControl18.Controls.Add(Me.ppp677)
        Me.UltraTabPageControl18.Controls.Add(Me.pp677)
        Me.UltraTabPageControl18.Controls.Add(Me.ppp672)
        Me.UltraTabPageControl18.Controls.Add(Me.pp672)
        Me.UltraTabPageControl18.Controls.Add(Me.ppp676)
        Me.UltraTabPageControl18.Controls.Add(Me.pp676)
        Me.UltraTabPageControl18.Controls.Add(Me.ppp671)
        Me.UltraTabPageControl18.Controls.Add(Me.pp671)
        Me.UltraTabPageControl18.Controls.Add(Me.ppp675)
        Me.UltraTabPageControl18.Controls.Add(Me.pp675)
        Me.UltraTabPageControl18.Controls.Add(Me.ppp670)
        Me.UltraTabPageControl18.Controls.Add(Me.pp670)
        Me.UltraTabPageControl18.Controls.Add(Me.ppp674)
        Me.UltraTabPageControl18.Controls.Add(Me.pp674)
        Me.UltraTabPageControl18.Controls.Add(Me.ppp669)
        Me.UltraTabPageControl18.Controls.Add(Me.pp669)
        Me.UltraTabPageControl18.Controls.Add(Me.ppp668)
        Me.UltraTabPageControl18.Controls.Add(Me.pp668)
        Me.UltraTabPageControl18.Controls.Add(Me.ppp667)
        Me.UltraTabPageControl18.Controls.Add(Me.ppp666)
        Me.UltraTabPageControl18.Controls.Add(Me.pp667)
        Me.UltraTabPageControl18.Controls.Add(Me.ppp665)
        Me.UltraTabPageControl18.Controls.Add(Me.pp666)
        Me.UltraTabPageControl18.Controls.Add(Me.ppp664)
        Me.UltraTabPageControl18.Controls.Add(Me.pp665)
        Me.UltraTabPageControl18.Controls.Add(Me.ppp663)
        Me.UltraTabPageControl18.Controls.Add(Me.pp664)
        Me.UltraTabPageControl18.Controls.Add(Me.ppp662)
        Me.UltraTabPageControl18.Controls.Add(Me.pp663)
        Me.UltraTabPageControl18.Controls.Add(Me.ppp661)
        Me.UltraTabPageControl18.Controls.Add(Me.pp662)
        Me.UltraTabPageControl18.Controls.Add(Me.pp661)
        Me.UltraTabPageControl18.Controls.Add(Me.ppp660)
        Me.UltraTabPageControl18.Controls.Add(Me.pp660)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel526)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel528)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel530)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel532)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel534)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel536)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel538)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel540)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel542)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel544)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel546)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel548)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel550)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel552)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel553)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel555)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel557)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel559)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel560)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel562)
        Me.UltraTabPageControl18.Controls.Add(Me.UltraLabel564)
        Me.UltraTabPageControl18.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl18.Name = "UltraTabPageControl18"
        Me.UltraTabPageControl18.Size = New System.Drawing.Size(998, 585)
        Appearance796.TextHAlignAsString = "Center"
        Appearance796.TextVAlignAsString = "Middle"
        Me.UltraLabel946.Appearance = Appearance796
        Me.UltraLabel946.Location = New System.Drawing.Point(820, 7)
        Me.UltraLabel946.Name = "UltraLabel946"
        Me.UltraLabel946.Size = New System.Drawing.Size(152, 20)
        Me.UltraLabel946.TabIndex = 387
        Me.UltraLabel946.Text = "ТЕКОВНА"
        Appearance797.TextHAlignAsString = "Center"
        Appearance797.TextVAlignAsString = "Middle"
        Me.UltraLabel947.Appearance = Appearance797
        Me.UltraLabel947.Location = New System.Drawing.Point(619, 7)
        Me.UltraLabel947.Name = "UltraLabel947"
        Me.UltraLabel947.Size = New System.Drawing.Size(152, 20)
        Me.UltraLabel947.TabIndex = 386
        Me.UltraLabel947.Text = "ПРЕТХОДНА"
        Appearance798.TextHAlignAsString = "Left"
        Appearance798.TextVAlignAsString = "Middle"
        Me.UltraLabel854.Appearance = Appearance798
        Me.UltraLabel854.Location = New System.Drawing.Point(38, 187)
        Me.UltraLabel854.Name = "UltraLabel854"
        Me.UltraLabel854.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel854.TabIndex = 383
        Me.UltraLabel854.Text = "Приходи од дивиденди"
        Appearance799.TextHAlignAsString = "Left"
        Appearance799.TextVAlignAsString = "Middle"
        Me.UltraLabel855.Appearance = Appearance799
        Me.UltraLabel855.Location = New System.Drawing.Point(38, 164)
        Me.UltraLabel855.Name = "UltraLabel855"
        Me.UltraLabel855.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel855.TabIndex = 382
        Me.UltraLabel855.Text = "Приходи од оперативен наем-лизинг (< или = АОП 203 од БУ)"
        Appearance800.TextHAlignAsString = "Left"
        Appearance800.TextVAlignAsString = "Middle"
        Me.UltraLabel856.Appearance = Appearance800
        Me.UltraLabel856.Location = New System.Drawing.Point(38, 137)
        Me.UltraLabel856.Name = "UltraLabel856"
        Me.UltraLabel856.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel856.TabIndex = 384
        Me.UltraLabel856.Text = "Приходи од даноци и  придонеси (< или = АОП 203 од БУ)"
        Appearance801.TextHAlignAsString = "Left"
        Appearance801.TextVAlignAsString = "Middle"
        Me.UltraLabel857.Appearance = Appearance801
        Me.UltraLabel857.Location = New System.Drawing.Point(38, 111)
        Me.UltraLabel857.Name = "UltraLabel857"
        Me.UltraLabel857.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel857.TabIndex = 385
        Me.UltraLabel857.Text = "Приходи од поранешни години (< или = АОП 203 од БУ)"
        Appearance802.TextHAlignAsString = "Left"
        Appearance802.TextVAlignAsString = "Middle"
        Me.UltraLabel858.Appearance = Appearance802
        Me.UltraLabel858.Location = New System.Drawing.Point(38, 85)
        Me.UltraLabel858.Name = "UltraLabel858"
        Me.UltraLabel858.Size = New System.Drawing.Size(577, 20)
        Me.UltraLabel858.TabIndex = 381
        Me.UltraLabel858.Text = "Приходи од наплатени пенали, неподигнати капари, отстапнини, награди и слично (< " & _
    "или = АОП 203 од БУ)"
        Appearance803.TextHAlignAsString = "Left"
        Appearance803.TextVAlignAsString = "Middle"
        Me.UltraLabel860.Appearance = Appearance803
        Me.UltraLabel860.Location = New System.Drawing.Point(44, 551)
        Me.UltraLabel860.Name = "UltraLabel860"
        Me.UltraLabel860.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel860.TabIndex = 380
        Me.UltraLabel860.Text = "Транспортни услуги во земјата(< или = АОП 211 од БУ)"
        Appearance804.TextHAlignAsString = "Left"
        Appearance804.TextVAlignAsString = "Middle"
        Me.UltraLabel861.Appearance = Appearance804
        Me.UltraLabel861.Location = New System.Drawing.Point(42, 369)
        Me.UltraLabel861.Name = "UltraLabel861"
        Me.UltraLabel861.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel861.TabIndex = 379
        Me.UltraLabel861.Text = "Униформи-заштитна облека и обувки(< или = АОП 208 од БУ)"
        Appearance805.TextHAlignAsString = "Left"
        Appearance805.TextVAlignAsString = "Middle"
        Me.UltraLabel863.Appearance = Appearance805
        Me.UltraLabel863.Location = New System.Drawing.Point(44, 525)
        Me.UltraLabel863.Name = "UltraLabel863"
        Me.UltraLabel863.Size = New System.Drawing.Size(573, 20)
        Me.UltraLabel863.TabIndex = 371
        Me.UltraLabel863.Text = "Отпис на ситен инвентар, амбалажа и автогуми (во производство)(< или = АОП 208 од" & _
    " БУ)"
    End Sub

End Class
