Partial Class Fin_Bilans_PosebniPod
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance814 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance746 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance747 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance748 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance749 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance750 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance751 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance752 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance753 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance754 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance755 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance756 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance757 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance758 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance759 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance760 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance761 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance762 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance763 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance764 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance765 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance766 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance767 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance768 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance769 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance770 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance771 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance772 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance773 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance774 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance775 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance776 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance777 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance778 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance779 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance780 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance781 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance782 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance783 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance784 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance785 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance786 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance787 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance788 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance789 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance790 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'UltraLabel55
        '
        Appearance814.TextHAlignAsString = "Left"
        Appearance814.TextVAlignAsString = "Middle"
        Me.UltraLabel55.Appearance = Appearance814
        Me.UltraLabel55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel55.Location = New System.Drawing.Point(622, 307)
        Me.UltraLabel55.Name = "UltraLabel55"
        Me.UltraLabel55.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel55.TabIndex = 254
        Me.UltraLabel55.Text = "0147xx"
        '
        'UltraLabel56
        '
        Appearance746.TextHAlignAsString = "Left"
        Appearance746.TextVAlignAsString = "Middle"
        Me.UltraLabel56.Appearance = Appearance746
        Me.UltraLabel56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel56.Location = New System.Drawing.Point(620, 125)
        Me.UltraLabel56.Name = "UltraLabel56"
        Me.UltraLabel56.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel56.TabIndex = 257
        Me.UltraLabel56.Text = "0185xx"
        '
        'UltraLabel59
        '
        Appearance747.TextHAlignAsString = "Left"
        Appearance747.TextVAlignAsString = "Middle"
        Me.UltraLabel59.Appearance = Appearance747
        Me.UltraLabel59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel59.Location = New System.Drawing.Point(620, 99)
        Me.UltraLabel59.Name = "UltraLabel59"
        Me.UltraLabel59.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel59.TabIndex = 267
        Me.UltraLabel59.Text = "0125xx"
        '
        'UltraLabel60
        '
        Appearance748.TextHAlignAsString = "Left"
        Appearance748.TextVAlignAsString = "Middle"
        Me.UltraLabel60.Appearance = Appearance748
        Me.UltraLabel60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel60.Location = New System.Drawing.Point(622, 255)
        Me.UltraLabel60.Name = "UltraLabel60"
        Me.UltraLabel60.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel60.TabIndex = 268
        Me.UltraLabel60.Text = "0196xx"
        '
        'UltraLabel62
        '
        Appearance749.TextHAlignAsString = "Left"
        Appearance749.TextVAlignAsString = "Middle"
        Me.UltraLabel62.Appearance = Appearance749
        Me.UltraLabel62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel62.Location = New System.Drawing.Point(622, 229)
        Me.UltraLabel62.Name = "UltraLabel62"
        Me.UltraLabel62.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel62.TabIndex = 262
        Me.UltraLabel62.Text = "0186xx"
        '
        'UltraLabel63
        '
        Appearance750.TextHAlignAsString = "Left"
        Appearance750.TextVAlignAsString = "Middle"
        Me.UltraLabel63.Appearance = Appearance750
        Me.UltraLabel63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel63.Location = New System.Drawing.Point(620, 47)
        Me.UltraLabel63.Name = "UltraLabel63"
        Me.UltraLabel63.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel63.TabIndex = 264
        Me.UltraLabel63.Text = "0194xx"
        '
        'UltraLabel64
        '
        Appearance751.TextHAlignAsString = "Left"
        Appearance751.TextVAlignAsString = "Middle"
        Me.UltraLabel64.Appearance = Appearance751
        Me.UltraLabel64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel64.Location = New System.Drawing.Point(622, 203)
        Me.UltraLabel64.Name = "UltraLabel64"
        Me.UltraLabel64.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel64.TabIndex = 263
        Me.UltraLabel64.Text = "0146xx"
        '
        'UltraLabel65
        '
        Appearance752.TextHAlignAsString = "Left"
        Appearance752.TextVAlignAsString = "Middle"
        Me.UltraLabel65.Appearance = Appearance752
        Me.UltraLabel65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel65.Location = New System.Drawing.Point(620, 21)
        Me.UltraLabel65.Name = "UltraLabel65"
        Me.UltraLabel65.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel65.TabIndex = 259
        Me.UltraLabel65.Text = "0184xx"
        '
        'pp659
        '
        Me.pp659.Location = New System.Drawing.Point(821, 541)
        Me.pp659.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp659.Name = "pp659"
        Me.pp659.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp659.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp659.Size = New System.Drawing.Size(152, 21)
        Me.pp659.TabIndex = 239
        '
        'pp658
        '
        Me.pp658.Location = New System.Drawing.Point(821, 514)
        Me.pp658.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp658.Name = "pp658"
        Me.pp658.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp658.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp658.Size = New System.Drawing.Size(152, 21)
        Me.pp658.TabIndex = 238
        '
        'pp657
        '
        Me.pp657.Location = New System.Drawing.Point(821, 487)
        Me.pp657.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp657.Name = "pp657"
        Me.pp657.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp657.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp657.Size = New System.Drawing.Size(152, 21)
        Me.pp657.TabIndex = 240
        '
        'pp653
        '
        Me.pp653.Location = New System.Drawing.Point(821, 357)
        Me.pp653.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp653.Name = "pp653"
        Me.pp653.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp653.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp653.Size = New System.Drawing.Size(152, 21)
        Me.pp653.TabIndex = 242
        '
        'pp656
        '
        Me.pp656.Location = New System.Drawing.Point(821, 460)
        Me.pp656.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp656.Name = "pp656"
        Me.pp656.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp656.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp656.Size = New System.Drawing.Size(152, 21)
        Me.pp656.TabIndex = 241
        '
        'pp652
        '
        Me.pp652.Location = New System.Drawing.Point(821, 330)
        Me.pp652.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp652.Name = "pp652"
        Me.pp652.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp652.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp652.Size = New System.Drawing.Size(152, 21)
        Me.pp652.TabIndex = 234
        '
        'pp651
        '
        Me.pp651.Location = New System.Drawing.Point(821, 305)
        Me.pp651.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp651.Name = "pp651"
        Me.pp651.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp651.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp651.Size = New System.Drawing.Size(152, 21)
        Me.pp651.TabIndex = 235
        '
        'pp655
        '
        Me.pp655.Location = New System.Drawing.Point(821, 409)
        Me.pp655.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp655.Name = "pp655"
        Me.pp655.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp655.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp655.Size = New System.Drawing.Size(152, 21)
        Me.pp655.TabIndex = 237
        '
        'pp650
        '
        Me.pp650.Location = New System.Drawing.Point(821, 279)
        Me.pp650.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp650.Name = "pp650"
        Me.pp650.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp650.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp650.Size = New System.Drawing.Size(152, 21)
        Me.pp650.TabIndex = 236
        '
        'pp654
        '
        Me.pp654.Location = New System.Drawing.Point(821, 383)
        Me.pp654.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp654.Name = "pp654"
        Me.pp654.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp654.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp654.Size = New System.Drawing.Size(152, 21)
        Me.pp654.TabIndex = 250
        '
        'pp649
        '
        Me.pp649.Location = New System.Drawing.Point(821, 253)
        Me.pp649.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp649.Name = "pp649"
        Me.pp649.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp649.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp649.Size = New System.Drawing.Size(152, 21)
        Me.pp649.TabIndex = 249
        '
        'pp648
        '
        Me.pp648.Location = New System.Drawing.Point(821, 227)
        Me.pp648.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp648.Name = "pp648"
        Me.pp648.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp648.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp648.Size = New System.Drawing.Size(152, 21)
        Me.pp648.TabIndex = 251
        '
        'pp647
        '
        Me.pp647.Location = New System.Drawing.Point(821, 201)
        Me.pp647.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp647.Name = "pp647"
        Me.pp647.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp647.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp647.Size = New System.Drawing.Size(152, 21)
        Me.pp647.TabIndex = 253
        '
        'pp646
        '
        Me.pp646.Location = New System.Drawing.Point(821, 175)
        Me.pp646.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp646.Name = "pp646"
        Me.pp646.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp646.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp646.Size = New System.Drawing.Size(152, 21)
        Me.pp646.TabIndex = 252
        '
        'pp645
        '
        Me.pp645.Location = New System.Drawing.Point(821, 149)
        Me.pp645.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp645.Name = "pp645"
        Me.pp645.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp645.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp645.Size = New System.Drawing.Size(152, 21)
        Me.pp645.TabIndex = 248
        '
        'pp644
        '
        Me.pp644.Location = New System.Drawing.Point(821, 123)
        Me.pp644.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp644.Name = "pp644"
        Me.pp644.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp644.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp644.Size = New System.Drawing.Size(152, 21)
        Me.pp644.TabIndex = 244
        '
        'pp643
        '
        Me.pp643.Location = New System.Drawing.Point(821, 97)
        Me.pp643.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp643.Name = "pp643"
        Me.pp643.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp643.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp643.Size = New System.Drawing.Size(152, 21)
        Me.pp643.TabIndex = 243
        '
        'pp642
        '
        Me.pp642.Location = New System.Drawing.Point(821, 71)
        Me.pp642.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp642.Name = "pp642"
        Me.pp642.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp642.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp642.Size = New System.Drawing.Size(152, 21)
        Me.pp642.TabIndex = 245
        '
        'pp641
        '
        Me.pp641.Location = New System.Drawing.Point(821, 45)
        Me.pp641.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp641.Name = "pp641"
        Me.pp641.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp641.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp641.Size = New System.Drawing.Size(152, 21)
        Me.pp641.TabIndex = 247
        '
        'UltraLabel483
        '
        Appearance753.TextHAlignAsString = "Left"
        Appearance753.TextVAlignAsString = "Middle"
        Me.UltraLabel483.Appearance = Appearance753
        Me.UltraLabel483.Location = New System.Drawing.Point(4, 542)
        Me.UltraLabel483.Name = "UltraLabel483"
        Me.UltraLabel483.Size = New System.Drawing.Size(610, 20)
        Me.UltraLabel483.TabIndex = 226
        Me.UltraLabel483.Text = " Други скапоцености"
        '
        'pp640
        '
        Me.pp640.Location = New System.Drawing.Point(821, 20)
        Me.pp640.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp640.Name = "pp640"
        Me.pp640.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp640.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp640.Size = New System.Drawing.Size(152, 21)
        Me.pp640.TabIndex = 246
        '
        'UltraLabel484
        '
        Appearance754.TextHAlignAsString = "Left"
        Appearance754.TextVAlignAsString = "Middle"
        Me.UltraLabel484.Appearance = Appearance754
        Me.UltraLabel484.Location = New System.Drawing.Point(778, 541)
        Me.UltraLabel484.Name = "UltraLabel484"
        Me.UltraLabel484.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel484.TabIndex = 224
        Me.UltraLabel484.Text = "659"
        '
        'UltraLabel485
        '
        Appearance755.TextHAlignAsString = "Left"
        Appearance755.TextVAlignAsString = "Middle"
        Me.UltraLabel485.Appearance = Appearance755
        Me.UltraLabel485.Location = New System.Drawing.Point(4, 515)
        Me.UltraLabel485.Name = "UltraLabel485"
        Me.UltraLabel485.Size = New System.Drawing.Size(610, 20)
        Me.UltraLabel485.TabIndex = 222
        Me.UltraLabel485.Text = " Антиквитети и други уметнички дела"
        '
        'UltraLabel486
        '
        Appearance756.TextHAlignAsString = "Left"
        Appearance756.TextVAlignAsString = "Middle"
        Me.UltraLabel486.Appearance = Appearance756
        Me.UltraLabel486.Location = New System.Drawing.Point(778, 514)
        Me.UltraLabel486.Name = "UltraLabel486"
        Me.UltraLabel486.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel486.TabIndex = 223
        Me.UltraLabel486.Text = "658"
        '
        'UltraLabel487
        '
        Appearance757.TextHAlignAsString = "Left"
        Appearance757.TextVAlignAsString = "Middle"
        Me.UltraLabel487.Appearance = Appearance757
        Me.UltraLabel487.Location = New System.Drawing.Point(4, 488)
        Me.UltraLabel487.Name = "UltraLabel487"
        Me.UltraLabel487.Size = New System.Drawing.Size(610, 20)
        Me.UltraLabel487.TabIndex = 227
        Me.UltraLabel487.Text = " Драгоцени метали и камења"
        '
        'UltraLabel488
        '
        Appearance758.TextHAlignAsString = "Left"
        Appearance758.TextVAlignAsString = "Middle"
        Me.UltraLabel488.Appearance = Appearance758
        Me.UltraLabel488.Location = New System.Drawing.Point(778, 488)
        Me.UltraLabel488.Name = "UltraLabel488"
        Me.UltraLabel488.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel488.TabIndex = 231
        Me.UltraLabel488.Text = "657"
        '
        'UltraLabel489
        '
        Appearance759.TextHAlignAsString = "Left"
        Appearance759.TextVAlignAsString = "Middle"
        Me.UltraLabel489.Appearance = Appearance759
        Me.UltraLabel489.Location = New System.Drawing.Point(4, 462)
        Me.UltraLabel489.Name = "UltraLabel489"
        Me.UltraLabel489.Size = New System.Drawing.Size(610, 20)
        Me.UltraLabel489.TabIndex = 232
        Me.UltraLabel489.Text = " Книги, слики, вајарски дела, музејски експонати,предмети од архивска граѓа и сли" & _
            "чно"
        '
        'UltraLabel490
        '
        Appearance760.TextHAlignAsString = "Left"
        Appearance760.TextVAlignAsString = "Middle"
        Me.UltraLabel490.Appearance = Appearance760
        Me.UltraLabel490.Location = New System.Drawing.Point(780, 384)
        Me.UltraLabel490.Name = "UltraLabel490"
        Me.UltraLabel490.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel490.TabIndex = 230
        Me.UltraLabel490.Text = "654"
        '
        'UltraLabel491
        '
        Appearance761.TextHAlignAsString = "Left"
        Appearance761.TextVAlignAsString = "Middle"
        Me.UltraLabel491.Appearance = Appearance761
        Me.UltraLabel491.Location = New System.Drawing.Point(6, 358)
        Me.UltraLabel491.Name = "UltraLabel491"
        Me.UltraLabel491.Size = New System.Drawing.Size(610, 20)
        Me.UltraLabel491.TabIndex = 228
        Me.UltraLabel491.Text = " Акумулирана амортизација на основното стадо"
        '
        'UltraLabel492
        '
        Appearance762.TextHAlignAsString = "Left"
        Appearance762.TextVAlignAsString = "Middle"
        Me.UltraLabel492.Appearance = Appearance762
        Me.UltraLabel492.Location = New System.Drawing.Point(778, 202)
        Me.UltraLabel492.Name = "UltraLabel492"
        Me.UltraLabel492.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel492.TabIndex = 229
        Me.UltraLabel492.Text = "647"
        '
        'UltraLabel493
        '
        Appearance763.TextHAlignAsString = "Left"
        Appearance763.TextVAlignAsString = "Middle"
        Me.UltraLabel493.Appearance = Appearance763
        Me.UltraLabel493.Location = New System.Drawing.Point(4, 176)
        Me.UltraLabel493.Name = "UltraLabel493"
        Me.UltraLabel493.Size = New System.Drawing.Size(610, 20)
        Me.UltraLabel493.TabIndex = 225
        Me.UltraLabel493.Text = " Сегашна вредност на компјутерска опрема  (< или = АОП 012 од БС)"
        '
        'UltraLabel494
        '
        Appearance764.TextHAlignAsString = "Left"
        Appearance764.TextVAlignAsString = "Middle"
        Me.UltraLabel494.Appearance = Appearance764
        Me.UltraLabel494.Location = New System.Drawing.Point(778, 462)
        Me.UltraLabel494.Name = "UltraLabel494"
        Me.UltraLabel494.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel494.TabIndex = 200
        Me.UltraLabel494.Text = "656"
        '
        'UltraLabel496
        '
        Appearance765.TextHAlignAsString = "Left"
        Appearance765.TextVAlignAsString = "Middle"
        Me.UltraLabel496.Appearance = Appearance765
        Me.UltraLabel496.Location = New System.Drawing.Point(780, 358)
        Me.UltraLabel496.Name = "UltraLabel496"
        Me.UltraLabel496.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel496.TabIndex = 202
        Me.UltraLabel496.Text = "653"
        '
        'UltraLabel497
        '
        Appearance766.TextHAlignAsString = "Left"
        Appearance766.TextVAlignAsString = "Middle"
        Me.UltraLabel497.Appearance = Appearance766
        Me.UltraLabel497.Location = New System.Drawing.Point(6, 332)
        Me.UltraLabel497.Name = "UltraLabel497"
        Me.UltraLabel497.Size = New System.Drawing.Size(610, 20)
        Me.UltraLabel497.TabIndex = 205
        Me.UltraLabel497.Text = " Вредносно усогласување на основното стадо"
        '
        'UltraLabel498
        '
        Appearance767.TextHAlignAsString = "Left"
        Appearance767.TextVAlignAsString = "Middle"
        Me.UltraLabel498.Appearance = Appearance767
        Me.UltraLabel498.Location = New System.Drawing.Point(778, 176)
        Me.UltraLabel498.Name = "UltraLabel498"
        Me.UltraLabel498.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel498.TabIndex = 204
        Me.UltraLabel498.Text = "646"
        '
        'UltraLabel499
        '
        Appearance768.TextHAlignAsString = "Left"
        Appearance768.TextVAlignAsString = "Middle"
        Me.UltraLabel499.Appearance = Appearance768
        Me.UltraLabel499.Location = New System.Drawing.Point(4, 150)
        Me.UltraLabel499.Name = "UltraLabel499"
        Me.UltraLabel499.Size = New System.Drawing.Size(610, 20)
        Me.UltraLabel499.TabIndex = 203
        Me.UltraLabel499.Text = " Акумулирана амортизација на компјутерска опрема"
        '
        'UltraLabel501
        '
        Appearance769.TextHAlignAsString = "Left"
        Appearance769.TextVAlignAsString = "Middle"
        Me.UltraLabel501.Appearance = Appearance769
        Me.UltraLabel501.Location = New System.Drawing.Point(4, 410)
        Me.UltraLabel501.Name = "UltraLabel501"
        Me.UltraLabel501.Size = New System.Drawing.Size(610, 20)
        Me.UltraLabel501.TabIndex = 193
        Me.UltraLabel501.Text = " Оригинални уметнички и литературни дела за вршење на дејности од културата и ум" & _
            "етноста"
        '
        'UltraLabel502
        '
        Appearance770.TextHAlignAsString = "Left"
        Appearance770.TextVAlignAsString = "Middle"
        Me.UltraLabel502.Appearance = Appearance770
        Me.UltraLabel502.Location = New System.Drawing.Point(780, 332)
        Me.UltraLabel502.Name = "UltraLabel502"
        Me.UltraLabel502.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel502.TabIndex = 192
        Me.UltraLabel502.Text = "652"
        '
        'UltraLabel503
        '
        Appearance771.TextHAlignAsString = "Left"
        Appearance771.TextVAlignAsString = "Middle"
        Me.UltraLabel503.Appearance = Appearance771
        Me.UltraLabel503.Location = New System.Drawing.Point(6, 306)
        Me.UltraLabel503.Name = "UltraLabel503"
        Me.UltraLabel503.Size = New System.Drawing.Size(610, 20)
        Me.UltraLabel503.TabIndex = 191
        Me.UltraLabel503.Text = " Набавна вредност на основното стадо "
        '
        'UltraLabel504
        '
        Appearance772.TextHAlignAsString = "Left"
        Appearance772.TextVAlignAsString = "Middle"
        Me.UltraLabel504.Appearance = Appearance772
        Me.UltraLabel504.Location = New System.Drawing.Point(778, 150)
        Me.UltraLabel504.Name = "UltraLabel504"
        Me.UltraLabel504.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel504.TabIndex = 194
        Me.UltraLabel504.Text = "645"
        '
        'UltraLabel505
        '
        Appearance773.TextHAlignAsString = "Left"
        Appearance773.TextVAlignAsString = "Middle"
        Me.UltraLabel505.Appearance = Appearance773
        Me.UltraLabel505.Location = New System.Drawing.Point(4, 124)
        Me.UltraLabel505.Name = "UltraLabel505"
        Me.UltraLabel505.Size = New System.Drawing.Size(610, 20)
        Me.UltraLabel505.TabIndex = 197
        Me.UltraLabel505.Text = " Вредносно усогласување на компјутерска опрема"
        '
        'UltraLabel506
        '
        Appearance774.TextHAlignAsString = "Left"
        Appearance774.TextVAlignAsString = "Middle"
        Me.UltraLabel506.Appearance = Appearance774
        Me.UltraLabel506.Location = New System.Drawing.Point(778, 410)
        Me.UltraLabel506.Name = "UltraLabel506"
        Me.UltraLabel506.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel506.TabIndex = 196
        Me.UltraLabel506.Text = "655"
        '
        'UltraLabel507
        '
        Appearance775.TextHAlignAsString = "Left"
        Appearance775.TextVAlignAsString = "Middle"
        Me.UltraLabel507.Appearance = Appearance775
        Me.UltraLabel507.Location = New System.Drawing.Point(4, 384)
        Me.UltraLabel507.Name = "UltraLabel507"
        Me.UltraLabel507.Size = New System.Drawing.Size(610, 20)
        Me.UltraLabel507.TabIndex = 195
        Me.UltraLabel507.Text = " Сегашна вредност на основното стадо"
        '
        'UltraLabel508
        '
        Appearance776.TextHAlignAsString = "Left"
        Appearance776.TextVAlignAsString = "Middle"
        Me.UltraLabel508.Appearance = Appearance776
        Me.UltraLabel508.Location = New System.Drawing.Point(780, 306)
        Me.UltraLabel508.Name = "UltraLabel508"
        Me.UltraLabel508.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel508.TabIndex = 206
        Me.UltraLabel508.Text = "651"
        '
        'UltraLabel509
        '
        Appearance777.TextHAlignAsString = "Left"
        Appearance777.TextVAlignAsString = "Middle"
        Me.UltraLabel509.Appearance = Appearance777
        Me.UltraLabel509.Location = New System.Drawing.Point(6, 280)
        Me.UltraLabel509.Name = "UltraLabel509"
        Me.UltraLabel509.Size = New System.Drawing.Size(610, 20)
        Me.UltraLabel509.TabIndex = 217
        Me.UltraLabel509.Text = " Сегашна вредност на повеќегодишните насади  (< или = АОП 016 од БС)"
        '
        'UltraLabel510
        '
        Appearance778.TextHAlignAsString = "Left"
        Appearance778.TextVAlignAsString = "Middle"
        Me.UltraLabel510.Appearance = Appearance778
        Me.UltraLabel510.Location = New System.Drawing.Point(778, 123)
        Me.UltraLabel510.Name = "UltraLabel510"
        Me.UltraLabel510.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel510.TabIndex = 216
        Me.UltraLabel510.Text = "644"
        '
        'UltraLabel511
        '
        Appearance779.TextHAlignAsString = "Left"
        Appearance779.TextVAlignAsString = "Middle"
        Me.UltraLabel511.Appearance = Appearance779
        Me.UltraLabel511.Location = New System.Drawing.Point(778, 98)
        Me.UltraLabel511.Name = "UltraLabel511"
        Me.UltraLabel511.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel511.TabIndex = 215
        Me.UltraLabel511.Text = "643"
        '
        'UltraLabel512
        '
        Appearance780.TextHAlignAsString = "Left"
        Appearance780.TextVAlignAsString = "Middle"
        Me.UltraLabel512.Appearance = Appearance780
        Me.UltraLabel512.Location = New System.Drawing.Point(4, 98)
        Me.UltraLabel512.Name = "UltraLabel512"
        Me.UltraLabel512.Size = New System.Drawing.Size(610, 20)
        Me.UltraLabel512.TabIndex = 218
        Me.UltraLabel512.Text = " Набавна вредност на компјутерска  опрема "
        '
        'UltraLabel513
        '
        Appearance781.TextHAlignAsString = "Left"
        Appearance781.TextVAlignAsString = "Middle"
        Me.UltraLabel513.Appearance = Appearance781
        Me.UltraLabel513.Location = New System.Drawing.Point(780, 280)
        Me.UltraLabel513.Name = "UltraLabel513"
        Me.UltraLabel513.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel513.TabIndex = 221
        Me.UltraLabel513.Text = "650"
        '
        'UltraLabel514
        '
        Appearance782.TextHAlignAsString = "Left"
        Appearance782.TextVAlignAsString = "Middle"
        Me.UltraLabel514.Appearance = Appearance782
        Me.UltraLabel514.Location = New System.Drawing.Point(6, 254)
        Me.UltraLabel514.Name = "UltraLabel514"
        Me.UltraLabel514.Size = New System.Drawing.Size(610, 20)
        Me.UltraLabel514.TabIndex = 220
        Me.UltraLabel514.Text = " Акумулирана амортизација на повеќегодишните насади"
        '
        'UltraLabel515
        '
        Appearance783.TextHAlignAsString = "Left"
        Appearance783.TextVAlignAsString = "Middle"
        Me.UltraLabel515.Appearance = Appearance783
        Me.UltraLabel515.Location = New System.Drawing.Point(778, 72)
        Me.UltraLabel515.Name = "UltraLabel515"
        Me.UltraLabel515.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel515.TabIndex = 219
        Me.UltraLabel515.Text = "642"
        '
        'UltraLabel516
        '
        Appearance784.TextHAlignAsString = "Left"
        Appearance784.TextVAlignAsString = "Middle"
        Me.UltraLabel516.Appearance = Appearance784
        Me.UltraLabel516.Location = New System.Drawing.Point(4, 72)
        Me.UltraLabel516.Name = "UltraLabel516"
        Me.UltraLabel516.Size = New System.Drawing.Size(610, 20)
        Me.UltraLabel516.TabIndex = 214
        Me.UltraLabel516.Text = " Сегашна вредност на информациска и телекомуникациска опрема"
        '
        'UltraLabel517
        '
        Appearance785.TextHAlignAsString = "Left"
        Appearance785.TextVAlignAsString = "Middle"
        Me.UltraLabel517.Appearance = Appearance785
        Me.UltraLabel517.Location = New System.Drawing.Point(780, 254)
        Me.UltraLabel517.Name = "UltraLabel517"
        Me.UltraLabel517.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel517.TabIndex = 209
        Me.UltraLabel517.Text = "649"
        '
        'UltraLabel518
        '
        Appearance786.TextHAlignAsString = "Left"
        Appearance786.TextVAlignAsString = "Middle"
        Me.UltraLabel518.Appearance = Appearance786
        Me.UltraLabel518.Location = New System.Drawing.Point(778, 46)
        Me.UltraLabel518.Name = "UltraLabel518"
        Me.UltraLabel518.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel518.TabIndex = 208
        Me.UltraLabel518.Text = "641"
        '
        'UltraLabel519
        '
        Appearance787.TextHAlignAsString = "Left"
        Appearance787.TextVAlignAsString = "Middle"
        Me.UltraLabel519.Appearance = Appearance787
        Me.UltraLabel519.Location = New System.Drawing.Point(6, 228)
        Me.UltraLabel519.Name = "UltraLabel519"
        Me.UltraLabel519.Size = New System.Drawing.Size(610, 20)
        Me.UltraLabel519.TabIndex = 207
        Me.UltraLabel519.Text = " Вредносно усогласување на повеќегодишните насади"
        '
        'UltraLabel520
        '
        Appearance788.TextHAlignAsString = "Left"
        Appearance788.TextVAlignAsString = "Middle"
        Me.UltraLabel520.Appearance = Appearance788
        Me.UltraLabel520.Location = New System.Drawing.Point(780, 228)
        Me.UltraLabel520.Name = "UltraLabel520"
        Me.UltraLabel520.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel520.TabIndex = 210
        Me.UltraLabel520.Text = "648"
        '
        'UltraLabel521
        '
        Appearance789.TextHAlignAsString = "Left"
        Appearance789.TextVAlignAsString = "Middle"
        Me.UltraLabel521.Appearance = Appearance789
        Me.UltraLabel521.Location = New System.Drawing.Point(4, 46)
        Me.UltraLabel521.Name = "UltraLabel521"
        Me.UltraLabel521.Size = New System.Drawing.Size(610, 20)
        Me.UltraLabel521.TabIndex = 213
        Me.UltraLabel521.Text = " Акумулирана амортизација на информациска и телекомуникациска опрема"
        '
        'UltraLabel522
        '
        Appearance790.TextHAlignAsString = "Left"
        Appearance790.TextVAlignAsString = "Middle"
        Me.UltraLabel522.Appearance = Appearance790
        Me.UltraLabel522.Location = New System.Drawing.Point(778, 20)
        Me.UltraLabel522.Name = "UltraLabel522"
        Me.UltraLabel522.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel522.TabIndex = 212
        Me.UltraLabel522.Text = "640"
        '
    End Sub

End Class
