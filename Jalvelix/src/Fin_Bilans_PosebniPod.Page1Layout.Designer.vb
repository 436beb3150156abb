Partial Class Fin_Bilans_PosebniPod
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance721 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance722 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance723 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance724 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance725 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance726 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance727 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance728 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance729 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance730 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance731 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance732 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance733 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance734 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance735 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance736 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance737 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance738 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance739 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance740 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance741 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance742 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance743 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance744 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance745 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance746 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance747 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance748 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance685 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance686 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance687 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance688 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance689 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        CType(Me.pp729, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp728, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp727, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp726, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp725, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp724, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp723, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.pp764, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp763, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp762, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp761, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp756, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp760, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp755, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp759, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp754, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp758, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp753, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp757, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp752, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp751, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp750, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp749, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp748, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp747, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp746, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp745, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp744, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.pp771, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp770, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp769, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp768, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp767, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp766, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp765, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.UltraTabControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl4.SuspendLayout()
        CType(Me.UltraFormManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl15
        '
        Me.UltraTabPageControl15.Controls.Add(Me.pp619)
        Me.UltraTabPageControl15.Controls.Add(Me.pp618)
        Me.UltraTabPageControl15.Controls.Add(Me.pp617)
        Me.UltraTabPageControl15.Controls.Add(Me.pp612)
        Me.UltraTabPageControl15.Controls.Add(Me.pp616)
        Me.UltraTabPageControl15.Controls.Add(Me.pp611)
        Me.UltraTabPageControl15.Controls.Add(Me.pp615)
        Me.UltraTabPageControl15.Controls.Add(Me.pp610)
        Me.UltraTabPageControl15.Controls.Add(Me.pp614)
        Me.UltraTabPageControl15.Controls.Add(Me.pp609)
        Me.UltraTabPageControl15.Controls.Add(Me.pp613)
        Me.UltraTabPageControl15.Controls.Add(Me.pp608)
        Me.UltraTabPageControl15.Controls.Add(Me.pp607)
        Me.UltraTabPageControl15.Controls.Add(Me.pp606)
        Me.UltraTabPageControl15.Controls.Add(Me.pp605)
        Me.UltraTabPageControl15.Controls.Add(Me.pp604)
        Me.UltraTabPageControl15.Controls.Add(Me.pp603)
        Me.UltraTabPageControl15.Controls.Add(Me.pp602)
        Me.UltraTabPageControl15.Controls.Add(Me.pp601)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel22)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel399)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel400)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel21)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel401)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel402)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel20)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel403)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel404)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel405)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel406)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel407)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel408)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel17)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel409)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel410)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel16)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel411)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel412)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel15)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel413)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel414)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel416)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel12)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel417)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel418)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel11)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel419)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel10)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel421)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel422)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel9)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel423)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel424)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel8)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel425)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel426)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel427)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel7)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel428)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel429)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel430)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel431)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel5)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel432)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel433)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel434)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel4)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel435)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel436)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel3)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel437)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel2)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel439)
        Me.UltraTabPageControl15.Controls.Add(Me.UltraLabel440)
        Me.UltraTabPageControl15.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl15.Name = "UltraTabPageControl15"
        Me.UltraTabPageControl15.Size = New System.Drawing.Size(976, 582)
        '
        'pp619
        '
        Me.pp619.Location = New System.Drawing.Point(821, 541)
        Me.pp619.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp619.Name = "pp619"
        Me.pp619.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp619.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp619.Size = New System.Drawing.Size(152, 21)
        Me.pp619.TabIndex = 239
        '
        'pp618
        '
        Me.pp618.Location = New System.Drawing.Point(821, 514)
        Me.pp618.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp618.Name = "pp618"
        Me.pp618.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp618.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp618.Size = New System.Drawing.Size(152, 21)
        Me.pp618.TabIndex = 238
        '
        'pp617
        '
        Me.pp617.Location = New System.Drawing.Point(821, 487)
        Me.pp617.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp617.Name = "pp617"
        Me.pp617.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp617.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp617.Size = New System.Drawing.Size(152, 21)
        Me.pp617.TabIndex = 240
        '
        'pp612
        '
        Me.pp612.Location = New System.Drawing.Point(821, 357)
        Me.pp612.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp612.Name = "pp612"
        Me.pp612.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp612.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp612.Size = New System.Drawing.Size(152, 21)
        Me.pp612.TabIndex = 242
        '
        'pp616
        '
        Me.pp616.Location = New System.Drawing.Point(821, 460)
        Me.pp616.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp616.Name = "pp616"
        Me.pp616.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp616.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp616.Size = New System.Drawing.Size(152, 21)
        Me.pp616.TabIndex = 241
        '
        'pp611
        '
        Me.pp611.Location = New System.Drawing.Point(821, 330)
        Me.pp611.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp611.Name = "pp611"
        Me.pp611.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp611.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp611.Size = New System.Drawing.Size(152, 21)
        Me.pp611.TabIndex = 234
        '
        'pp615
        '
        Me.pp615.Location = New System.Drawing.Point(821, 435)
        Me.pp615.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp615.Name = "pp615"
        Me.pp615.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp615.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp615.Size = New System.Drawing.Size(152, 21)
        Me.pp615.TabIndex = 233
        '
        'pp610
        '
        Me.pp610.Location = New System.Drawing.Point(821, 305)
        Me.pp610.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp610.Name = "pp610"
        Me.pp610.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp610.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp610.Size = New System.Drawing.Size(152, 21)
        Me.pp610.TabIndex = 235
        '
        'pp614
        '
        Me.pp614.Location = New System.Drawing.Point(821, 409)
        Me.pp614.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp614.Name = "pp614"
        Me.pp614.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp614.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp614.Size = New System.Drawing.Size(152, 21)
        Me.pp614.TabIndex = 237
        '
        'pp609
        '
        Me.pp609.Location = New System.Drawing.Point(821, 279)
        Me.pp609.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp609.Name = "pp609"
        Me.pp609.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp609.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp609.Size = New System.Drawing.Size(152, 21)
        Me.pp609.TabIndex = 236
        '
        'pp613
        '
        Me.pp613.Location = New System.Drawing.Point(821, 383)
        Me.pp613.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp613.Name = "pp613"
        Me.pp613.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp613.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp613.Size = New System.Drawing.Size(152, 21)
        Me.pp613.TabIndex = 250
        '
        'pp608
        '
        Me.pp608.Location = New System.Drawing.Point(821, 253)
        Me.pp608.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp608.Name = "pp608"
        Me.pp608.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp608.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp608.Size = New System.Drawing.Size(152, 21)
        Me.pp608.TabIndex = 249
        '
        'pp607
        '
        Me.pp607.Location = New System.Drawing.Point(821, 227)
        Me.pp607.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp607.Name = "pp607"
        Me.pp607.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp607.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp607.Size = New System.Drawing.Size(152, 21)
        Me.pp607.TabIndex = 251
        '
        'pp606
        '
        Me.pp606.Location = New System.Drawing.Point(821, 201)
        Me.pp606.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp606.Name = "pp606"
        Me.pp606.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp606.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp606.Size = New System.Drawing.Size(152, 21)
        Me.pp606.TabIndex = 253
        '
        'pp605
        '
        Me.pp605.Location = New System.Drawing.Point(821, 175)
        Me.pp605.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp605.Name = "pp605"
        Me.pp605.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp605.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp605.Size = New System.Drawing.Size(152, 21)
        Me.pp605.TabIndex = 252
        '
        'pp604
        '
        Me.pp604.Location = New System.Drawing.Point(821, 123)
        Me.pp604.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp604.Name = "pp604"
        Me.pp604.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp604.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp604.Size = New System.Drawing.Size(152, 21)
        Me.pp604.TabIndex = 244
        '
        'pp603
        '
        Me.pp603.Location = New System.Drawing.Point(821, 97)
        Me.pp603.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp603.Name = "pp603"
        Me.pp603.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp603.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp603.Size = New System.Drawing.Size(152, 21)
        Me.pp603.TabIndex = 243
        '
        'pp602
        '
        Me.pp602.Location = New System.Drawing.Point(821, 71)
        Me.pp602.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp602.Name = "pp602"
        Me.pp602.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp602.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp602.Size = New System.Drawing.Size(152, 21)
        Me.pp602.TabIndex = 245
        '
        'pp601
        '
        Me.pp601.Location = New System.Drawing.Point(821, 45)
        Me.pp601.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.pp601.Name = "pp601"
        Me.pp601.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pp601.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pp601.Size = New System.Drawing.Size(152, 21)
        Me.pp601.TabIndex = 247
        '
        'UltraLabel22
        '
        Appearance721.TextHAlignAsString = "Left"
        Appearance721.TextVAlignAsString = "Middle"
        Me.UltraLabel22.Appearance = Appearance721
        Me.UltraLabel22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel22.Location = New System.Drawing.Point(617, 542)
        Me.UltraLabel22.Name = "UltraLabel22"
        Me.UltraLabel22.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel22.TabIndex = 226
        Me.UltraLabel22.Text = "0093xx"
        '
        'UltraLabel399
        '
        Appearance722.TextHAlignAsString = "Left"
        Appearance722.TextVAlignAsString = "Middle"
        Me.UltraLabel399.Appearance = Appearance722
        Me.UltraLabel399.Location = New System.Drawing.Point(4, 542)
        Me.UltraLabel399.Name = "UltraLabel399"
        Me.UltraLabel399.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel399.TabIndex = 226
        Me.UltraLabel399.Text = " Акумулирана амортизација на набавени бази на податоци"
        '
        'UltraLabel400
        '
        Appearance723.TextHAlignAsString = "Left"
        Appearance723.TextVAlignAsString = "Middle"
        Me.UltraLabel400.Appearance = Appearance723
        Me.UltraLabel400.Location = New System.Drawing.Point(778, 541)
        Me.UltraLabel400.Name = "UltraLabel400"
        Me.UltraLabel400.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel400.TabIndex = 224
        Me.UltraLabel400.Text = "619"
        '
        'UltraLabel21
        '
        Appearance724.TextHAlignAsString = "Left"
        Appearance724.TextVAlignAsString = "Middle"
        Me.UltraLabel21.Appearance = Appearance724
        Me.UltraLabel21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel21.Location = New System.Drawing.Point(617, 515)
        Me.UltraLabel21.Name = "UltraLabel21"
        Me.UltraLabel21.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel21.TabIndex = 222
        Me.UltraLabel21.Text = "0083xx"
        '
        'UltraLabel401
        '
        Appearance725.TextHAlignAsString = "Left"
        Appearance725.TextVAlignAsString = "Middle"
        Me.UltraLabel401.Appearance = Appearance725
        Me.UltraLabel401.Location = New System.Drawing.Point(4, 515)
        Me.UltraLabel401.Name = "UltraLabel401"
        Me.UltraLabel401.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel401.TabIndex = 222
        Me.UltraLabel401.Text = " Вредносно усогласување на набавени бази на податоци"
        '
        'UltraLabel402
        '
        Appearance726.TextHAlignAsString = "Left"
        Appearance726.TextVAlignAsString = "Middle"
        Me.UltraLabel402.Appearance = Appearance726
        Me.UltraLabel402.Location = New System.Drawing.Point(778, 514)
        Me.UltraLabel402.Name = "UltraLabel402"
        Me.UltraLabel402.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel402.TabIndex = 223
        Me.UltraLabel402.Text = "618"
        '
        'UltraLabel20
        '
        Appearance727.TextHAlignAsString = "Left"
        Appearance727.TextVAlignAsString = "Middle"
        Me.UltraLabel20.Appearance = Appearance727
        Me.UltraLabel20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel20.Location = New System.Drawing.Point(617, 488)
        Me.UltraLabel20.Name = "UltraLabel20"
        Me.UltraLabel20.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel20.TabIndex = 227
        Me.UltraLabel20.Text = "0033xx"
        '
        'UltraLabel403
        '
        Appearance728.TextHAlignAsString = "Left"
        Appearance728.TextVAlignAsString = "Middle"
        Me.UltraLabel403.Appearance = Appearance728
        Me.UltraLabel403.Location = New System.Drawing.Point(4, 488)
        Me.UltraLabel403.Name = "UltraLabel403"
        Me.UltraLabel403.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel403.TabIndex = 227
        Me.UltraLabel403.Text = " Набавна врeдност на купени бази на податоци"
        '
        'UltraLabel404
        '
        Appearance729.TextHAlignAsString = "Left"
        Appearance729.TextVAlignAsString = "Middle"
        Me.UltraLabel404.Appearance = Appearance729
        Me.UltraLabel404.Location = New System.Drawing.Point(778, 488)
        Me.UltraLabel404.Name = "UltraLabel404"
        Me.UltraLabel404.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel404.TabIndex = 231
        Me.UltraLabel404.Text = "617"
        '
        'UltraLabel405
        '
        Appearance730.TextHAlignAsString = "Left"
        Appearance730.TextVAlignAsString = "Middle"
        Me.UltraLabel405.Appearance = Appearance730
        Me.UltraLabel405.Location = New System.Drawing.Point(4, 462)
        Me.UltraLabel405.Name = "UltraLabel405"
        Me.UltraLabel405.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel405.TabIndex = 232
        Me.UltraLabel405.Text = " Сегашна вредност на компјутерскиот софтвер  развиен за сопствена употреба"
        '
        'UltraLabel406
        '
        Appearance731.TextHAlignAsString = "Left"
        Appearance731.TextVAlignAsString = "Middle"
        Me.UltraLabel406.Appearance = Appearance731
        Me.UltraLabel406.Location = New System.Drawing.Point(780, 384)
        Me.UltraLabel406.Name = "UltraLabel406"
        Me.UltraLabel406.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel406.TabIndex = 230
        Me.UltraLabel406.Text = "613"
        '
        'UltraLabel407
        '
        Appearance732.TextHAlignAsString = "Left"
        Appearance732.TextVAlignAsString = "Middle"
        Me.UltraLabel407.Appearance = Appearance732
        Me.UltraLabel407.Location = New System.Drawing.Point(6, 358)
        Me.UltraLabel407.Name = "UltraLabel407"
        Me.UltraLabel407.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel407.TabIndex = 228
        Me.UltraLabel407.Text = " Сегашна вредност на софтвер со лиценца"
        '
        'UltraLabel408
        '
        Appearance733.TextHAlignAsString = "Left"
        Appearance733.TextVAlignAsString = "Middle"
        Me.UltraLabel408.Appearance = Appearance733
        Me.UltraLabel408.Location = New System.Drawing.Point(778, 202)
        Me.UltraLabel408.Name = "UltraLabel408"
        Me.UltraLabel408.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel408.TabIndex = 229
        Me.UltraLabel408.Text = "606"
        '
        'UltraLabel17
        '
        Appearance734.TextHAlignAsString = "Left"
        Appearance734.TextVAlignAsString = "Middle"
        Me.UltraLabel17.Appearance = Appearance734
        Me.UltraLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel17.Location = New System.Drawing.Point(617, 176)
        Me.UltraLabel17.Name = "UltraLabel17"
        Me.UltraLabel17.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel17.TabIndex = 225
        Me.UltraLabel17.Text = "0004xx"
        '
        'UltraLabel409
        '
        Appearance735.TextHAlignAsString = "Left"
        Appearance735.TextVAlignAsString = "Middle"
        Me.UltraLabel409.Appearance = Appearance735
        Me.UltraLabel409.Location = New System.Drawing.Point(4, 176)
        Me.UltraLabel409.Name = "UltraLabel409"
        Me.UltraLabel409.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel409.TabIndex = 225
        Me.UltraLabel409.Text = " Амортизација на патенти и лиценци  користени при развојот на интерен проект"
        '
        'UltraLabel410
        '
        Appearance736.TextHAlignAsString = "Left"
        Appearance736.TextVAlignAsString = "Middle"
        Me.UltraLabel410.Appearance = Appearance736
        Me.UltraLabel410.Location = New System.Drawing.Point(778, 462)
        Me.UltraLabel410.Name = "UltraLabel410"
        Me.UltraLabel410.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel410.TabIndex = 200
        Me.UltraLabel410.Text = "616"
        '
        'UltraLabel16
        '
        Appearance737.TextHAlignAsString = "Left"
        Appearance737.TextVAlignAsString = "Middle"
        Me.UltraLabel16.Appearance = Appearance737
        Me.UltraLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel16.Location = New System.Drawing.Point(617, 436)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel16.TabIndex = 199
        Me.UltraLabel16.Text = "0092xx"
        '
        'UltraLabel411
        '
        Appearance738.TextHAlignAsString = "Left"
        Appearance738.TextVAlignAsString = "Middle"
        Me.UltraLabel411.Appearance = Appearance738
        Me.UltraLabel411.Location = New System.Drawing.Point(4, 436)
        Me.UltraLabel411.Name = "UltraLabel411"
        Me.UltraLabel411.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel411.TabIndex = 199
        Me.UltraLabel411.Text = " Акумулирана амортизација на компјутерскиот софтвер  развиен за сопствена употреб" & _
            "а"
        '
        'UltraLabel412
        '
        Appearance739.TextHAlignAsString = "Left"
        Appearance739.TextVAlignAsString = "Middle"
        Me.UltraLabel412.Appearance = Appearance739
        Me.UltraLabel412.Location = New System.Drawing.Point(780, 358)
        Me.UltraLabel412.Name = "UltraLabel412"
        Me.UltraLabel412.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel412.TabIndex = 202
        Me.UltraLabel412.Text = "612"
        '
        'UltraLabel15
        '
        Appearance740.TextHAlignAsString = "Left"
        Appearance740.TextVAlignAsString = "Middle"
        Me.UltraLabel15.Appearance = Appearance740
        Me.UltraLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel15.Location = New System.Drawing.Point(619, 332)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel15.TabIndex = 205
        Me.UltraLabel15.Text = "0091xx"
        '
        'UltraLabel413
        '
        Appearance741.TextHAlignAsString = "Left"
        Appearance741.TextVAlignAsString = "Middle"
        Me.UltraLabel413.Appearance = Appearance741
        Me.UltraLabel413.Location = New System.Drawing.Point(6, 332)
        Me.UltraLabel413.Name = "UltraLabel413"
        Me.UltraLabel413.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel413.TabIndex = 205
        Me.UltraLabel413.Text = " Акумулирана амортизација на софтвер со лиценца"
        '
        'UltraLabel414
        '
        Appearance742.TextHAlignAsString = "Left"
        Appearance742.TextVAlignAsString = "Middle"
        Me.UltraLabel414.Appearance = Appearance742
        Me.UltraLabel414.Location = New System.Drawing.Point(778, 176)
        Me.UltraLabel414.Name = "UltraLabel414"
        Me.UltraLabel414.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel414.TabIndex = 204
        Me.UltraLabel414.Text = "605"
        '
        'UltraLabel416
        '
        Appearance743.TextHAlignAsString = "Left"
        Appearance743.TextVAlignAsString = "Middle"
        Me.UltraLabel416.Appearance = Appearance743
        Me.UltraLabel416.Location = New System.Drawing.Point(778, 436)
        Me.UltraLabel416.Name = "UltraLabel416"
        Me.UltraLabel416.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel416.TabIndex = 198
        Me.UltraLabel416.Text = "615"
        '
        'UltraLabel12
        '
        Appearance744.TextHAlignAsString = "Left"
        Appearance744.TextVAlignAsString = "Middle"
        Me.UltraLabel12.Appearance = Appearance744
        Me.UltraLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel12.Location = New System.Drawing.Point(617, 410)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel12.TabIndex = 193
        Me.UltraLabel12.Text = "0082xx"
        '
        'UltraLabel417
        '
        Appearance745.TextHAlignAsString = "Left"
        Appearance745.TextVAlignAsString = "Middle"
        Me.UltraLabel417.Appearance = Appearance745
        Me.UltraLabel417.Location = New System.Drawing.Point(4, 410)
        Me.UltraLabel417.Name = "UltraLabel417"
        Me.UltraLabel417.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel417.TabIndex = 193
        Me.UltraLabel417.Text = "  Вредносно усогласување на компјутерскиот софтвер развиен за сопствена употреба"
        '
        'UltraLabel418
        '
        Appearance746.TextHAlignAsString = "Left"
        Appearance746.TextVAlignAsString = "Middle"
        Me.UltraLabel418.Appearance = Appearance746
        Me.UltraLabel418.Location = New System.Drawing.Point(780, 332)
        Me.UltraLabel418.Name = "UltraLabel418"
        Me.UltraLabel418.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel418.TabIndex = 192
        Me.UltraLabel418.Text = "611"
        '
        'UltraLabel11
        '
        Appearance747.TextHAlignAsString = "Left"
        Appearance747.TextVAlignAsString = "Middle"
        Me.UltraLabel11.Appearance = Appearance747
        Me.UltraLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel11.Location = New System.Drawing.Point(619, 306)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel11.TabIndex = 191
        Me.UltraLabel11.Text = "0081xx"
        '
        'UltraLabel419
        '
        Appearance748.TextHAlignAsString = "Left"
        Appearance748.TextVAlignAsString = "Middle"
        Me.UltraLabel419.Appearance = Appearance748
        Me.UltraLabel419.Location = New System.Drawing.Point(6, 306)
        Me.UltraLabel419.Name = "UltraLabel419"
        Me.UltraLabel419.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel419.TabIndex = 191
        Me.UltraLabel419.Text = " Вредносно усогласување на софтвер со лиценца"
        '
        'UltraLabel10
        '
        Appearance685.TextHAlignAsString = "Left"
        Appearance685.TextVAlignAsString = "Middle"
        Me.UltraLabel10.Appearance = Appearance685
        Me.UltraLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel10.Location = New System.Drawing.Point(617, 124)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel10.TabIndex = 197
        Me.UltraLabel10.Text = "0003xx"
        '
        'UltraLabel421
        '
        Appearance686.TextHAlignAsString = "Left"
        Appearance686.TextVAlignAsString = "Middle"
        Me.UltraLabel421.Appearance = Appearance686
        Me.UltraLabel421.Location = New System.Drawing.Point(4, 124)
        Me.UltraLabel421.Name = "UltraLabel421"
        Me.UltraLabel421.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel421.TabIndex = 197
        Me.UltraLabel421.Text = " Амортизација на недвижности, постројки и опрема користени при  развојот на интер" & _
            "ен проект"
        '
        'UltraLabel422
        '
        Appearance687.TextHAlignAsString = "Left"
        Appearance687.TextVAlignAsString = "Middle"
        Me.UltraLabel422.Appearance = Appearance687
        Me.UltraLabel422.Location = New System.Drawing.Point(778, 410)
        Me.UltraLabel422.Name = "UltraLabel422"
        Me.UltraLabel422.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel422.TabIndex = 196
        Me.UltraLabel422.Text = "614"
        '
        'UltraLabel9
        '
        Appearance688.TextHAlignAsString = "Left"
        Appearance688.TextVAlignAsString = "Middle"
        Me.UltraLabel9.Appearance = Appearance688
        Me.UltraLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel9.Location = New System.Drawing.Point(617, 384)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel9.TabIndex = 195
        Me.UltraLabel9.Text = "0032xx"
        '
        'UltraLabel423
        '
        Appearance689.TextHAlignAsString = "Left"
        Appearance689.TextVAlignAsString = "Middle"
        Me.UltraLabel423.Appearance = Appearance689
        Me.UltraLabel423.Location = New System.Drawing.Point(4, 384)
        Me.UltraLabel423.Name = "UltraLabel423"
        Me.UltraLabel423.Size = New System.Drawing.Size(607, 20)
        Me.UltraLabel423.TabIndex = 195
        Me.UltraLabel423.Text = " Набавна вредност на компјутерскиот софтвер  развиен за сопствена употреба"
    End Sub
End Class
