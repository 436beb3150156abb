Partial Class Fin_Bilans_DBVP_DB
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        '
        'UltraLabel755
        '
        Me.UltraLabel755.TabIndex = 162
        Me.UltraLabel755.Text = "54. Остварена загуба намалена за непризнаените расходи од тековната година која " &
    "може да се пренесе во наредните три години"
        '
        'd66
        '
        Me.d66.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d66.Location = New System.Drawing.Point(830, 377)
        Me.d66.MaskInput = "-nnn,nnn,nnn"
        Me.d66.Name = "d66"
        Me.d66.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d66.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d66.Size = New System.Drawing.Size(158, 24)
        Me.d66.TabIndex = 159
        '
        'd61
        '
        Me.d61.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d61.Location = New System.Drawing.Point(830, 224)
        Me.d61.MaskInput = "-nnn,nnn,nnn"
        Me.d61.Name = "d61"
        Me.d61.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d61.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d61.Size = New System.Drawing.Size(158, 24)
        Me.d61.TabIndex = 160
        '
        'UltraLabel955
        '
        Me.UltraLabel955.Location = New System.Drawing.Point(797, 374)
        Me.UltraLabel955.Name = "UltraLabel955"
        Me.UltraLabel955.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel955.TabIndex = 157
        Me.UltraLabel955.Text = "66"
        '
        'UltraLabel756
        '
        Me.UltraLabel756.Location = New System.Drawing.Point(797, 221)
        Me.UltraLabel756.Name = "UltraLabel756"
        Me.UltraLabel756.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel756.TabIndex = 158
        Me.UltraLabel756.Text = "61"
        '
        'UltraLabel954
        '
        Me.UltraLabel954.Location = New System.Drawing.Point(14, 374)
        Me.UltraLabel954.Name = "UltraLabel954"
        Me.UltraLabel954.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel954.TabIndex = 155
        Me.UltraLabel954.Text = "58. Вкупни трошоци за донации во годината за кои се користи правото на намалува" &
    "ње од Законот за донации и спонзорства во јавните дејности"
        '
        'UltraLabel757
        '
        Me.UltraLabel757.Location = New System.Drawing.Point(14, 221)
        Me.UltraLabel757.Name = "UltraLabel757"
        Me.UltraLabel757.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel757.TabIndex = 156
        Me.UltraLabel757.Text = "53. Загуби од претходни години за кои правото на покритие во рок од три години н" &
    "е изминато"
        '
        'd60
        '
        Me.d60.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d60.Location = New System.Drawing.Point(830, 194)
        Me.d60.MaskInput = "-nnn,nnn,nnn"
        Me.d60.Name = "d60"
        Me.d60.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d60.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d60.Size = New System.Drawing.Size(158, 24)
        Me.d60.TabIndex = 154
        '
        'UltraLabel758
        '
        Me.UltraLabel758.Location = New System.Drawing.Point(797, 191)
        Me.UltraLabel758.Name = "UltraLabel758"
        Me.UltraLabel758.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel758.TabIndex = 153
        Me.UltraLabel758.Text = "60"
        '
        'UltraLabel759
        '
        Me.UltraLabel759.Location = New System.Drawing.Point(14, 191)
        Me.UltraLabel759.Name = "UltraLabel759"
        Me.UltraLabel759.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel759.TabIndex = 152
        Me.UltraLabel759.Text = "IX   -  ПОСЕБНИ ПОДАТОЦИ    Вкупен износ на извршени вложувања од добивката (р" &
    "еинвестирана)"
        '
        'd59
        '
        Me.d59.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d59.Location = New System.Drawing.Point(830, 164)
        Me.d59.MaskInput = "-nnn,nnn,nnn"
        Me.d59.Name = "d59"
        Me.d59.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d59.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d59.Size = New System.Drawing.Size(158, 24)
        Me.d59.TabIndex = 151
        '
        'UltraLabel760
        '
        Me.UltraLabel760.Location = New System.Drawing.Point(797, 161)
        Me.UltraLabel760.Name = "UltraLabel760"
        Me.UltraLabel760.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel760.TabIndex = 150
        Me.UltraLabel760.Text = "59"
        '
        'UltraLabel761
        '
        Me.UltraLabel761.Location = New System.Drawing.Point(14, 161)
        Me.UltraLabel761.Name = "UltraLabel761"
        Me.UltraLabel761.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel761.TabIndex = 149
        Me.UltraLabel761.Text = "51. Износ за доплата / повеќе платен износ (АОП 56-АОП 57-АОП 58)"
        '
        'd58
        '
        Me.d58.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d58.Location = New System.Drawing.Point(830, 134)
        Me.d58.MaskInput = "-nnn,nnn,nnn"
        Me.d58.Name = "d58"
        Me.d58.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d58.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d58.Size = New System.Drawing.Size(158, 24)
        Me.d58.TabIndex = 148
        '
        'UltraLabel762
        '
        Me.UltraLabel762.Location = New System.Drawing.Point(797, 131)
        Me.UltraLabel762.Name = "UltraLabel762"
        Me.UltraLabel762.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel762.TabIndex = 147
        Me.UltraLabel762.Text = "58"
        '
        'UltraLabel763
        '
        Me.UltraLabel763.Location = New System.Drawing.Point(14, 131)
        Me.UltraLabel763.Name = "UltraLabel763"
        Me.UltraLabel763.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel763.TabIndex = 146
        Me.UltraLabel763.Text = "50. Износ на повеќе платен данок на добивка пренесен од претходните даночни пери" &
    "оди"
        '
        'd57
        '
        Me.d57.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d57.Location = New System.Drawing.Point(830, 104)
        Me.d57.MaskInput = "-nnn,nnn,nnn"
        Me.d57.Name = "d57"
        Me.d57.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d57.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d57.Size = New System.Drawing.Size(158, 24)
        Me.d57.TabIndex = 145
        '
        'UltraLabel764
        '
        Me.UltraLabel764.Location = New System.Drawing.Point(797, 101)
        Me.UltraLabel764.Name = "UltraLabel764"
        Me.UltraLabel764.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel764.TabIndex = 144
        Me.UltraLabel764.Text = "57"
        '
        'UltraLabel765
        '
        Me.UltraLabel765.Location = New System.Drawing.Point(14, 101)
        Me.UltraLabel765.Name = "UltraLabel765"
        Me.UltraLabel765.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel765.TabIndex = 143
        Me.UltraLabel765.Text = "49. Платени аконтации на данокот на добивка за даночниот период"
        '
        'd56
        '
        Me.d56.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d56.Location = New System.Drawing.Point(830, 74)
        Me.d56.MaskInput = "-nnn,nnn,nnn"
        Me.d56.Name = "d56"
        Me.d56.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d56.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d56.Size = New System.Drawing.Size(158, 24)
        Me.d56.TabIndex = 142
        '
        'UltraLabel899
        '
        Me.UltraLabel899.Location = New System.Drawing.Point(797, 71)
        Me.UltraLabel899.Name = "UltraLabel899"
        Me.UltraLabel899.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel899.TabIndex = 141
        Me.UltraLabel899.Text = "56"
        '
        'UltraLabel900
        '
        Me.UltraLabel900.Location = New System.Drawing.Point(14, 71)
        Me.UltraLabel900.Name = "UltraLabel900"
        Me.UltraLabel900.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel900.TabIndex = 140
        Me.UltraLabel900.Text = "VIII  - Пресметан данок по намалување (VI-VII)"
        '
        'd55
        '
        Me.d55.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d55.Location = New System.Drawing.Point(830, 44)
        Me.d55.MaskInput = "-nnn,nnn,nnn"
        Me.d55.Name = "d55"
        Me.d55.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d55.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d55.Size = New System.Drawing.Size(158, 24)
        Me.d55.TabIndex = 139
        '
        'UltraLabel901
        '
        Me.UltraLabel901.Location = New System.Drawing.Point(797, 41)
        Me.UltraLabel901.Name = "UltraLabel901"
        Me.UltraLabel901.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel901.TabIndex = 138
        Me.UltraLabel901.Text = "55"
        '
        'UltraLabel902
        '
        Me.UltraLabel902.Location = New System.Drawing.Point(14, 41)
        Me.UltraLabel902.Name = "UltraLabel902"
        Me.UltraLabel902.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel902.TabIndex = 137
        Me.UltraLabel902.Text = "48. Износ на пресметано даночно олеснување за дадена донација утврдена во соглас" &
    "ност со член 30-а од ЗДД"
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.v07)
        Me.UltraTabPageControl1.Controls.Add(Me.v06)
        Me.UltraTabPageControl1.Controls.Add(Me.v05)
        Me.UltraTabPageControl1.Controls.Add(Me.v04)
        Me.UltraTabPageControl1.Controls.Add(Me.v03)
        Me.UltraTabPageControl1.Controls.Add(Me.v02)
        Me.UltraTabPageControl1.Controls.Add(Me.v01)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel114)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel118)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel109)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel119)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel120)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel121)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel122)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel123)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel124)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel125)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel126)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel127)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel128)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel129)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel131)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(1006, 587)
        '
        'v07
        '
        Me.v07.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.v07.Location = New System.Drawing.Point(823, 290)
        Me.v07.MaskInput = "-nnn,nnn,nnn"
        Me.v07.Name = "v07"
        Me.v07.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.v07.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.v07.Size = New System.Drawing.Size(158, 24)
        Me.v07.TabIndex = 56
        '
        'v06
        '
        Me.v06.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.v06.Location = New System.Drawing.Point(825, 257)
        Me.v06.MaskInput = "-nnn,nnn,nnn"
        Me.v06.Name = "v06"
        Me.v06.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.v06.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.v06.Size = New System.Drawing.Size(158, 24)
        Me.v06.TabIndex = 56
        '
        'v05
        '
        Me.v05.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.v05.Location = New System.Drawing.Point(825, 221)
        Me.v05.MaskInput = "-nnn,nnn,nnn"
        Me.v05.Name = "v05"
        Me.v05.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.v05.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.v05.Size = New System.Drawing.Size(158, 24)
        Me.v05.TabIndex = 57
        '
        'v04
        '
        Me.v04.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.v04.Location = New System.Drawing.Point(825, 188)
        Me.v04.MaskInput = "-nnn,nnn,nnn"
        Me.v04.Name = "v04"
        Me.v04.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.v04.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.v04.Size = New System.Drawing.Size(158, 24)
        Me.v04.TabIndex = 58
        '
        'v03
        '
        Me.v03.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.v03.Location = New System.Drawing.Point(825, 155)
        Me.v03.MaskInput = "-nnn,nnn,nnn"
        Me.v03.Name = "v03"
        Me.v03.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.v03.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.v03.Size = New System.Drawing.Size(158, 24)
        Me.v03.TabIndex = 53
        '
        'v02
        '
        Me.v02.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.v02.Location = New System.Drawing.Point(825, 122)
        Me.v02.MaskInput = "-nnn,nnn,nnn"
        Me.v02.Name = "v02"
        Me.v02.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.v02.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.v02.Size = New System.Drawing.Size(158, 24)
        Me.v02.TabIndex = 54
        '
        'v01
        '
        Me.v01.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.v01.Location = New System.Drawing.Point(825, 89)
        Me.v01.MaskInput = "-nnn,nnn,nnn"
        Me.v01.Name = "v01"
        Me.v01.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.v01.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.v01.Size = New System.Drawing.Size(158, 24)
        Me.v01.TabIndex = 55
        '
        'UltraLabel114
        '
        Me.UltraLabel114.Location = New System.Drawing.Point(790, 287)
        Me.UltraLabel114.Name = "UltraLabel114"
        Me.UltraLabel114.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel114.TabIndex = 39
        Me.UltraLabel114.Text = "07"
        '
        'UltraLabel118
        '
        Me.UltraLabel118.Location = New System.Drawing.Point(792, 254)
        Me.UltraLabel118.Name = "UltraLabel118"
        Me.UltraLabel118.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel118.TabIndex = 39
        Me.UltraLabel118.Text = "06"
        '
        'UltraLabel109
        '
        Me.UltraLabel109.Location = New System.Drawing.Point(7, 287)
        Me.UltraLabel109.Name = "UltraLabel109"
        Me.UltraLabel109.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel109.TabIndex = 40
        Me.UltraLabel109.Text = "4. Износ на платени аконтации на данокот на добивка"
        '
        'UltraLabel119
        '
        Me.UltraLabel119.Location = New System.Drawing.Point(9, 254)
        Me.UltraLabel119.Name = "UltraLabel119"
        Me.UltraLabel119.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel119.TabIndex = 40
        Me.UltraLabel119.Text = "3. Годишен данок на вкупен приход (реден број 1 x 2/100)"
        '
        'UltraLabel120
        '
        Me.UltraLabel120.Location = New System.Drawing.Point(792, 218)
        Me.UltraLabel120.Name = "UltraLabel120"
        Me.UltraLabel120.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel120.TabIndex = 35
        Me.UltraLabel120.Text = "05"
        '
        'UltraLabel121
        '
        Me.UltraLabel121.Location = New System.Drawing.Point(794, 185)
        Me.UltraLabel121.Name = "UltraLabel121"
        Me.UltraLabel121.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel121.TabIndex = 32
        Me.UltraLabel121.Text = "04"
        '
        'UltraLabel122
        '
        Me.UltraLabel122.Location = New System.Drawing.Point(9, 185)
        Me.UltraLabel122.Name = "UltraLabel122"
        Me.UltraLabel122.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel122.TabIndex = 34
        Me.UltraLabel122.Text = "1.3. Удел во добивката на придружените друштва"
        '
        'UltraLabel123
        '
        Me.UltraLabel123.Location = New System.Drawing.Point(9, 221)
        Me.UltraLabel123.Name = "UltraLabel123"
        Me.UltraLabel123.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel123.TabIndex = 33
        Me.UltraLabel123.Text = "2. Пропишана стапка (стапка од член 38-д на ЗДД)"
        '
        'UltraLabel124
        '
        Me.UltraLabel124.Location = New System.Drawing.Point(794, 152)
        Me.UltraLabel124.Name = "UltraLabel124"
        Me.UltraLabel124.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel124.TabIndex = 37
        Me.UltraLabel124.Text = "03"
        '
        'UltraLabel125
        '
        Me.UltraLabel125.Location = New System.Drawing.Point(9, 152)
        Me.UltraLabel125.Name = "UltraLabel125"
        Me.UltraLabel125.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel125.TabIndex = 36
        Me.UltraLabel125.Text = "1.2. Финансиски приходи"
        '
        'UltraLabel126
        '
        Me.UltraLabel126.Location = New System.Drawing.Point(794, 119)
        Me.UltraLabel126.Name = "UltraLabel126"
        Me.UltraLabel126.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel126.TabIndex = 44
        Me.UltraLabel126.Text = "02"
        '
        'UltraLabel127
        '
        Me.UltraLabel127.Location = New System.Drawing.Point(794, 86)
        Me.UltraLabel127.Name = "UltraLabel127"
        Me.UltraLabel127.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel127.TabIndex = 46
        Me.UltraLabel127.Text = "01"
        '
        'UltraLabel128
        '
        Me.UltraLabel128.Location = New System.Drawing.Point(9, 119)
        Me.UltraLabel128.Name = "UltraLabel128"
        Me.UltraLabel128.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel128.TabIndex = 43
        Me.UltraLabel128.Text = "1.1. Приходи од работењето"
        '
        'UltraLabel129
        '
        Me.UltraLabel129.Location = New System.Drawing.Point(9, 86)
        Me.UltraLabel129.Name = "UltraLabel129"
        Me.UltraLabel129.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel129.TabIndex = 45
        Me.UltraLabel129.Text = "1. Вкупен приход утврден во Билансот на успех"
        '
        'UltraLabel131
        '
        Me.UltraLabel131.Location = New System.Drawing.Point(7, 19)
        Me.UltraLabel131.Name = "UltraLabel131"
        Me.UltraLabel131.Size = New System.Drawing.Size(779, 28)
        Me.UltraLabel131.TabIndex = 42
        Me.UltraLabel131.Text = "УТВРДУВАЊЕ НА ГОДИШЕН ДАНОК НА ВКУПЕН ПРИХОД"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.Ultratabkontrola1)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 21)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(1006, 587)
        '
        'Ultratabkontrola1
        '
        Me.Ultratabkontrola1.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.Ultratabkontrola1.Controls.Add(Me.UltraTabPageControl3)
        Me.Ultratabkontrola1.Controls.Add(Me.UltraTabPageControl4)
        Me.Ultratabkontrola1.Controls.Add(Me.UltraTabPageControl5)
        Me.Ultratabkontrola1.Controls.Add(Me.UltraTabPageControl6)
        Me.Ultratabkontrola1.Controls.Add(Me.UltraTabPageControl7)
        Me.Ultratabkontrola1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ultratabkontrola1.Location = New System.Drawing.Point(0, 0)
        Me.Ultratabkontrola1.Name = "Ultratabkontrola1"
        Me.Ultratabkontrola1.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.Ultratabkontrola1.Size = New System.Drawing.Size(1006, 587)
        Me.Ultratabkontrola1.Style = CType(4, Infragistics.Win.UltraWinTabControl.UltraTabControlStyle)
        Me.Ultratabkontrola1.TabIndex = 0
        UltraTab1.TabPage = Me.UltraTabPageControl3
        UltraTab1.Text = "ДБ Даночна Основица - СТР 1"
        UltraTab3.TabPage = Me.UltraTabPageControl6
        UltraTab3.Text = "ДБ Даночна Основица - СТР 2"
        UltraTab2.TabPage = Me.UltraTabPageControl4
        UltraTab2.Text = "ДБ Даночна Основица - СТР 3"
        UltraTab4.TabPage = Me.UltraTabPageControl5
        UltraTab4.Text = "ДБ Посебни податоци"
        UltraTab5.TabPage = Me.UltraTabPageControl7
        UltraTab5.Text = "Финансиски Резултати"
        Me.Ultratabkontrola1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab3, UltraTab2, UltraTab4, UltraTab5})
        Me.Ultratabkontrola1.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Standard
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(1002, 563)
        '
        'UltraFormManager1
        '
        Me.UltraFormManager1.Form = Me
        '
        '_Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Left
        '
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Left
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Left.FormManager = Me.UltraFormManager1
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Left.InitialResizeAreaExtent = 8
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Left.Location = New System.Drawing.Point(0, 30)
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Left.Name = "_Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Left"
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Left.Size = New System.Drawing.Size(8, 670)
        '
        '_Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Right
        '
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Right
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Right.FormManager = Me.UltraFormManager1
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Right.InitialResizeAreaExtent = 8
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Right.Location = New System.Drawing.Point(1016, 30)
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Right.Name = "_Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Right"
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Right.Size = New System.Drawing.Size(8, 670)
        '
        '_Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Top
        '
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Top
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Top.FormManager = Me.UltraFormManager1
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Top.Name = "_Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Top"
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Top.Size = New System.Drawing.Size(1024, 30)
        '
        '_Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Bottom
        '
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Bottom
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Bottom.FormManager = Me.UltraFormManager1
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Bottom.InitialResizeAreaExtent = 8
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 700)
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Bottom.Name = "_Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Bottom"
        Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Bottom.Size = New System.Drawing.Size(1024, 8)
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTabControl1.Location = New System.Drawing.Point(8, 91)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(1008, 609)
        Me.UltraTabControl1.Style = CType(9, Infragistics.Win.UltraWinTabControl.UltraTabControlStyle)
    End Sub

End Class
