Partial Class Fin_Bilans_DBVP_DB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fin_Bilans_DBVP_DB))
        '
        'UltraTabPageControl5
        '
        Me.UltraTabPageControl5.Controls.Add(Me.d41)
        Me.UltraTabPageControl5.Controls.Add(Me.d40)
        Me.UltraTabPageControl5.Controls.Add(Me.d39)
        Me.UltraTabPageControl5.Controls.Add(Me.d38)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel726)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel747)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel889)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel890)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel891)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel892)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel893)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel894)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel895)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel896)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel897)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel898)
        Me.UltraTabPageControl5.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Size = New System.Drawing.Size(1002, 563)
        '
        'd54
        '
        Me.d54.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d54.Location = New System.Drawing.Point(830, 528)
        Me.d54.MaskInput = "-nnn,nnn,nnn"
        Me.d54.Name = "d54"
        Me.d54.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.d54.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d54.Size = New System.Drawing.Size(158, 24)
        Me.d54.TabIndex = 169
        '
        'UltraLabel903
        '
        Me.UltraLabel903.Location = New System.Drawing.Point(797, 525)
        Me.UltraLabel903.Name = "UltraLabel903"
        Me.UltraLabel903.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel903.TabIndex = 168
        Me.UltraLabel903.Text = "54"
        '
        'UltraLabel904
        '
        Me.UltraLabel904.Location = New System.Drawing.Point(14, 525)
        Me.UltraLabel904.Name = "UltraLabel904"
        Me.UltraLabel904.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel904.TabIndex = 167
        Me.UltraLabel904.Text = "47. Данок кој го платила подружницата во странство за добивката вклучена во прих" & _
    "одите на матичното правно лице во Република Македонија но не повеќе од износот " & _
    "на данокот по пропишаната стапка во ЗДД"
        '
        'd53
        '
        Me.d53.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d53.Location = New System.Drawing.Point(830, 498)
        Me.d53.MaskInput = "-nnn,nnn,nnn"
        Me.d53.Name = "d53"
        Me.d53.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.d53.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d53.Size = New System.Drawing.Size(158, 24)
        Me.d53.TabIndex = 166
        '
        'UltraLabel905
        '
        Me.UltraLabel905.Location = New System.Drawing.Point(797, 495)
        Me.UltraLabel905.Name = "UltraLabel905"
        Me.UltraLabel905.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel905.TabIndex = 165
        Me.UltraLabel905.Text = "53"
        '
        'UltraLabel906
        '
        Me.UltraLabel906.Location = New System.Drawing.Point(14, 495)
        Me.UltraLabel906.Name = "UltraLabel906"
        Me.UltraLabel906.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel906.TabIndex = 164
        Me.UltraLabel906.Text = "46. Износ на данок содржан во оданочени приходи / добивки во странство (withhold" & _
    "ing tax) до пропишаната стапка"
        '
        'd52
        '
        Me.d52.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d52.Location = New System.Drawing.Point(830, 468)
        Me.d52.MaskInput = "-nnn,nnn,nnn"
        Me.d52.Name = "d52"
        Me.d52.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.d52.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d52.Size = New System.Drawing.Size(158, 24)
        Me.d52.TabIndex = 163
        '
        'UltraLabel907
        '
        Me.UltraLabel907.Location = New System.Drawing.Point(797, 465)
        Me.UltraLabel907.Name = "UltraLabel907"
        Me.UltraLabel907.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel907.TabIndex = 162
        Me.UltraLabel907.Text = "52"
        '
        'UltraLabel908
        '
        Me.UltraLabel908.Location = New System.Drawing.Point(14, 465)
        Me.UltraLabel908.Name = "UltraLabel908"
        Me.UltraLabel908.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel908.TabIndex = 161
        Me.UltraLabel908.Text = "45. Намалување на данокот за вредноста на набавени и ставени во употреба до 10 ф" & _
    "искални системи на опрема за регистрирање на готовински плаќања"
        '
        'd51
        '
        Me.d51.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d51.Location = New System.Drawing.Point(830, 438)
        Me.d51.MaskInput = "-nnn,nnn,nnn"
        Me.d51.Name = "d51"
        Me.d51.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.d51.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d51.Size = New System.Drawing.Size(158, 24)
        Me.d51.TabIndex = 159
        '
        'd50
        '
        Me.d50.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d50.Location = New System.Drawing.Point(830, 408)
        Me.d50.MaskInput = "-nnn,nnn,nnn"
        Me.d50.Name = "d50"
        Me.d50.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.d50.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d50.Size = New System.Drawing.Size(158, 24)
        Me.d50.TabIndex = 160
        '
        'UltraLabel909
        '
        Me.UltraLabel909.Location = New System.Drawing.Point(799, 438)
        Me.UltraLabel909.Name = "UltraLabel909"
        Me.UltraLabel909.Size = New System.Drawing.Size(25, 24)
        Me.UltraLabel909.TabIndex = 155
        Me.UltraLabel909.Text = "51"
        '
        'UltraLabel910
        '
        Me.UltraLabel910.Location = New System.Drawing.Point(14, 438)
        Me.UltraLabel910.Name = "UltraLabel910"
        Me.UltraLabel910.Size = New System.Drawing.Size(779, 24)
        Me.UltraLabel910.TabIndex = 156
        Me.UltraLabel910.Text = "VII  - Намалување на пресметаниот данок на добивка (АОП 52+АОП 53+АОП 54+АОП 55)" & _
    ""
        '
        'UltraLabel911
        '
        Me.UltraLabel911.Location = New System.Drawing.Point(799, 412)
        Me.UltraLabel911.Name = "UltraLabel911"
        Me.UltraLabel911.Size = New System.Drawing.Size(25, 20)
        Me.UltraLabel911.TabIndex = 158
        Me.UltraLabel911.Text = "50"
        '
        'UltraLabel912
        '
        Me.UltraLabel912.Location = New System.Drawing.Point(14, 408)
        Me.UltraLabel912.Name = "UltraLabel912"
        Me.UltraLabel912.Size = New System.Drawing.Size(779, 24)
        Me.UltraLabel912.TabIndex = 157
        Me.UltraLabel912.Text = "VI  - Пресметан данок на добивка (V x 10%"
        '
        'd49
        '
        Me.d49.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d49.Location = New System.Drawing.Point(830, 381)
        Me.d49.MaskInput = "-nnn,nnn,nnn"
        Me.d49.Name = "d49"
        Me.d49.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.d49.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d49.Size = New System.Drawing.Size(158, 24)
        Me.d49.TabIndex = 151
        '
        'd48
        '
        Me.d48.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d48.Location = New System.Drawing.Point(830, 345)
        Me.d48.MaskInput = "-nnn,nnn,nnn"
        Me.d48.Name = "d48"
        Me.d48.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.d48.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d48.Size = New System.Drawing.Size(158, 24)
        Me.d48.TabIndex = 150
        '
        'd47
        '
        Me.d47.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d47.Location = New System.Drawing.Point(830, 312)
        Me.d47.MaskInput = "-nnn,nnn,nnn"
        Me.d47.Name = "d47"
        Me.d47.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.d47.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d47.Size = New System.Drawing.Size(158, 24)
        Me.d47.TabIndex = 149
        '
        'd46
        '
        Me.d46.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d46.Location = New System.Drawing.Point(830, 279)
        Me.d46.MaskInput = "-nnn,nnn,nnn"
        Me.d46.Name = "d46"
        Me.d46.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.d46.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d46.Size = New System.Drawing.Size(158, 24)
        Me.d46.TabIndex = 154
        '
        'd45
        '
        Me.d45.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d45.Location = New System.Drawing.Point(830, 246)
        Me.d45.MaskInput = "-nnn,nnn,nnn"
        Me.d45.Name = "d45"
        Me.d45.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.d45.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d45.Size = New System.Drawing.Size(158, 24)
        Me.d45.TabIndex = 153
        '
        'd44
        '
        Me.d44.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d44.Location = New System.Drawing.Point(830, 213)
        Me.d44.MaskInput = "-nnn,nnn,nnn"
        Me.d44.Name = "d44"
        Me.d44.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.d44.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d44.Size = New System.Drawing.Size(158, 24)
        Me.d44.TabIndex = 152
        '
        'UltraLabel714
        '
        Me.UltraLabel714.Location = New System.Drawing.Point(797, 378)
        Me.UltraLabel714.Name = "UltraLabel714"
        Me.UltraLabel714.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel714.TabIndex = 144
        Me.UltraLabel714.Text = "49"
        '
        'UltraLabel715
        '
        Me.UltraLabel715.Location = New System.Drawing.Point(14, 378)
        Me.UltraLabel715.Name = "UltraLabel715"
        Me.UltraLabel715.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel715.TabIndex = 143
        Me.UltraLabel715.Text = "V   Даночна основа по намалување (III- IV)"
        '
        'UltraLabel716
        '
        Me.UltraLabel716.Location = New System.Drawing.Point(797, 342)
        Me.UltraLabel716.Name = "UltraLabel716"
        Me.UltraLabel716.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel716.TabIndex = 140
        Me.UltraLabel716.Text = "48"
        '
        'UltraLabel717
        '
        Me.UltraLabel717.Location = New System.Drawing.Point(799, 309)
        Me.UltraLabel717.Name = "UltraLabel717"
        Me.UltraLabel717.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel717.TabIndex = 139
        Me.UltraLabel717.Text = "47"
        '
        'UltraLabel718
        '
        Me.UltraLabel718.Location = New System.Drawing.Point(14, 309)
        Me.UltraLabel718.Name = "UltraLabel718"
        Me.UltraLabel718.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel718.TabIndex = 137
        Me.UltraLabel718.Text = "43. Дел од загуба намалена за непризнаени расходи, пренесена од претходни години " & _
    ""
        '
        'UltraLabel719
        '
        Me.UltraLabel719.Location = New System.Drawing.Point(14, 345)
        Me.UltraLabel719.Name = "UltraLabel719"
        Me.UltraLabel719.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel719.TabIndex = 138
        Me.UltraLabel719.Text = "44. Износ на извршени вложувања од добивката (реинвестирана добивка)"
        '
        'UltraLabel720
        '
        Me.UltraLabel720.Location = New System.Drawing.Point(799, 276)
        Me.UltraLabel720.Name = "UltraLabel720"
        Me.UltraLabel720.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel720.TabIndex = 142
        Me.UltraLabel720.Text = "46"
        '
        'UltraLabel721
        '
        Me.UltraLabel721.Location = New System.Drawing.Point(14, 276)
        Me.UltraLabel721.Name = "UltraLabel721"
        Me.UltraLabel721.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel721.TabIndex = 141
        Me.UltraLabel721.Text = "42. Дивиденди остварени со учество во капиталот на друг даночен обврзник, оданоче" & _
    "ни со данок на добивка кај исплатувачот"
        '
        'UltraLabel722
        '
        Me.UltraLabel722.Location = New System.Drawing.Point(799, 243)
        Me.UltraLabel722.Name = "UltraLabel722"
        Me.UltraLabel722.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel722.TabIndex = 145
        Me.UltraLabel722.Text = "45"
        '
        'UltraLabel723
        '
        Me.UltraLabel723.Location = New System.Drawing.Point(799, 210)
        Me.UltraLabel723.Name = "UltraLabel723"
        Me.UltraLabel723.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel723.TabIndex = 147
        Me.UltraLabel723.Text = "44"
        '
        'UltraLabel724
        '
        Me.UltraLabel724.Location = New System.Drawing.Point(14, 243)
        Me.UltraLabel724.Name = "UltraLabel724"
        Me.UltraLabel724.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel724.TabIndex = 146
        Me.UltraLabel724.Text = resources.GetString("UltraLabel724.Text")
        '
        'UltraLabel725
        '
        Me.UltraLabel725.Location = New System.Drawing.Point(14, 210)
        Me.UltraLabel725.Name = "UltraLabel725"
        Me.UltraLabel725.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel725.TabIndex = 148
        Me.UltraLabel725.Text = resources.GetString("UltraLabel725.Text")
        '
        'd43
        '
        Me.d43.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d43.Location = New System.Drawing.Point(830, 175)
        Me.d43.MaskInput = "-nnn,nnn,nnn"
        Me.d43.Name = "d43"
        Me.d43.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.d43.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d43.Size = New System.Drawing.Size(158, 24)
        Me.d43.TabIndex = 131
        '
        'd42
        '
        Me.d42.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d42.Location = New System.Drawing.Point(830, 142)
        Me.d42.MaskInput = "-nnn,nnn,nnn"
        Me.d42.Name = "d42"
        Me.d42.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.d42.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d42.Size = New System.Drawing.Size(158, 24)
        Me.d42.TabIndex = 132
        '
        'd41
        '
        Me.d41.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d41.Location = New System.Drawing.Point(830, 109)
        Me.d41.MaskInput = "-nnn,nnn,nnn"
        Me.d41.Name = "d41"
        Me.d41.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.d41.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d41.Size = New System.Drawing.Size(158, 24)
        Me.d41.TabIndex = 135
        '
        'd40
        '
        Me.d40.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d40.Location = New System.Drawing.Point(830, 76)
        Me.d40.MaskInput = "-nnn,nnn,nnn"
        Me.d40.Name = "d40"
        Me.d40.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.d40.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d40.Size = New System.Drawing.Size(158, 24)
        Me.d40.TabIndex = 134
        '
        'd39
        '
        Me.d39.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d39.Location = New System.Drawing.Point(830, 43)
        Me.d39.MaskInput = "-nnn,nnn,nnn"
        Me.d39.Name = "d39"
        Me.d39.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.d39.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d39.Size = New System.Drawing.Size(158, 24)
        Me.d39.TabIndex = 133
        '
        'd38
        '
        Me.d38.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d38.Location = New System.Drawing.Point(830, -1)
        Me.d38.MaskInput = "-nnn,nnn,nnn"
        Me.d38.Name = "d38"
        Me.d38.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.d38.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d38.Size = New System.Drawing.Size(158, 24)
        Me.d38.TabIndex = 136
        '
        'UltraLabel726
        '
        Me.UltraLabel726.Location = New System.Drawing.Point(799, 172)
        Me.UltraLabel726.Name = "UltraLabel726"
        Me.UltraLabel726.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel726.TabIndex = 123
        Me.UltraLabel726.Text = "43"
        '
        'UltraLabel747
        '
        Me.UltraLabel747.Location = New System.Drawing.Point(14, 172)
        Me.UltraLabel747.Name = "UltraLabel747"
        Me.UltraLabel747.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel747.TabIndex = 124
        Me.UltraLabel747.Text = "39. Износ на вратен дел од заем за кои во претходните даночни периоди било изврше" & _
    "но зголемување на даночната основа"
        '
        'UltraLabel889
        '
        Me.UltraLabel889.Location = New System.Drawing.Point(799, 139)
        Me.UltraLabel889.Name = "UltraLabel889"
        Me.UltraLabel889.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel889.TabIndex = 119
        Me.UltraLabel889.Text = "42"
        '
        'UltraLabel890
        '
        Me.UltraLabel890.Location = New System.Drawing.Point(14, 139)
        Me.UltraLabel890.Name = "UltraLabel890"
        Me.UltraLabel890.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel890.TabIndex = 120
        Me.UltraLabel890.Text = "38. Износ на наплатени побарувања за кои во претходниот период е зголемена даноч" & _
    "ната основа"
        '
        'UltraLabel891
        '
        Me.UltraLabel891.Location = New System.Drawing.Point(799, 106)
        Me.UltraLabel891.Name = "UltraLabel891"
        Me.UltraLabel891.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel891.TabIndex = 122
        Me.UltraLabel891.Text = "41"
        '
        'UltraLabel892
        '
        Me.UltraLabel892.Location = New System.Drawing.Point(14, 106)
        Me.UltraLabel892.Name = "UltraLabel892"
        Me.UltraLabel892.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel892.TabIndex = 121
        Me.UltraLabel892.Text = "IV  Намалување на даночна основа (АОП 42+ АОП 43+ АОП 44+ АОП 45+ АОП 46+ АОП 47" & _
    "+ АОП 48)"
        '
        'UltraLabel893
        '
        Me.UltraLabel893.Location = New System.Drawing.Point(799, 73)
        Me.UltraLabel893.Name = "UltraLabel893"
        Me.UltraLabel893.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel893.TabIndex = 127
        Me.UltraLabel893.Text = "40"
        '
        'UltraLabel894
        '
        Me.UltraLabel894.Location = New System.Drawing.Point(14, 73)
        Me.UltraLabel894.Name = "UltraLabel894"
        Me.UltraLabel894.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel894.TabIndex = 128
        Me.UltraLabel894.Text = "III - Даночна основа (I+II)"
        '
        'UltraLabel895
        '
        Me.UltraLabel895.Location = New System.Drawing.Point(799, 29)
        Me.UltraLabel895.Name = "UltraLabel895"
        Me.UltraLabel895.Size = New System.Drawing.Size(25, 38)
        Me.UltraLabel895.TabIndex = 130
        Me.UltraLabel895.Text = "39"
        '
        'UltraLabel896
        '
        Me.UltraLabel896.Location = New System.Drawing.Point(799, -4)
        Me.UltraLabel896.Name = "UltraLabel896"
        Me.UltraLabel896.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel896.TabIndex = 126
        Me.UltraLabel896.Text = "38"
        '
        'UltraLabel897
        '
        Me.UltraLabel897.Location = New System.Drawing.Point(14, 29)
        Me.UltraLabel897.Name = "UltraLabel897"
        Me.UltraLabel897.Size = New System.Drawing.Size(779, 38)
        Me.UltraLabel897.TabIndex = 129
        Me.UltraLabel897.Text = "37, Други усогласувања на расходи"
        '
        'UltraLabel898
        '
        Me.UltraLabel898.Location = New System.Drawing.Point(14, -4)
        Me.UltraLabel898.Name = "UltraLabel898"
        Me.UltraLabel898.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel898.TabIndex = 125
        Me.UltraLabel898.Text = "36, Износ на камати на заеми добиени од содружници или акционери – нерезиденти со" & _
    " најмалку од 20% учество во капиталот"
        '
        'UltraTabPageControl7
        '
        Me.UltraTabPageControl7.Controls.Add(Me.d70)
        Me.UltraTabPageControl7.Controls.Add(Me.d65)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel963)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel748)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel962)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel749)
        Me.UltraTabPageControl7.Controls.Add(Me.d69)
        Me.UltraTabPageControl7.Controls.Add(Me.d64)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel961)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel750)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel960)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel751)
        Me.UltraTabPageControl7.Controls.Add(Me.d68)
        Me.UltraTabPageControl7.Controls.Add(Me.d63)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel959)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel752)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel958)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel753)
        Me.UltraTabPageControl7.Controls.Add(Me.d67)
        Me.UltraTabPageControl7.Controls.Add(Me.d62)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel957)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel754)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel956)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel755)
        Me.UltraTabPageControl7.Controls.Add(Me.d66)
        Me.UltraTabPageControl7.Controls.Add(Me.d61)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel955)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel756)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel954)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel757)
        Me.UltraTabPageControl7.Controls.Add(Me.d60)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel758)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel759)
        Me.UltraTabPageControl7.Controls.Add(Me.d59)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel760)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel761)
        Me.UltraTabPageControl7.Controls.Add(Me.d58)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel762)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel763)
        Me.UltraTabPageControl7.Controls.Add(Me.d57)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel764)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel765)
        Me.UltraTabPageControl7.Controls.Add(Me.d56)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel899)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel900)
        Me.UltraTabPageControl7.Controls.Add(Me.d55)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel901)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel902)
        Me.UltraTabPageControl7.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl7.Name = "UltraTabPageControl7"
        Me.UltraTabPageControl7.Size = New System.Drawing.Size(1002, 563)
        '
        'd70
        '
        Me.d70.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d70.Location = New System.Drawing.Point(830, 497)
        Me.d70.MaskInput = "-nnn,nnn,nnn"
        Me.d70.Name = "d70"
        Me.d70.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.d70.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d70.Size = New System.Drawing.Size(158, 24)
        Me.d70.TabIndex = 183
        '
        'd65
        '
        Me.d65.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d65.Location = New System.Drawing.Point(830, 344)
        Me.d65.MaskInput = "-nnn,nnn,nnn"
        Me.d65.Name = "d65"
        Me.d65.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.d65.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d65.Size = New System.Drawing.Size(158, 24)
        Me.d65.TabIndex = 184
        '
        'UltraLabel963
        '
        Me.UltraLabel963.Location = New System.Drawing.Point(797, 494)
        Me.UltraLabel963.Name = "UltraLabel963"
        Me.UltraLabel963.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel963.TabIndex = 181
        Me.UltraLabel963.Text = "70"
        '
        'UltraLabel748
        '
        Me.UltraLabel748.Location = New System.Drawing.Point(797, 341)
        Me.UltraLabel748.Name = "UltraLabel748"
        Me.UltraLabel748.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel748.TabIndex = 182
        Me.UltraLabel748.Text = "65"
        '
        'UltraLabel962
        '
        Me.UltraLabel962.Location = New System.Drawing.Point(14, 494)
        Me.UltraLabel962.Name = "UltraLabel962"
        Me.UltraLabel962.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel962.TabIndex = 179
        Me.UltraLabel962.Text = "62. Вкупни трошоци за донација во спорт за која е користено намалување на пресмет" & _
    "аниот данок, по член 30-а од ЗДД"
        '
        'UltraLabel749
        '
        Me.UltraLabel749.Location = New System.Drawing.Point(14, 341)
        Me.UltraLabel749.Name = "UltraLabel749"
        Me.UltraLabel749.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel749.TabIndex = 180
        Me.UltraLabel749.Text = "57. Остварен вкупен приход во годината"
        '
        'd69
        '
        Me.d69.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d69.Location = New System.Drawing.Point(830, 467)
        Me.d69.MaskInput = "-nnn,nnn,nnn"
        Me.d69.Name = "d69"
        Me.d69.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.d69.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d69.Size = New System.Drawing.Size(158, 24)
        Me.d69.TabIndex = 177
        '
        'd64
        '
        Me.d64.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d64.Location = New System.Drawing.Point(830, 314)
        Me.d64.MaskInput = "-nnn,nnn,nnn"
        Me.d64.Name = "d64"
        Me.d64.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.d64.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d64.Size = New System.Drawing.Size(158, 24)
        Me.d64.TabIndex = 178
        '
        'UltraLabel961
        '
        Me.UltraLabel961.Location = New System.Drawing.Point(797, 464)
        Me.UltraLabel961.Name = "UltraLabel961"
        Me.UltraLabel961.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel961.TabIndex = 175
        Me.UltraLabel961.Text = "69"
        '
        'UltraLabel750
        '
        Me.UltraLabel750.Location = New System.Drawing.Point(797, 311)
        Me.UltraLabel750.Name = "UltraLabel750"
        Me.UltraLabel750.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel750.TabIndex = 176
        Me.UltraLabel750.Text = "64"
        '
        'UltraLabel960
        '
        Me.UltraLabel960.Location = New System.Drawing.Point(14, 464)
        Me.UltraLabel960.Name = "UltraLabel960"
        Me.UltraLabel960.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel960.TabIndex = 173
        Me.UltraLabel960.Text = "61. Вкупни трошоци за спонзорства во годината, за кои не се користи правото на на" & _
    "малување од Законот за донации и спонзорства во јавните дејности"
        '
        'UltraLabel751
        '
        Me.UltraLabel751.Location = New System.Drawing.Point(14, 311)
        Me.UltraLabel751.Name = "UltraLabel751"
        Me.UltraLabel751.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel751.TabIndex = 174
        Me.UltraLabel751.Text = "56. Пренесен неискористен дел на правото на намалување на данокот платен во стран" & _
    "ство до пропишаната стапка"
        '
        'd68
        '
        Me.d68.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d68.Location = New System.Drawing.Point(830, 437)
        Me.d68.MaskInput = "-nnn,nnn,nnn"
        Me.d68.Name = "d68"
        Me.d68.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.d68.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d68.Size = New System.Drawing.Size(158, 24)
        Me.d68.TabIndex = 171
        '
        'd63
        '
        Me.d63.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d63.Location = New System.Drawing.Point(830, 284)
        Me.d63.MaskInput = "-nnn,nnn,nnn"
        Me.d63.Name = "d63"
        Me.d63.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.d63.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d63.Size = New System.Drawing.Size(158, 24)
        Me.d63.TabIndex = 172
        '
        'UltraLabel959
        '
        Me.UltraLabel959.Location = New System.Drawing.Point(797, 434)
        Me.UltraLabel959.Name = "UltraLabel959"
        Me.UltraLabel959.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel959.TabIndex = 169
        Me.UltraLabel959.Text = "68"
        '
        'UltraLabel752
        '
        Me.UltraLabel752.Location = New System.Drawing.Point(797, 281)
        Me.UltraLabel752.Name = "UltraLabel752"
        Me.UltraLabel752.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel752.TabIndex = 170
        Me.UltraLabel752.Text = "63"
        '
        'UltraLabel958
        '
        Me.UltraLabel958.Location = New System.Drawing.Point(14, 434)
        Me.UltraLabel958.Name = "UltraLabel958"
        Me.UltraLabel958.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel958.TabIndex = 167
        Me.UltraLabel958.Text = "60. Вкупни трошоци за спонзорства во годината, за кои се користи правото на намал" & _
    "ување од Законот за донации и спонзорства во јавните дејности"
        '
        'UltraLabel753
        '
        Me.UltraLabel753.Location = New System.Drawing.Point(14, 281)
        Me.UltraLabel753.Name = "UltraLabel753"
        Me.UltraLabel753.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel753.TabIndex = 168
        Me.UltraLabel753.Text = "55. Пренесен неискористен дел на правото на намалување на данокот по одредбите од" & _
    " член 30 од ЗДД"
        '
        'd67
        '
        Me.d67.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d67.Location = New System.Drawing.Point(830, 407)
        Me.d67.MaskInput = "-nnn,nnn,nnn"
        Me.d67.Name = "d67"
        Me.d67.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.d67.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d67.Size = New System.Drawing.Size(158, 24)
        Me.d67.TabIndex = 165
        '
        'd62
        '
        Me.d62.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.d62.Location = New System.Drawing.Point(830, 254)
        Me.d62.MaskInput = "-nnn,nnn,nnn"
        Me.d62.Name = "d62"
        Me.d62.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Integer]
        Me.d62.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d62.Size = New System.Drawing.Size(158, 24)
        Me.d62.TabIndex = 166
        '
        'UltraLabel957
        '
        Me.UltraLabel957.Location = New System.Drawing.Point(797, 404)
        Me.UltraLabel957.Name = "UltraLabel957"
        Me.UltraLabel957.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel957.TabIndex = 163
        Me.UltraLabel957.Text = "67"
        '
        'UltraLabel754
        '
        Me.UltraLabel754.Location = New System.Drawing.Point(797, 251)
        Me.UltraLabel754.Name = "UltraLabel754"
        Me.UltraLabel754.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel754.TabIndex = 164
        Me.UltraLabel754.Text = "62"
        '
        'UltraLabel956
        '
        Me.UltraLabel956.Location = New System.Drawing.Point(14, 404)
        Me.UltraLabel956.Name = "UltraLabel956"
        Me.UltraLabel956.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel956.TabIndex = 161
        Me.UltraLabel956.Text = "59. Вкупни трошоци за донации во годината за кои не се користи правото на намалув" & _
    "ање од Законот за донации и спонзорства во јавните дејности"
        '
        'UltraLabel755
        '
        Me.UltraLabel755.Location = New System.Drawing.Point(14, 251)
        Me.UltraLabel755.Name = "UltraLabel755"
        Me.UltraLabel755.Size = New System.Drawing.Size(779, 27)

    End Sub

End Class
