Partial Class Fin_Bilans_Formulari
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        
        Me.UltraTabPageControl5.Controls.Add(Me.bu209)
        Me.UltraTabPageControl5.Controls.Add(Me.pbu208)
        Me.UltraTabPageControl5.Controls.Add(Me.bu208)
        Me.UltraTabPageControl5.Controls.Add(Me.pbu207)
        Me.UltraTabPageControl5.Controls.Add(Me.bu207)
        Me.UltraTabPageControl5.Controls.Add(Me.pbu206)
        Me.UltraTabPageControl5.Controls.Add(Me.bu206)
        Me.UltraTabPageControl5.Controls.Add(Me.pbu205)
        Me.UltraTabPageControl5.Controls.Add(Me.bu205)
        Me.UltraTabPageControl5.Controls.Add(Me.pbu204)
        Me.UltraTabPageControl5.Controls.Add(Me.bu204)
        Me.UltraTabPageControl5.Controls.Add(Me.pbu203)
        Me.UltraTabPageControl5.Controls.Add(Me.bu203)
        Me.UltraTabPageControl5.Controls.Add(Me.pbu202)
        Me.UltraTabPageControl5.Controls.Add(Me.bu202)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel42)
        Me.UltraTabPageControl5.Controls.Add(Me.pbu201)
        Me.UltraTabPageControl5.Controls.Add(Me.bu201)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel40)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel39)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel38)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel19)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel37)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel18)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel36)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel14)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel35)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel7)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel34)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel17)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel33)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel13)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel32)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel6)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel31)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel16)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel30)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel12)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel29)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel5)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel28)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel15)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel27)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel11)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel41)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel26)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel4)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel25)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel10)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel24)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel3)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel23)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel22)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel9)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel21)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel2)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel20)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel8)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel1)
        Me.UltraTabPageControl5.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Size = New System.Drawing.Size(998, 585)
        '
        'UltraLabel922
        '
        Appearance100.TextHAlignAsString = "Center"
        Appearance100.TextVAlignAsString = "Middle"
        Me.UltraLabel922.Appearance = Appearance100
        Me.UltraLabel922.Location = New System.Drawing.Point(833, 7)
        Me.UltraLabel922.Name = "UltraLabel922"
        Me.UltraLabel922.Size = New System.Drawing.Size(148, 20)
        Me.UltraLabel922.TabIndex = 106
        Me.UltraLabel922.Text = "ТЕКОВНА"
        '
        'UltraLabel923
        '
        Appearance101.TextHAlignAsString = "Center"
        Appearance101.TextVAlignAsString = "Middle"
        Me.UltraLabel923.Appearance = Appearance101
        Me.UltraLabel923.Location = New System.Drawing.Point(636, 7)
        Me.UltraLabel923.Name = "UltraLabel923"
        Me.UltraLabel923.Size = New System.Drawing.Size(148, 20)
        Me.UltraLabel923.TabIndex = 105
        Me.UltraLabel923.Text = "ПРЕТХОДНА"
        '
        'pbu220
        '
        Me.pbu220.Location = New System.Drawing.Point(636, 554)
        Me.pbu220.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu220.Name = "pbu220"
        Me.pbu220.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbu220.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu220.Size = New System.Drawing.Size(148, 21)
        Me.pbu220.TabIndex = 19
        '
        'bu220
        '
        Me.bu220.Location = New System.Drawing.Point(833, 554)
        Me.bu220.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu220.Name = "bu220"
        Me.bu220.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bu220.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu220.Size = New System.Drawing.Size(148, 21)
        Me.bu220.TabIndex = 39
        '
        'pbu219
        '
        Me.pbu219.Location = New System.Drawing.Point(636, 527)
        Me.pbu219.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu219.Name = "pbu219"
        Me.pbu219.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbu219.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu219.Size = New System.Drawing.Size(148, 21)
        Me.pbu219.TabIndex = 18
        '
        'bu219
        '
        Me.bu219.Location = New System.Drawing.Point(833, 527)
        Me.bu219.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu219.Name = "bu219"
        Me.bu219.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bu219.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu219.Size = New System.Drawing.Size(148, 21)
        Me.bu219.TabIndex = 38
        '
        'pbu218
        '
        Me.pbu218.Location = New System.Drawing.Point(636, 500)
        Me.pbu218.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu218.Name = "pbu218"
        Me.pbu218.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbu218.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu218.Size = New System.Drawing.Size(148, 21)
        Me.pbu218.TabIndex = 17
        '
        'bu218
        '
        Me.bu218.Location = New System.Drawing.Point(833, 500)
        Me.bu218.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu218.Name = "bu218"
        Me.bu218.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bu218.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu218.Size = New System.Drawing.Size(148, 21)
        Me.bu218.TabIndex = 37
        '
        'pbu213
        '
        Me.pbu213.Location = New System.Drawing.Point(636, 370)
        Me.pbu213.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu213.Name = "pbu213"
        Me.pbu213.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbu213.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu213.Size = New System.Drawing.Size(148, 21)
        Me.pbu213.TabIndex = 12
        '
        'bu213
        '
        Me.bu213.Location = New System.Drawing.Point(833, 370)
        Me.bu213.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu213.Name = "bu213"
        Me.bu213.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bu213.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu213.Size = New System.Drawing.Size(148, 21)
        Me.bu213.TabIndex = 32
        '
        'pbu217
        '
        Me.pbu217.Location = New System.Drawing.Point(636, 473)
        Me.pbu217.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu217.Name = "pbu217"
        Me.pbu217.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbu217.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu217.Size = New System.Drawing.Size(148, 21)
        Me.pbu217.TabIndex = 16
        '
        'bu217
        '
        Me.bu217.Location = New System.Drawing.Point(833, 473)
        Me.bu217.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu217.Name = "bu217"
        Me.bu217.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bu217.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu217.Size = New System.Drawing.Size(148, 21)
        Me.bu217.TabIndex = 36
        '
        'pbu212
        '
        Me.pbu212.Location = New System.Drawing.Point(636, 343)
        Me.pbu212.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu212.Name = "pbu212"
        Me.pbu212.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbu212.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu212.Size = New System.Drawing.Size(148, 21)
        Me.pbu212.TabIndex = 11
        '
        'bu212
        '
        Me.bu212.Location = New System.Drawing.Point(833, 343)
        Me.bu212.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu212.Name = "bu212"
        Me.bu212.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bu212.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu212.Size = New System.Drawing.Size(148, 21)
        Me.bu212.TabIndex = 31
        '
        'pbu216
        '
        Me.pbu216.Location = New System.Drawing.Point(636, 448)
        Me.pbu216.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu216.Name = "pbu216"
        Me.pbu216.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbu216.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu216.Size = New System.Drawing.Size(148, 21)
        Me.pbu216.TabIndex = 15
        '
        'bu216
        '
        Me.bu216.Location = New System.Drawing.Point(833, 448)
        Me.bu216.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu216.Name = "bu216"
        Me.bu216.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bu216.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu216.Size = New System.Drawing.Size(148, 21)
        Me.bu216.TabIndex = 35
        '
        'pbu211
        '
        Me.pbu211.Location = New System.Drawing.Point(636, 318)
        Me.pbu211.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu211.Name = "pbu211"
        Me.pbu211.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbu211.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu211.Size = New System.Drawing.Size(148, 21)
        Me.pbu211.TabIndex = 10
        '
        'bu211
        '
        Me.bu211.Location = New System.Drawing.Point(833, 318)
        Me.bu211.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu211.Name = "bu211"
        Me.bu211.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bu211.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu211.Size = New System.Drawing.Size(148, 21)
        Me.bu211.TabIndex = 30
        '
        'pbu215
        '
        Me.pbu215.Location = New System.Drawing.Point(636, 422)
        Me.pbu215.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu215.Name = "pbu215"
        Me.pbu215.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbu215.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu215.Size = New System.Drawing.Size(148, 21)
        Me.pbu215.TabIndex = 14
        '
        'bu215
        '
        Me.bu215.Location = New System.Drawing.Point(833, 422)
        Me.bu215.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu215.Name = "bu215"
        Me.bu215.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bu215.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu215.Size = New System.Drawing.Size(148, 21)
        Me.bu215.TabIndex = 34
        '
        'pbu210
        '
        Me.pbu210.Location = New System.Drawing.Point(636, 292)
        Me.pbu210.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu210.Name = "pbu210"
        Me.pbu210.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbu210.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu210.Size = New System.Drawing.Size(148, 21)
        Me.pbu210.TabIndex = 9
        '
        'bu210
        '
        Me.bu210.Location = New System.Drawing.Point(833, 292)
        Me.bu210.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu210.Name = "bu210"
        Me.bu210.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bu210.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu210.Size = New System.Drawing.Size(148, 21)
        Me.bu210.TabIndex = 29
        '
        'pbu214
        '
        Me.pbu214.Location = New System.Drawing.Point(636, 396)
        Me.pbu214.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu214.Name = "pbu214"
        Me.pbu214.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbu214.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu214.Size = New System.Drawing.Size(148, 21)
        Me.pbu214.TabIndex = 13
        '
        'bu214
        '
        Me.bu214.Location = New System.Drawing.Point(833, 396)
        Me.bu214.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu214.Name = "bu214"
        Me.bu214.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bu214.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu214.Size = New System.Drawing.Size(148, 21)
        Me.bu214.TabIndex = 33
        '
        'pbu209
        '
        Me.pbu209.Location = New System.Drawing.Point(636, 266)
        Me.pbu209.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu209.Name = "pbu209"
        Me.pbu209.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbu209.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu209.Size = New System.Drawing.Size(148, 21)
        Me.pbu209.TabIndex = 8
        '
        'bu209
        '
        Me.bu209.Location = New System.Drawing.Point(833, 266)
        Me.bu209.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu209.Name = "bu209"
        Me.bu209.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bu209.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu209.Size = New System.Drawing.Size(148, 21)
        Me.bu209.TabIndex = 28
        '
        'pbu208
        '
        Me.pbu208.Location = New System.Drawing.Point(636, 240)
        Me.pbu208.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu208.Name = "pbu208"
        Me.pbu208.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbu208.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu208.Size = New System.Drawing.Size(148, 21)
        Me.pbu208.TabIndex = 7
        '
        'bu208
        '
        Me.bu208.Location = New System.Drawing.Point(833, 240)
        Me.bu208.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu208.Name = "bu208"
        Me.bu208.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bu208.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu208.Size = New System.Drawing.Size(148, 21)
        Me.bu208.TabIndex = 27
        '
        'pbu207
        '
        Me.pbu207.Location = New System.Drawing.Point(636, 214)
        Me.pbu207.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu207.Name = "pbu207"
        Me.pbu207.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbu207.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu207.Size = New System.Drawing.Size(148, 21)
        Me.pbu207.TabIndex = 6
        '
        'bu207
        '
        Me.bu207.Location = New System.Drawing.Point(833, 214)
        Me.bu207.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu207.Name = "bu207"
        Me.bu207.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bu207.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu207.Size = New System.Drawing.Size(148, 21)
        Me.bu207.TabIndex = 26
        '
        'pbu206
        '
        Me.pbu206.Location = New System.Drawing.Point(636, 188)
        Me.pbu206.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu206.Name = "pbu206"
        Me.pbu206.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbu206.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu206.Size = New System.Drawing.Size(148, 21)
        Me.pbu206.TabIndex = 5
        '
        'bu206
        '
        Me.bu206.Location = New System.Drawing.Point(833, 188)
        Me.bu206.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu206.Name = "bu206"
        Me.bu206.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bu206.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu206.Size = New System.Drawing.Size(148, 21)
        Me.bu206.TabIndex = 25
        '
        'pbu205
        '
        Me.pbu205.Location = New System.Drawing.Point(636, 162)
        Me.pbu205.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu205.Name = "pbu205"
        Me.pbu205.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbu205.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu205.Size = New System.Drawing.Size(148, 21)
        Me.pbu205.TabIndex = 4
        '
        'bu205
        '
        Me.bu205.Location = New System.Drawing.Point(833, 162)
        Me.bu205.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu205.Name = "bu205"
        Me.bu205.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bu205.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu205.Size = New System.Drawing.Size(148, 21)
        Me.bu205.TabIndex = 24
        '
        'pbu204
        '
        Me.pbu204.Location = New System.Drawing.Point(636, 136)
        Me.pbu204.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu204.Name = "pbu204"
        Me.pbu204.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbu204.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu204.Size = New System.Drawing.Size(148, 21)
        Me.pbu204.TabIndex = 3
        '
        'bu204
        '
        Me.bu204.Location = New System.Drawing.Point(833, 136)
        Me.bu204.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu204.Name = "bu204"
        Me.bu204.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bu204.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu204.Size = New System.Drawing.Size(148, 21)
        Me.bu204.TabIndex = 23
        '
        'pbu203
        '
        Me.pbu203.Location = New System.Drawing.Point(636, 84)
        Me.pbu203.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu203.Name = "pbu203"
        Me.pbu203.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbu203.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu203.Size = New System.Drawing.Size(148, 21)
        Me.pbu203.TabIndex = 2
        '
        'bu203
        '
        Me.bu203.Location = New System.Drawing.Point(833, 84)
        Me.bu203.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu203.Name = "bu203"
        Me.bu203.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bu203.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu203.Size = New System.Drawing.Size(148, 21)
        Me.bu203.TabIndex = 22
        '
        'pbu202
        '
        Me.pbu202.Location = New System.Drawing.Point(636, 58)
        Me.pbu202.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu202.Name = "pbu202"
        Me.pbu202.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbu202.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu202.Size = New System.Drawing.Size(148, 21)
        Me.pbu202.TabIndex = 1
        '
        'bu202
        '
        Me.bu202.Location = New System.Drawing.Point(833, 58)
        Me.bu202.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu202.Name = "bu202"
        Me.bu202.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bu202.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu202.Size = New System.Drawing.Size(148, 21)
        Me.bu202.TabIndex = 21
        '
        'UltraLabel42
        '
        Appearance102.TextHAlignAsString = "Left"
        Appearance102.TextVAlignAsString = "Middle"
        Me.UltraLabel42.Appearance = Appearance102
        Me.UltraLabel42.Location = New System.Drawing.Point(12, 555)
        Me.UltraLabel42.Name = "UltraLabel42"
        Me.UltraLabel42.Size = New System.Drawing.Size(594, 20)
        Me.UltraLabel42.TabIndex = 0
        Me.UltraLabel42.Text = "Вредносно усогласување (обезвреднување) на тековни средства"
        '
        'pbu201
        '
        Me.pbu201.Location = New System.Drawing.Point(636, 33)
        Me.pbu201.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.pbu201.Name = "pbu201"
        Me.pbu201.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.pbu201.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbu201.Size = New System.Drawing.Size(148, 21)
        Me.pbu201.TabIndex = 0
        '
        'bu201
        '
        Me.bu201.Location = New System.Drawing.Point(833, 33)
        Me.bu201.MaskInput = "-nnn,nnn,nnn,nnn"
        Me.bu201.Name = "bu201"
        Me.bu201.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.bu201.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bu201.Size = New System.Drawing.Size(148, 21)
        Me.bu201.TabIndex = 20
        '
        'UltraLabel40
        '
        Appearance103.TextHAlignAsString = "Left"
        Appearance103.TextVAlignAsString = "Middle"
        Me.UltraLabel40.Appearance = Appearance103
        Me.UltraLabel40.Location = New System.Drawing.Point(790, 554)
        Me.UltraLabel40.Name = "UltraLabel40"
        Me.UltraLabel40.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel40.TabIndex = 0
        Me.UltraLabel40.Text = "220"
        '
        'UltraLabel39
        '
        Appearance104.TextHAlignAsString = "Left"
        Appearance104.TextVAlignAsString = "Middle"
        Me.UltraLabel39.Appearance = Appearance104
        Me.UltraLabel39.Location = New System.Drawing.Point(12, 528)
        Me.UltraLabel39.Name = "UltraLabel39"
        Me.UltraLabel39.Size = New System.Drawing.Size(594, 20)
        Me.UltraLabel39.TabIndex = 0
        Me.UltraLabel39.Text = "Вредносно усогласување (обезвреднување) на нетековни средства "
        '
        'UltraLabel38
        '
        Appearance105.TextHAlignAsString = "Left"
        Appearance105.TextVAlignAsString = "Middle"
        Me.UltraLabel38.Appearance = Appearance105
        Me.UltraLabel38.Location = New System.Drawing.Point(790, 527)
        Me.UltraLabel38.Name = "UltraLabel38"
        Me.UltraLabel38.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel38.TabIndex = 0
        Me.UltraLabel38.Text = "219"
        '
        'UltraLabel19
        '
        Appearance106.TextHAlignAsString = "Left"
        Appearance106.TextVAlignAsString = "Middle"
        Me.UltraLabel19.Appearance = Appearance106
        Me.UltraLabel19.Location = New System.Drawing.Point(12, 501)
        Me.UltraLabel19.Name = "UltraLabel19"
        Me.UltraLabel19.Size = New System.Drawing.Size(594, 20)
        Me.UltraLabel19.TabIndex = 0
        Me.UltraLabel19.Text = "Амортизација на материјалните и нематеријалните средства "
        '
        'UltraLabel37
        '
        Appearance107.TextHAlignAsString = "Left"
        Appearance107.TextVAlignAsString = "Middle"
        Me.UltraLabel37.Appearance = Appearance107
        Me.UltraLabel37.Location = New System.Drawing.Point(790, 501)
        Me.UltraLabel37.Name = "UltraLabel37"
        Me.UltraLabel37.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel37.TabIndex = 0
        Me.UltraLabel37.Text = "218"
        '
        'UltraLabel18
        '
        Appearance108.TextHAlignAsString = "Left"
        Appearance108.TextVAlignAsString = "Middle"
        Me.UltraLabel18.Appearance = Appearance108
        Me.UltraLabel18.Location = New System.Drawing.Point(12, 475)
        Me.UltraLabel18.Name = "UltraLabel18"
        Me.UltraLabel18.Size = New System.Drawing.Size(594, 20)
        Me.UltraLabel18.TabIndex = 0
        Me.UltraLabel18.Text = "Останати трошоци за вработените "
        '
        'UltraLabel36
        '
        Appearance109.TextHAlignAsString = "Left"
        Appearance109.TextVAlignAsString = "Middle"
        Me.UltraLabel36.Appearance = Appearance109
        Me.UltraLabel36.Location = New System.Drawing.Point(792, 397)
        Me.UltraLabel36.Name = "UltraLabel36"
        Me.UltraLabel36.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel36.TabIndex = 0
        Me.UltraLabel36.Text = "214"
        '
        'UltraLabel14
        '
        Appearance110.TextHAlignAsString = "Left"
        Appearance110.TextVAlignAsString = "Middle"
        Me.UltraLabel14.Appearance = Appearance110
        Me.UltraLabel14.Location = New System.Drawing.Point(14, 371)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(594, 20)
        Me.UltraLabel14.TabIndex = 0
        Me.UltraLabel14.Text = "Трошоци за вработени (214+215+216+217)"
        '
        'UltraLabel35
        '
        Appearance111.TextHAlignAsString = "Left"
        Appearance111.TextVAlignAsString = "Middle"
        Me.UltraLabel35.Appearance = Appearance111
        Me.UltraLabel35.Location = New System.Drawing.Point(790, 215)
        Me.UltraLabel35.Name = "UltraLabel35"
        Me.UltraLabel35.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel35.TabIndex = 0
        Me.UltraLabel35.Text = "207"
        '
        'UltraLabel7
        '
        Appearance112.TextHAlignAsString = "Left"
        Appearance112.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance112
        Me.UltraLabel7.Location = New System.Drawing.Point(12, 189)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(594, 20)
        Me.UltraLabel7.TabIndex = 0
        Me.UltraLabel7.Text = "Капитализирано сопствено производство и услуги "
        '
        'UltraLabel34
        '
        Appearance113.TextHAlignAsString = "Left"
        Appearance113.TextVAlignAsString = "Middle"
        Me.UltraLabel34.Appearance = Appearance113
        Me.UltraLabel34.Location = New System.Drawing.Point(790, 475)
        Me.UltraLabel34.Name = "UltraLabel34"
        Me.UltraLabel34.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel34.TabIndex = 0
        Me.UltraLabel34.Text = "217"
        '
        'UltraLabel17
        '
        Appearance114.TextHAlignAsString = "Left"
        Appearance114.TextVAlignAsString = "Middle"
        Me.UltraLabel17.Appearance = Appearance114
        Me.UltraLabel17.Location = New System.Drawing.Point(12, 449)
        Me.UltraLabel17.Name = "UltraLabel17"
        Me.UltraLabel17.Size = New System.Drawing.Size(594, 20)
        Me.UltraLabel17.TabIndex = 0
        Me.UltraLabel17.Text = "Придонеси од задолжително социјално осигурување"
        '
        'UltraLabel33
        '
        Appearance115.TextHAlignAsString = "Left"
        Appearance115.TextVAlignAsString = "Middle"
        Me.UltraLabel33.Appearance = Appearance115
        Me.UltraLabel33.Location = New System.Drawing.Point(792, 371)
        Me.UltraLabel33.Name = "UltraLabel33"
        Me.UltraLabel33.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel33.TabIndex = 0
        Me.UltraLabel33.Text = "213"
        '
        'UltraLabel13
        '
        Appearance116.TextHAlignAsString = "Left"
        Appearance116.TextVAlignAsString = "Middle"
        Me.UltraLabel13.Appearance = Appearance116
        Me.UltraLabel13.Location = New System.Drawing.Point(14, 345)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(594, 20)
        Me.UltraLabel13.TabIndex = 0
        Me.UltraLabel13.Text = "Останати трошоци од работењето "
        '
        'UltraLabel32
        '
        Appearance117.TextHAlignAsString = "Left"
        Appearance117.TextVAlignAsString = "Middle"
        Me.UltraLabel32.Appearance = Appearance117
        Me.UltraLabel32.Location = New System.Drawing.Point(790, 189)
        Me.UltraLabel32.Name = "UltraLabel32"
        Me.UltraLabel32.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel32.TabIndex = 0
        Me.UltraLabel32.Text = "206"
        '
        'UltraLabel6
        '
        Appearance118.TextHAlignAsString = "Left"
        Appearance118.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance118
        Me.UltraLabel6.Location = New System.Drawing.Point(12, 163)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(594, 20)
        Me.UltraLabel6.TabIndex = 0
        Me.UltraLabel6.Text = "Залихи на готовите производи и на недовршено производство на крајот на годината"
        '
        'UltraLabel31
        '
        Appearance119.TextHAlignAsString = "Left"
        Appearance119.TextVAlignAsString = "Middle"
        Me.UltraLabel31.Appearance = Appearance119
        Me.UltraLabel31.Location = New System.Drawing.Point(790, 449)
        Me.UltraLabel31.Name = "UltraLabel31"
        Me.UltraLabel31.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel31.TabIndex = 0
        Me.UltraLabel31.Text = "216"
        '
        'UltraLabel16
        '
        Appearance120.TextHAlignAsString = "Left"
        Appearance120.TextVAlignAsString = "Middle"
        Me.UltraLabel16.Appearance = Appearance120
        Me.UltraLabel16.Location = New System.Drawing.Point(12, 423)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(594, 20)
        Me.UltraLabel16.TabIndex = 0
        Me.UltraLabel16.Text = "Трошоци за даноци на плати и надоместоци на плата  "
        '
        'UltraLabel30
        '
        Appearance121.TextHAlignAsString = "Left"
        Appearance121.TextVAlignAsString = "Middle"
        Me.UltraLabel30.Appearance = Appearance121
        Me.UltraLabel30.Location = New System.Drawing.Point(792, 345)
        Me.UltraLabel30.Name = "UltraLabel30"
        Me.UltraLabel30.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel30.TabIndex = 0
        Me.UltraLabel30.Text = "212"
        '
        'UltraLabel12
        '
        Appearance122.TextHAlignAsString = "Left"
        Appearance122.TextVAlignAsString = "Middle"
        Me.UltraLabel12.Appearance = Appearance122
        Me.UltraLabel12.Location = New System.Drawing.Point(14, 319)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(594, 20)
        Me.UltraLabel12.TabIndex = 0
        Me.UltraLabel12.Text = "Услуги со карактер на материјални трошоци"
        '
        'UltraLabel29
        '
        Appearance123.TextHAlignAsString = "Left"
        Appearance123.TextVAlignAsString = "Middle"
        Me.UltraLabel29.Appearance = Appearance123
        Me.UltraLabel29.Location = New System.Drawing.Point(790, 163)
        Me.UltraLabel29.Name = "UltraLabel29"
        Me.UltraLabel29.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel29.TabIndex = 0
        Me.UltraLabel29.Text = "205"
        '
        'UltraLabel5
        '
        Appearance124.TextHAlignAsString = "Left"
        Appearance124.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance124
        Me.UltraLabel5.Location = New System.Drawing.Point(12, 137)
    End Sub
End Class
