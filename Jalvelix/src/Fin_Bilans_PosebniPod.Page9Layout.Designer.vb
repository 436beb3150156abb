Partial Class Fin_Bilans_PosebniPod
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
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
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'pp764
        '
        Me.pp764.Location = New System.Drawing.Point(825, 541)
        Me.pp764.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp764.Name = "pp764"
        Me.pp764.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp764.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp764.Size = New System.Drawing.Size(152, 21)
        Me.pp764.TabIndex = 431
        '
        'pp763
        '
        Me.pp763.Location = New System.Drawing.Point(825, 514)
        Me.pp763.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp763.Name = "pp763"
        Me.pp763.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp763.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp763.Size = New System.Drawing.Size(152, 21)
        Me.pp763.TabIndex = 432
        '
        'pp762
        '
        Me.pp762.Location = New System.Drawing.Point(825, 489)
        Me.pp762.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp762.Name = "pp762"
        Me.pp762.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp762.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp762.Size = New System.Drawing.Size(152, 21)
        Me.pp762.TabIndex = 430
        '
        'UltraLabel153
        '
        Appearance1.TextHAlignAsString = "Left"
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel153.Appearance = Appearance1
        Me.UltraLabel153.Location = New System.Drawing.Point(782, 542)
        Me.UltraLabel153.Name = "UltraLabel153"
        Me.UltraLabel153.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel153.TabIndex = 428
        Me.UltraLabel153.Text = "764"
        '
        'UltraLabel155
        '
        Appearance2.TextHAlignAsString = "Left"
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel155.Appearance = Appearance2
        Me.UltraLabel155.Location = New System.Drawing.Point(782, 516)
        Me.UltraLabel155.Name = "UltraLabel155"
        Me.UltraLabel155.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel155.TabIndex = 426
        Me.UltraLabel155.Text = "763"
        '
        'UltraLabel157
        '
        Appearance3.TextHAlignAsString = "Left"
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel157.Appearance = Appearance3
        Me.UltraLabel157.Location = New System.Drawing.Point(782, 490)
        Me.UltraLabel157.Name = "UltraLabel157"
        Me.UltraLabel157.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel157.TabIndex = 424
        Me.UltraLabel157.Text = "762"
        '
        'pp761
        '
        Me.pp761.Location = New System.Drawing.Point(825, 462)
        Me.pp761.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp761.Name = "pp761"
        Me.pp761.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp761.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp761.Size = New System.Drawing.Size(152, 21)
        Me.pp761.TabIndex = 411
        '
        'pp756
        '
        Me.pp756.Location = New System.Drawing.Point(825, 332)
        Me.pp756.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp756.Name = "pp756"
        Me.pp756.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp756.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp756.Size = New System.Drawing.Size(152, 21)
        Me.pp756.TabIndex = 413
        '
        'pp760
        '
        Me.pp760.Location = New System.Drawing.Point(825, 435)
        Me.pp760.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp760.Name = "pp760"
        Me.pp760.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp760.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp760.Size = New System.Drawing.Size(152, 21)
        Me.pp760.TabIndex = 412
        '
        'pp755
        '
        Me.pp755.Location = New System.Drawing.Point(825, 305)
        Me.pp755.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp755.Name = "pp755"
        Me.pp755.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp755.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp755.Size = New System.Drawing.Size(152, 21)
        Me.pp755.TabIndex = 407
        '
        'pp759
        '
        Me.pp759.Location = New System.Drawing.Point(825, 410)
        Me.pp759.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp759.Name = "pp759"
        Me.pp759.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp759.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp759.Size = New System.Drawing.Size(152, 21)
        Me.pp759.TabIndex = 406
        '
        'pp754
        '
        Me.pp754.Location = New System.Drawing.Point(825, 280)
        Me.pp754.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp754.Name = "pp754"
        Me.pp754.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp754.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp754.Size = New System.Drawing.Size(152, 21)
        Me.pp754.TabIndex = 408
        '
        'pp758
        '
        Me.pp758.Location = New System.Drawing.Point(825, 384)
        Me.pp758.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp758.Name = "pp758"
        Me.pp758.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp758.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp758.Size = New System.Drawing.Size(152, 21)
        Me.pp758.TabIndex = 410
        '
        'pp753
        '
        Me.pp753.Location = New System.Drawing.Point(825, 254)
        Me.pp753.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp753.Name = "pp753"
        Me.pp753.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp753.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp753.Size = New System.Drawing.Size(152, 21)
        Me.pp753.TabIndex = 409
        '
        'pp757
        '
        Me.pp757.Location = New System.Drawing.Point(825, 358)
        Me.pp757.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp757.Name = "pp757"
        Me.pp757.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp757.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp757.Size = New System.Drawing.Size(152, 21)
        Me.pp757.TabIndex = 420
        '
        'pp752
        '
        Me.pp752.Location = New System.Drawing.Point(825, 228)
        Me.pp752.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp752.Name = "pp752"
        Me.pp752.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp752.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp752.Size = New System.Drawing.Size(152, 21)
        Me.pp752.TabIndex = 419
        '
        'pp751
        '
        Me.pp751.Location = New System.Drawing.Point(825, 202)
        Me.pp751.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp751.Name = "pp751"
        Me.pp751.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp751.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp751.Size = New System.Drawing.Size(152, 21)
        Me.pp751.TabIndex = 421
        '
        'pp750
        '
        Me.pp750.Location = New System.Drawing.Point(825, 176)
        Me.pp750.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp750.Name = "pp750"
        Me.pp750.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp750.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp750.Size = New System.Drawing.Size(152, 21)
        Me.pp750.TabIndex = 423
        '
        'pp749
        '
        Me.pp749.Location = New System.Drawing.Point(825, 150)
        Me.pp749.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp749.Name = "pp749"
        Me.pp749.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp749.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp749.Size = New System.Drawing.Size(152, 21)
        Me.pp749.TabIndex = 422
        '
        'pp748
        '
        Me.pp748.Location = New System.Drawing.Point(825, 124)
        Me.pp748.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp748.Name = "pp748"
        Me.pp748.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp748.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp748.Size = New System.Drawing.Size(152, 21)
        Me.pp748.TabIndex = 418
        '
        'pp747
        '
        Me.pp747.Location = New System.Drawing.Point(825, 98)
        Me.pp747.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp747.Name = "pp747"
        Me.pp747.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp747.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp747.Size = New System.Drawing.Size(152, 21)
        Me.pp747.TabIndex = 415
        '
        'pp746
        '
        Me.pp746.Location = New System.Drawing.Point(825, 72)
        Me.pp746.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp746.Name = "pp746"
        Me.pp746.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp746.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp746.Size = New System.Drawing.Size(152, 21)
        Me.pp746.TabIndex = 414
        '
        'pp745
        '
        Me.pp745.Location = New System.Drawing.Point(825, 46)
        Me.pp745.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp745.Name = "pp745"
        Me.pp745.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp745.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp745.Size = New System.Drawing.Size(152, 21)
        Me.pp745.TabIndex = 416
        '
        'pp744
        '
        Me.pp744.Location = New System.Drawing.Point(825, 20)
        Me.pp744.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp744.Name = "pp744"
        Me.pp744.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp744.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp744.Size = New System.Drawing.Size(152, 21)
        Me.pp744.TabIndex = 417
        '
        'UltraLabel159
        '
        Appearance4.TextHAlignAsString = "Left"
        Appearance4.TextVAlignAsString = "Middle"
        Me.UltraLabel159.Appearance = Appearance4
        Me.UltraLabel159.Location = New System.Drawing.Point(782, 463)
        Me.UltraLabel159.Name = "UltraLabel159"
        Me.UltraLabel159.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel159.TabIndex = 404
        Me.UltraLabel159.Text = "761"
        '
        'UltraLabel161
        '
        Appearance5.TextHAlignAsString = "Left"
        Appearance5.TextVAlignAsString = "Middle"
        Me.UltraLabel161.Appearance = Appearance5
        Me.UltraLabel161.Location = New System.Drawing.Point(784, 359)
        Me.UltraLabel161.Name = "UltraLabel161"
        Me.UltraLabel161.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel161.TabIndex = 403
        Me.UltraLabel161.Text = "757"
        '
        'UltraLabel163
        '
        Appearance6.TextHAlignAsString = "Left"
        Appearance6.TextVAlignAsString = "Middle"
        Me.UltraLabel163.Appearance = Appearance6
        Me.UltraLabel163.Location = New System.Drawing.Point(782, 177)
        Me.UltraLabel163.Name = "UltraLabel163"
        Me.UltraLabel163.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel163.TabIndex = 402
        Me.UltraLabel163.Text = "750"
        '
        'UltraLabel165
        '
        Appearance7.TextHAlignAsString = "Left"
        Appearance7.TextVAlignAsString = "Middle"
        Me.UltraLabel165.Appearance = Appearance7
        Me.UltraLabel165.Location = New System.Drawing.Point(782, 437)
        Me.UltraLabel165.Name = "UltraLabel165"
        Me.UltraLabel165.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel165.TabIndex = 379
        Me.UltraLabel165.Text = "760"
        '
        'UltraLabel167
        '
        Appearance8.TextHAlignAsString = "Left"
        Appearance8.TextVAlignAsString = "Middle"
        Me.UltraLabel167.Appearance = Appearance8
        Me.UltraLabel167.Location = New System.Drawing.Point(784, 333)
        Me.UltraLabel167.Name = "UltraLabel167"
        Me.UltraLabel167.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel167.TabIndex = 380
        Me.UltraLabel167.Text = "756"
        '
        'UltraLabel169
        '
        Appearance9.TextHAlignAsString = "Left"
        Appearance9.TextVAlignAsString = "Middle"
        Me.UltraLabel169.Appearance = Appearance9
        Me.UltraLabel169.Location = New System.Drawing.Point(782, 151)
        Me.UltraLabel169.Name = "UltraLabel169"
        Me.UltraLabel169.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel169.TabIndex = 382
        Me.UltraLabel169.Text = "749"
        '
        'UltraLabel171
        '
        Appearance10.TextHAlignAsString = "Left"
        Appearance10.TextVAlignAsString = "Middle"
        Me.UltraLabel171.Appearance = Appearance10
        Me.UltraLabel171.Location = New System.Drawing.Point(782, 411)
        Me.UltraLabel171.Name = "UltraLabel171"
        Me.UltraLabel171.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel171.TabIndex = 377
        Me.UltraLabel171.Text = "759"
        '
        'UltraLabel173
        '
        Appearance11.TextHAlignAsString = "Left"
        Appearance11.TextVAlignAsString = "Middle"
        Me.UltraLabel173.Appearance = Appearance11
        Me.UltraLabel173.Location = New System.Drawing.Point(784, 307)
        Me.UltraLabel173.Name = "UltraLabel173"
        Me.UltraLabel173.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel173.TabIndex = 371
        Me.UltraLabel173.Text = "755"
        '
        'UltraLabel175
        '
        Appearance12.TextHAlignAsString = "Left"
        Appearance12.TextVAlignAsString = "Middle"
        Me.UltraLabel175.Appearance = Appearance12
        Me.UltraLabel175.Location = New System.Drawing.Point(782, 125)
        Me.UltraLabel175.Name = "UltraLabel175"
        Me.UltraLabel175.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel175.TabIndex = 373
        Me.UltraLabel175.Text = "748"
        '
        'UltraLabel176
        '
        Appearance13.TextHAlignAsString = "Left"
        Appearance13.TextVAlignAsString = "Middle"
        Me.UltraLabel176.Appearance = Appearance13
        Me.UltraLabel176.Location = New System.Drawing.Point(782, 385)
        Me.UltraLabel176.Name = "UltraLabel176"
        Me.UltraLabel176.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel176.TabIndex = 375
        Me.UltraLabel176.Text = "758"
        '
        'UltraLabel178
        '
        Appearance14.TextHAlignAsString = "Left"
        Appearance14.TextVAlignAsString = "Middle"
        Me.UltraLabel178.Appearance = Appearance14
        Me.UltraLabel178.Location = New System.Drawing.Point(784, 281)
        Me.UltraLabel178.Name = "UltraLabel178"
        Me.UltraLabel178.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel178.TabIndex = 384
        Me.UltraLabel178.Text = "754"
        '
        'UltraLabel180
        '
        Appearance15.TextHAlignAsString = "Left"
        Appearance15.TextVAlignAsString = "Middle"
        Me.UltraLabel180.Appearance = Appearance15
        Me.UltraLabel180.Location = New System.Drawing.Point(782, 98)
        Me.UltraLabel180.Name = "UltraLabel180"
        Me.UltraLabel180.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel180.TabIndex = 393
        Me.UltraLabel180.Text = "747"
        '
        'UltraLabel181
        '
        Appearance16.TextHAlignAsString = "Left"
        Appearance16.TextVAlignAsString = "Middle"
        Me.UltraLabel181.Appearance = Appearance16
        Me.UltraLabel181.Location = New System.Drawing.Point(782, 73)
        Me.UltraLabel181.Name = "UltraLabel181"
        Me.UltraLabel181.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel181.TabIndex = 392
        Me.UltraLabel181.Text = "746"
        '
        'UltraLabel183
        '
        Appearance17.TextHAlignAsString = "Left"
        Appearance17.TextVAlignAsString = "Middle"
        Me.UltraLabel183.Appearance = Appearance17
        Me.UltraLabel183.Location = New System.Drawing.Point(784, 255)
        Me.UltraLabel183.Name = "UltraLabel183"
        Me.UltraLabel183.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel183.TabIndex = 398
        Me.UltraLabel183.Text = "753"
        '
        'UltraLabel185
        '
        Appearance18.TextHAlignAsString = "Left"
        Appearance18.TextVAlignAsString = "Middle"
        Me.UltraLabel185.Appearance = Appearance18
        Me.UltraLabel185.Location = New System.Drawing.Point(782, 47)
        Me.UltraLabel185.Name = "UltraLabel185"
        Me.UltraLabel185.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel185.TabIndex = 396
        Me.UltraLabel185.Text = "745"
        '
        'UltraLabel187
        '
        Appearance19.TextHAlignAsString = "Left"
        Appearance19.TextVAlignAsString = "Middle"
        Me.UltraLabel187.Appearance = Appearance19
        Me.UltraLabel187.Location = New System.Drawing.Point(784, 229)
        Me.UltraLabel187.Name = "UltraLabel187"
        Me.UltraLabel187.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel187.TabIndex = 387
        Me.UltraLabel187.Text = "752"
        '
        'UltraLabel188
        '
        Appearance20.TextHAlignAsString = "Left"
        Appearance20.TextVAlignAsString = "Middle"
        Me.UltraLabel188.Appearance = Appearance20
        Me.UltraLabel188.Location = New System.Drawing.Point(782, 21)
        Me.UltraLabel188.Name = "UltraLabel188"
        Me.UltraLabel188.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel188.TabIndex = 386
        Me.UltraLabel188.Text = "744"
        '
        'UltraLabel190
        '
        Appearance21.TextHAlignAsString = "Left"
        Appearance21.TextVAlignAsString = "Middle"
        Me.UltraLabel190.Appearance = Appearance21
        Me.UltraLabel190.Location = New System.Drawing.Point(784, 203)
        Me.UltraLabel190.Name = "UltraLabel190"
        Me.UltraLabel190.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel190.TabIndex = 388
        Me.UltraLabel190.Text = "751"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel193)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel194)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel195)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel196)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel197)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel198)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel199)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel200)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel201)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel202)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel203)
        Me.UltraTabPageControl2.Controls.Add(Me.pp771)
        Me.UltraTabPageControl2.Controls.Add(Me.pp770)
        Me.UltraTabPageControl2.Controls.Add(Me.pp769)
        Me.UltraTabPageControl2.Controls.Add(Me.pp768)
        Me.UltraTabPageControl2.Controls.Add(Me.pp767)
        Me.UltraTabPageControl2.Controls.Add(Me.pp766)
        Me.UltraTabPageControl2.Controls.Add(Me.pp765)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel223)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel229)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel235)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel240)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel241)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel245)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel248)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(984, 582)
        '
        'UltraLabel193
        '
        Appearance22.TextHAlignAsString = "Left"
        Appearance22.TextVAlignAsString = "Middle"
        Me.UltraLabel193.Appearance = Appearance22
        Me.UltraLabel193.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel193.Location = New System.Drawing.Point(620, 99)
        Me.UltraLabel193.Name = "UltraLabel193"
        Me.UltraLabel193.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel193.TabIndex = 434
        Me.UltraLabel193.Text = "476"
        '
        'UltraLabel194
        '
        Appearance23.TextHAlignAsString = "Left"
        Appearance23.TextVAlignAsString = "Middle"
        Me.UltraLabel194.Appearance = Appearance23
        Me.UltraLabel194.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel194.Location = New System.Drawing.Point(620, 73)
        Me.UltraLabel194.Name = "UltraLabel194"
        Me.UltraLabel194.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel194.TabIndex = 433
        Me.UltraLabel194.Text = "4681xx"
        '
        'UltraLabel195
        '
        Appearance24.TextHAlignAsString = "Left"
        Appearance24.TextVAlignAsString = "Middle"
        Me.UltraLabel195.Appearance = Appearance24
        Me.UltraLabel195.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel195.Location = New System.Drawing.Point(620, 47)
        Me.UltraLabel195.Name = "UltraLabel195"
        Me.UltraLabel195.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel195.TabIndex = 431
        Me.UltraLabel195.Text = "468"
        '
        'UltraLabel196
        '
        Appearance25.TextHAlignAsString = "Left"
        Appearance25.TextVAlignAsString = "Middle"
        Me.UltraLabel196.Appearance = Appearance25
        Me.UltraLabel196.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel196.Location = New System.Drawing.Point(620, 21)
        Me.UltraLabel196.Name = "UltraLabel196"
        Me.UltraLabel196.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel196.TabIndex = 432
        Me.UltraLabel196.Text = "449"
        '
        'UltraLabel197
        '
        Appearance26.TextHAlignAsString = "Left"
        Appearance26.TextVAlignAsString = "Middle"
        Me.UltraLabel197.Appearance = Appearance26
        Me.UltraLabel197.Location = New System.Drawing.Point(8, 178)
        Me.UltraLabel197.Name = "UltraLabel197"
        Me.UltraLabel197.Size = New System.Drawing.Size(596, 20)
        Me.UltraLabel197.TabIndex = 429
        Me.UltraLabel197.Text = " Просечен број на вработени врз основа на состојбата на крајот на месецот"
        '
        'UltraLabel198
        '
        Appearance27.TextHAlignAsString = "Left"
        Appearance27.TextVAlignAsString = "Middle"
        Me.UltraLabel198.Appearance = Appearance27
        Me.UltraLabel198.Location = New System.Drawing.Point(8, 152)
        Me.UltraLabel198.Name = "UltraLabel198"
        Me.UltraLabel198.Size = New System.Drawing.Size(596, 20)
        Me.UltraLabel198.TabIndex = 430
        Me.UltraLabel198.Text = " Реинвестирана добивка"
        '
        'UltraLabel199
        '
        Appearance28.TextHAlignAsString = "Left"
        Appearance28.TextVAlignAsString = "Middle"
        Me.UltraLabel199.Appearance = Appearance28
        Me.UltraLabel199.Location = New System.Drawing.Point(8, 126)
        Me.UltraLabel199.Name = "UltraLabel199"
        Me.UltraLabel199.Size = New System.Drawing.Size(596, 20)
        Me.UltraLabel199.TabIndex = 428
        Me.UltraLabel199.Text = " Исплатени дивиденди"
        '
        'UltraLabel200
        '
        Appearance29.TextHAlignAsString = "Left"
        Appearance29.TextVAlignAsString = "Middle"
        Me.UltraLabel200.Appearance = Appearance29
        Me.UltraLabel200.Location = New System.Drawing.Point(8, 99)
        Me.UltraLabel200.Name = "UltraLabel200"
        Me.UltraLabel200.Size = New System.Drawing.Size(596, 20)
        Me.UltraLabel200.TabIndex = 426
        Me.UltraLabel200.Text = " Вредносно усогласување на долгорочни финансиски пласмани  и други хартии од вре" & _
    "дност расположиви за продажба"
        '
        'UltraLabel201
        '
        Appearance30.TextHAlignAsString = "Left"
        Appearance30.TextVAlignAsString = "Middle"
        Me.UltraLabel201.Appearance = Appearance30
        Me.UltraLabel201.Location = New System.Drawing.Point(8, 73)
        Me.UltraLabel201.Name = "UltraLabel201"
        Me.UltraLabel201.Size = New System.Drawing.Size(596, 20)
        Me.UltraLabel201.TabIndex = 427
        Me.UltraLabel201.Text = " Надоместоци за штети"
        '
        'UltraLabel202
        '
        Appearance31.TextHAlignAsString = "Left"
        Appearance31.TextVAlignAsString = "Middle"
        Me.UltraLabel202.Appearance = Appearance31
        Me.UltraLabel202.Location = New System.Drawing.Point(8, 47)
        Me.UltraLabel202.Name = "UltraLabel202"
        Me.UltraLabel202.Size = New System.Drawing.Size(596, 20)
        Me.UltraLabel202.TabIndex = 425
        Me.UltraLabel202.Text = " Казни, пенали надоместоци за штети и друго (< или = АОП 222 од БУ)"
        '
        'UltraLabel203
        '
        Appearance32.TextHAlignAsString = "Left"
        Appearance32.TextVAlignAsString = "Middle"
        Me.UltraLabel203.Appearance = Appearance32
        Me.UltraLabel203.Location = New System.Drawing.Point(8, 21)
        Me.UltraLabel203.Name = "UltraLabel203"
        Me.UltraLabel203.Size = New System.Drawing.Size(596, 20)
        Me.UltraLabel203.TabIndex = 424
        Me.UltraLabel203.Text = " Останати трошоци на работењето"
        '
        'pp771
        '
        Me.pp771.Location = New System.Drawing.Point(825, 176)
        Me.pp771.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp771.Name = "pp771"
        Me.pp771.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp771.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp771.Size = New System.Drawing.Size(152, 21)
        Me.pp771.TabIndex = 423
        '
        'pp770
        '
        Me.pp770.Location = New System.Drawing.Point(825, 150)
        Me.pp770.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp770.Name = "pp770"
        Me.pp770.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp770.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp770.Size = New System.Drawing.Size(152, 21)
        Me.pp770.TabIndex = 422
        '
        'pp769
        '
        Me.pp769.Location = New System.Drawing.Point(825, 124)
        Me.pp769.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp769.Name = "pp769"
        Me.pp769.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp769.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp769.Size = New System.Drawing.Size(152, 21)
        Me.pp769.TabIndex = 418
        '
        'pp768
        '
        Me.pp768.Location = New System.Drawing.Point(825, 98)
        Me.pp768.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp768.Name = "pp768"
        Me.pp768.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp768.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp768.Size = New System.Drawing.Size(152, 21)
        Me.pp768.TabIndex = 415
        '
        'pp767
        '
        Me.pp767.Location = New System.Drawing.Point(825, 72)
        Me.pp767.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp767.Name = "pp767"
        Me.pp767.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp767.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp767.Size = New System.Drawing.Size(152, 21)
        Me.pp767.TabIndex = 414
        '
        'pp766
        '
        Me.pp766.Location = New System.Drawing.Point(825, 46)
        Me.pp766.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp766.Name = "pp766"
        Me.pp766.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp766.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp766.Size = New System.Drawing.Size(152, 21)
        Me.pp766.TabIndex = 416
        '
        'pp765
        '
        Me.pp765.Location = New System.Drawing.Point(825, 20)
        Me.pp765.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp765.Name = "pp765"
        Me.pp765.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.pp765.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp765.Size = New System.Drawing.Size(152, 21)
        Me.pp765.TabIndex = 417
        '
        'UltraLabel223
        '
        Appearance33.TextHAlignAsString = "Left"
        Appearance33.TextVAlignAsString = "Middle"
        Me.UltraLabel223.Appearance = Appearance33
        Me.UltraLabel223.Location = New System.Drawing.Point(782, 177)
        Me.UltraLabel223.Name = "UltraLabel223"
        Me.UltraLabel223.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel223.TabIndex = 402
        Me.UltraLabel223.Text = "771"
        '
        'UltraLabel229
        '
        Appearance34.TextHAlignAsString = "Left"
        Appearance34.TextVAlignAsString = "Middle"
        Me.UltraLabel229.Appearance = Appearance34
        Me.UltraLabel229.Location = New System.Drawing.Point(782, 151)
        Me.UltraLabel229.Name = "UltraLabel229"
        Me.UltraLabel229.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel229.TabIndex = 382
        Me.UltraLabel229.Text = "770"
        '
        'UltraLabel235
        '
        Appearance35.TextHAlignAsString = "Left"
        Appearance35.TextVAlignAsString = "Middle"
        Me.UltraLabel235.Appearance = Appearance35
        Me.UltraLabel235.Location = New System.Drawing.Point(782, 125)
        Me.UltraLabel235.Name = "UltraLabel235"
        Me.UltraLabel235.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel235.TabIndex = 373
        Me.UltraLabel235.Text = "769"
        '
        'UltraLabel240
        '
        Appearance36.TextHAlignAsString = "Left"
        Appearance36.TextVAlignAsString = "Middle"
        Me.UltraLabel240.Appearance = Appearance36
        Me.UltraLabel240.Location = New System.Drawing.Point(782, 98)
        Me.UltraLabel240.Name = "UltraLabel240"
        Me.UltraLabel240.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel240.TabIndex = 393
        Me.UltraLabel240.Text = "768"
        '
        'UltraLabel241
        '
        Appearance37.TextHAlignAsString = "Left"
        Appearance37.TextVAlignAsString = "Middle"
        Me.UltraLabel241.Appearance = Appearance37
        Me.UltraLabel241.Location = New System.Drawing.Point(782, 73)
        Me.UltraLabel241.Name = "UltraLabel241"
        Me.UltraLabel241.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel241.TabIndex = 392
        Me.UltraLabel241.Text = "767"
        '
        'UltraLabel245
        '
        Appearance38.TextHAlignAsString = "Left"
        Appearance38.TextVAlignAsString = "Middle"
        Me.UltraLabel245.Appearance = Appearance38

    End Sub

End Class
