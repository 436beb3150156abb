Partial Class Fin_Bilans_Formulari
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart19()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance

        With pbs098
            .Location = New System.Drawing.Point(627, 372)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "pbs098"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 13
        End With
        With bs098
            .Location = New System.Drawing.Point(832, 372)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "bs098"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 34
        End With
        With pbs102
            .Location = New System.Drawing.Point(627, 475)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "pbs102"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 17
        End With
        With bs102
            .Location = New System.Drawing.Point(832, 475)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "bs102"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 38
        End With
        With pbs097
            .Location = New System.Drawing.Point(627, 345)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "pbs097"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 12
        End With
        With bs097
            .Location = New System.Drawing.Point(832, 345)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "bs097"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 33
        End With
        With pbs101
            .Location = New System.Drawing.Point(627, 450)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "pbs101"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 16
        End With
        With bs101
            .Location = New System.Drawing.Point(832, 450)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "bs101"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 37
        End With
        With pbs096
            .Location = New System.Drawing.Point(627, 320)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "pbs096"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 11
        End With
        With bs096
            .Location = New System.Drawing.Point(832, 320)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "bs096"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 32
        End With
        With pbs100
            .Location = New System.Drawing.Point(627, 424)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "pbs100"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 15
        End With
        With bs100
            .Location = New System.Drawing.Point(832, 424)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "bs100"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 36
        End With
        With pbs095
            .Location = New System.Drawing.Point(627, 294)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "pbs095"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 10
        End With
        With bs095
            .Location = New System.Drawing.Point(832, 294)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "bs095"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 31
        End With
        With pbs099
            .Location = New System.Drawing.Point(627, 398)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "pbs099"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 14
        End With
        With bs099
            .Location = New System.Drawing.Point(832, 398)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "bs099"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 35
        End With
        With pbs094
            .Location = New System.Drawing.Point(627, 268)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "pbs094"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 9
        End With
        With bs094
            .Location = New System.Drawing.Point(832, 268)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "bs094"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 30
        End With
        With pbs093
            .Location = New System.Drawing.Point(627, 242)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "pbs093"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 8
        End With
        With bs093
            .Location = New System.Drawing.Point(832, 242)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "bs093"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 29
        End With
        With pbs092
            .Location = New System.Drawing.Point(627, 216)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "pbs092"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 7
        End With
        With bs092
            .Location = New System.Drawing.Point(832, 216)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "bs092"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 28
        End With
        With pbs091
            .Location = New System.Drawing.Point(627, 190)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "pbs091"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 6
        End With
        With bs091
            .Location = New System.Drawing.Point(832, 190)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "bs091"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 27
        End With
        With pbs090
            .Location = New System.Drawing.Point(627, 164)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "pbs090"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 5
        End With
        With bs090
            .Location = New System.Drawing.Point(832, 164)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "bs090"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 26
        End With
        With pbs089
            .Location = New System.Drawing.Point(627, 138)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "pbs089"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 4
        End With
        With bs089
            .Location = New System.Drawing.Point(832, 138)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "bs089"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 25
        End With
        With pbs088
            .Location = New System.Drawing.Point(627, 112)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "pbs088"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 3
        End With
        With bs088
            .Location = New System.Drawing.Point(832, 112)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "bs088"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 24
        End With
        With pbs087
            .Location = New System.Drawing.Point(627, 86)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "pbs087"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 2
        End With
        With bs087
            .Location = New System.Drawing.Point(832, 86)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "bs087"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 23
        End With
        With pbs086
            .Location = New System.Drawing.Point(627, 60)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "pbs086"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 1
        End With
        With bs086
            .Location = New System.Drawing.Point(832, 60)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "bs086"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 22
        End With
        Appearance56.TextHAlignAsString = "Left"
        Appearance56.TextVAlignAsString = "Middle"
        UltraLabel357.Appearance = Appearance56
        UltraLabel357.Location = New System.Drawing.Point(15, 557)
        UltraLabel357.Name = "UltraLabel357"
        UltraLabel357.Size = New System.Drawing.Size(606, 20)
        UltraLabel357.TabIndex = 226
        UltraLabel357.Text = " Обврски по хартии од вредност"
        With pbs085
            .Location = New System.Drawing.Point(627, 35)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "pbs085"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 0
        End With
        With bs085
            .Location = New System.Drawing.Point(832, 35)
            .MaskInput = "-nnn,nnn,nnn,nnn"
            .Name = "bs085"
            .NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
            .PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
            .Size = New System.Drawing.Size(152, 21)
            .TabIndex = 21
        End With
        Appearance57.TextHAlignAsString = "Left"
        Appearance57.TextVAlignAsString = "Middle"
        UltraLabel358.Appearance = Appearance57
        UltraLabel358.Location = New System.Drawing.Point(789, 556)
        UltraLabel358.Name = "UltraLabel358"
        UltraLabel358.Size = New System.Drawing.Size(35, 20)
        UltraLabel358.TabIndex = 224
        UltraLabel358.Text = "105"
        Appearance58.TextHAlignAsString = "Left"
        Appearance58.TextVAlignAsString = "Middle"
        UltraLabel359.Appearance = Appearance58
        UltraLabel359.Location = New System.Drawing.Point(15, 530)
        UltraLabel359.Name = "UltraLabel359"
        UltraLabel359.Size = New System.Drawing.Size(606, 20)
        UltraLabel359.TabIndex = 222
        UltraLabel359.Text = " Обврски по заеми и кредити "
        Appearance59.TextHAlignAsString = "Left"
        Appearance59.TextVAlignAsString = "Middle"
        UltraLabel360.Appearance = Appearance59
        UltraLabel360.Location = New System.Drawing.Point(789, 529)
        UltraLabel360.Name = "UltraLabel360"
        UltraLabel360.Size = New System.Drawing.Size(35, 20)
        UltraLabel360.TabIndex = 223
        UltraLabel360.Text = "104"
        Appearance60.TextHAlignAsString = "Left"
        Appearance60.TextVAlignAsString = "Middle"
        UltraLabel361.Appearance = Appearance60
        UltraLabel361.Location = New System.Drawing.Point(15, 503)
        UltraLabel361.Name = "UltraLabel361"
        UltraLabel361.Size = New System.Drawing.Size(606, 20)
        UltraLabel361.TabIndex = 227
        UltraLabel361.Text = " Обврски по заеми и кредити спрема поврзани друштва "
        Appearance61.TextHAlignAsString = "Left"
        Appearance61.TextVAlignAsString = "Middle"
        UltraLabel362.Appearance = Appearance61
        UltraLabel362.Location = New System.Drawing.Point(789, 503)
        UltraLabel362.Name = "UltraLabel362"
        UltraLabel362.Size = New System.Drawing.Size(35, 20)
        UltraLabel362.TabIndex = 231
        UltraLabel362.Text = "103"
        Appearance62.TextHAlignAsString = "Left"
        Appearance62.TextVAlignAsString = "Middle"
        UltraLabel363.Appearance = Appearance62
        UltraLabel363.Location = New System.Drawing.Point(15, 477)
        UltraLabel363.Name = "UltraLabel363"
        UltraLabel363.Size = New System.Drawing.Size(606, 20)
        UltraLabel363.TabIndex = 232
        UltraLabel363.Text = " Краткорочни резервирања за ризици и трошоци"
        Appearance63.TextHAlignAsString = "Left"
        Appearance63.TextVAlignAsString = "Middle"
        UltraLabel364.Appearance = Appearance63
        UltraLabel364.Location = New System.Drawing.Point(791, 399)
        UltraLabel364.Name = "UltraLabel364"
        UltraLabel364.Size = New System.Drawing.Size(35, 20)
        UltraLabel364.TabIndex = 230
        UltraLabel364.Text = "099"
        Appearance64.TextHAlignAsString = "Left"
        Appearance64.TextVAlignAsString = "Middle"
        UltraLabel365.Appearance = Appearance64
        UltraLabel365.Location = New System.Drawing.Point(17, 373)
        UltraLabel365.Name = "UltraLabel365"
        UltraLabel365.Size = New System.Drawing.Size(606, 20)
        UltraLabel365.TabIndex = 228
        UltraLabel365.Text = " Обврски за аванси, депозити и кауции "
        Appearance65.TextHAlignAsString = "Left"
        Appearance65.TextVAlignAsString = "Middle"
        UltraLabel366.Appearance = Appearance65
        UltraLabel366.Location = New System.Drawing.Point(789, 217)
        UltraLabel366.Name = "UltraLabel366"
        UltraLabel366.Size = New System.Drawing.Size(35, 20)
        UltraLabel366.TabIndex = 229
        UltraLabel366.Text = "092"
        Appearance66.TextHAlignAsString = "Left"
        Appearance66.TextVAlignAsString = "Middle"
        UltraLabel367.Appearance = Appearance66
        UltraLabel367.Location = New System.Drawing.Point(15, 191)
        UltraLabel367.Name = "UltraLabel367"
        UltraLabel367.Size = New System.Drawing.Size(606, 20)
        UltraLabel367.TabIndex = 225
        UltraLabel367.Text = " Обврски по хартии од вредност"
        Appearance67.TextHAlignAsString = "Left"
        Appearance67.TextVAlignAsString = "Middle"
        UltraLabel368.Appearance = Appearance67
        UltraLabel368.Location = New System.Drawing.Point(789, 477)
        UltraLabel368.Name = "UltraLabel368"
        UltraLabel368.Size = New System.Drawing.Size(35, 20)
        UltraLabel368.TabIndex = 200
        UltraLabel368.Text = "102"
        Appearance68.TextHAlignAsString = "Left"
        Appearance68.TextVAlignAsString = "Middle"
        UltraLabel369.Appearance = Appearance68
        UltraLabel369.Location = New System.Drawing.Point(15, 451)
        UltraLabel369.Name = "UltraLabel369"
        UltraLabel369.Size = New System.Drawing.Size(606, 20)
        UltraLabel369.TabIndex = 199
        UltraLabel369.Text = " Тековни даночни обврски "
        Appearance69.TextHAlignAsString = "Left"
        Appearance69.TextVAlignAsString = "Middle"
        UltraLabel370.Appearance = Appearance69
        UltraLabel370.Location = New System.Drawing.Point(791, 373)
        UltraLabel370.Name = "UltraLabel370"
        UltraLabel370.Size = New System.Drawing.Size(35, 20)
        UltraLabel370.TabIndex = 202
        UltraLabel370.Text = "098"
        Appearance70.TextHAlignAsString = "Left"
        Appearance70.TextVAlignAsString = "Middle"
        UltraLabel371.Appearance = Appearance70
        UltraLabel371.Location = New System.Drawing.Point(17, 347)
        UltraLabel371.Name = "UltraLabel371"
        UltraLabel371.Size = New System.Drawing.Size(606, 20)
        UltraLabel371.TabIndex = 205
        UltraLabel371.Text = " Обврски спрема добавувачи "
        Appearance71.TextHAlignAsString = "Left"
        Appearance71.TextVAlignAsString = "Middle"
        UltraLabel372.Appearance = Appearance71
        UltraLabel372.Location = New System.Drawing.Point(789, 191)
        UltraLabel372.Name = "UltraLabel372"
        UltraLabel372.Size = New System.Drawing.Size(35, 20)
        UltraLabel372.TabIndex = 204
        UltraLabel372.Text = "091"
        Appearance72.TextHAlignAsString = "Left"
        Appearance72.TextVAlignAsString = "Middle"
        UltraLabel373.Appearance = Appearance72
        UltraLabel373.Location = New System.Drawing.Point(15, 165)
        UltraLabel373.Name = "UltraLabel373"
        UltraLabel373.Size = New System.Drawing.Size(606, 20)
        UltraLabel373.TabIndex = 203
        UltraLabel373.Text = " Обврски по заеми и кредити "
        Appearance73.TextHAlignAsString = "Left"
        Appearance73.TextVAlignAsString = "Middle"
        UltraLabel374.Appearance = Appearance73
        UltraLabel374.Location = New System.Drawing.Point(789, 451)
        UltraLabel374.Name = "UltraLabel374"
        UltraLabel374.Size = New System.Drawing.Size(35, 20)
        UltraLabel374.TabIndex = 198
        UltraLabel374.Text = "101"
        Appearance74.TextHAlignAsString = "Left"
        Appearance74.TextVAlignAsString = "Middle"
        UltraLabel375.Appearance = Appearance74
        UltraLabel375.Location = New System.Drawing.Point(15, 425)
        UltraLabel375.Name = "UltraLabel375"
        UltraLabel375.Size = New System.Drawing.Size(606, 20)
        UltraLabel375.TabIndex = 193
        UltraLabel375.Text = " Обврски кон вработените"
        Appearance75.TextHAlignAsString = "Left"
        Appearance75.TextVAlignAsString = "Middle"
        UltraLabel376.Appearance = Appearance75
        UltraLabel376.Location = New System.Drawing.Point(791, 347)
        UltraLabel376.Name = "UltraLabel376"
        UltraLabel376.Size = New System.Drawing.Size(35, 20)
        UltraLabel376.TabIndex = 192
        UltraLabel376.Text = "097"
        Appearance76.TextHAlignAsString = "Left"
        Appearance76.TextVAlignAsString = "Middle"
        UltraLabel377.Appearance = Appearance76
        UltraLabel377.Location = New System.Drawing.Point(17, 321)
        UltraLabel377.Name = "UltraLabel377"
        UltraLabel377.Size = New System.Drawing.Size(606, 20)
        UltraLabel377.TabIndex = 191
        UltraLabel377.Text = " Обврски спрема поврзани друштва"
        Appearance77.TextHAlignAsString = "Left"
        Appearance77.TextVAlignAsString = "Middle"
        UltraLabel378.Appearance = Appearance77
        UltraLabel378.Location = New System.Drawing.Point(789, 165)
        UltraLabel378.Name = "UltraLabel378"
        UltraLabel378.Size = New System.Drawing.Size(35, 20)
        UltraLabel378.TabIndex = 194
        UltraLabel378.Text = "090"
        Appearance78.TextHAlignAsString = "Left"
        Appearance78.TextVAlignAsString = "Middle"
        UltraLabel379.Appearance = Appearance78
        UltraLabel379.Location = New System.Drawing.Point(15, 139)
        UltraLabel379.Name = "UltraLabel379"
        UltraLabel379.Size = New System.Drawing.Size(606, 20)
        UltraLabel379.TabIndex = 197
        UltraLabel379.Text = " Обврски по заеми и кредити спрема поврзани друштва"
        Appearance79.TextHAlignAsString = "Left"
        Appearance79.TextVAlignAsString = "Middle"
        UltraLabel380.Appearance = Appearance79
        UltraLabel380.Location = New System.Drawing.Point(789, 425)
        UltraLabel380.Name = "UltraLabel380"
        UltraLabel380.Size = New System.Drawing.Size(35, 20)
        UltraLabel380.TabIndex = 196
        UltraLabel380.Text = "100"
        Appearance80.TextHAlignAsString = "Left"
        Appearance80.TextVAlignAsString = "Middle"
        UltraLabel381.Appearance = Appearance80
        UltraLabel381.Location = New System.Drawing.Point(15, 399)
        UltraLabel381.Name = "UltraLabel381"
        UltraLabel381.Size = New System.Drawing.Size(606, 20)
        UltraLabel381.TabIndex = 195
        UltraLabel381.Text = " Обврски за даноци и придонеси на плата и на надомести на плата"
        Appearance81.TextHAlignAsString = "Left"
        Appearance81.TextVAlignAsString = "Middle"
        UltraLabel382.Appearance = Appearance81
        UltraLabel382.Location = New System.Drawing.Point(791, 321)
        UltraLabel382.Name = "UltraLabel382"
        UltraLabel382.Size = New System.Drawing.Size(35, 20)
        UltraLabel382.TabIndex = 206
        UltraLabel382.Text = "096"
        Appearance82.TextHAlignAsString = "Left"
        Appearance82.TextVAlignAsString = "Middle"
        UltraLabel383.Appearance = Appearance82
        UltraLabel383.Location = New System.Drawing.Point(17, 295)
        UltraLabel383.Name = "UltraLabel383"
        UltraLabel383.Size = New System.Drawing.Size(606, 20)
        UltraLabel383.TabIndex = 217
        UltraLabel383.Text = " IV. КРАТКОРОЧНИ ОБВРСКИ (од 096 до108)"
        Appearance83.TextHAlignAsString = "Left"
        Appearance83.TextVAlignAsString = "Middle"
        UltraLabel384.Appearance = Appearance83
        UltraLabel384.Location = New System.Drawing.Point(789, 138)
        UltraLabel384.Name = "UltraLabel384"
        UltraLabel384.Size = New System.Drawing.Size(35, 20)
        UltraLabel384.TabIndex = 216
        UltraLabel384.Text = "089"
        Appearance84.TextHAlignAsString = "Left"
        Appearance84.TextVAlignAsString = "Middle"
        UltraLabel385.Appearance = Appearance84
        UltraLabel385.Location = New System.Drawing.Point(789, 113)
        UltraLabel385.Name = "UltraLabel385"
        UltraLabel385.Size = New System.Drawing.Size(35, 20)
        UltraLabel385.TabIndex = 215
        UltraLabel385.Text = "088"
        Appearance85.TextHAlignAsString = "Left"
        Appearance85.TextVAlignAsString = "Middle"
        UltraLabel386.Appearance = Appearance85
        UltraLabel386.Location = New System.Drawing.Point(15, 113)
        UltraLabel386.Name = "UltraLabel386"
        UltraLabel386.Size = New System.Drawing.Size(606, 20)
        UltraLabel386.TabIndex = 218
        UltraLabel386.Text = " Обврски за аванси, депозити и кауции "
        Appearance86.TextHAlignAsString = "Left"
        Appearance86.TextVAlignAsString = "Middle"
        UltraLabel387.Appearance = Appearance86
        UltraLabel387.Location = New System.Drawing.Point(791, 295)
        UltraLabel387.Name = "UltraLabel387"
        UltraLabel387.Size = New System.Drawing.Size(35, 20)
        UltraLabel387.TabIndex = 221
        UltraLabel387.Text = "095"
        Appearance87.TextHAlignAsString = "Left"
        Appearance87.TextVAlignAsString = "Middle"
        UltraLabel388.Appearance = Appearance87
        UltraLabel388.Location = New System.Drawing.Point(17, 269)
        UltraLabel388.Name = "UltraLabel388"
        UltraLabel388.Size = New System.Drawing.Size(606, 20)
        UltraLabel388.TabIndex = 220
        UltraLabel388.Text = " III.ОДЛОЖЕНИ ДАНОЧНИ ОБВРСКИ"
        Appearance88.TextHAlignAsString = "Left"
        Appearance88.TextVAlignAsString = "Middle"
        UltraLabel389.Appearance = Appearance88
        UltraLabel389.Location = New System.Drawing.Point(789, 87)
        UltraLabel389.Name = "UltraLabel389"
        UltraLabel389.Size = New System.Drawing.Size(35, 20)
        UltraLabel389.TabIndex = 219
        UltraLabel389.Text = "087"
        Appearance89.TextHAlignAsString = "Left"
        Appearance89.TextVAlignAsString = "Middle"
        UltraLabel390.Appearance = Appearance89
        UltraLabel390.Location = New System.Drawing.Point(15, 87)
        UltraLabel390.Name = "UltraLabel390"
        UltraLabel390.Size = New System.Drawing.Size(606, 20)
        UltraLabel390.TabIndex = 214
        UltraLabel390.Text = " Обврски спрема добавувачи "
        Appearance90.TextHAlignAsString = "Left"
        Appearance90.TextVAlignAsString = "Middle"
        UltraLabel391.Appearance = Appearance90
        UltraLabel391.Location = New System.Drawing.Point(791, 269)
        UltraLabel391.Name = "UltraLabel391"
        UltraLabel391.Size = New System.Drawing.Size(35, 20)
        UltraLabel391.TabIndex = 209
        UltraLabel391.Text = "094"
        Appearance91.TextHAlignAsString = "Left"
        Appearance91.TextVAlignAsString = "Middle"
        UltraLabel392.Appearance = Appearance91
        UltraLabel392.Location = New System.Drawing.Point(789, 61)
    End Sub

End Class
