Partial Class Fin_Bilans_Formulari
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fin_Bilans_Formulari))
        Me.UltraLabel718.Text = "43. Дел од загуба намалена за непризнаени расходи, пренесена од претходни годин" & _
    "и "
        Me.UltraLabel719.Location = New System.Drawing.Point(18, 362)
        Me.UltraLabel719.Name = "UltraLabel719"
        Me.UltraLabel719.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel719.TabIndex = 69
        Me.UltraLabel719.Text = "44. Износ на извршени вложувања од добивката (реинвестирана добивка)"
        Me.UltraLabel720.Location = New System.Drawing.Point(803, 293)
        Me.UltraLabel720.Name = "UltraLabel720"
        Me.UltraLabel720.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel720.TabIndex = 73
        Me.UltraLabel720.Text = "46"
        Me.UltraLabel721.Location = New System.Drawing.Point(18, 293)
        Me.UltraLabel721.Name = "UltraLabel721"
        Me.UltraLabel721.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel721.TabIndex = 72
        Me.UltraLabel721.Text = "42. Дивиденди остварени со учество во капиталот на друг даночен обврзник, оданоч" & _
    "ени со данок на добивка кај исплатувачот"
        Me.UltraLabel722.Location = New System.Drawing.Point(803, 260)
        Me.UltraLabel722.Name = "UltraLabel722"
        Me.UltraLabel722.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel722.TabIndex = 76
        Me.UltraLabel722.Text = "45"
        Me.UltraLabel723.Location = New System.Drawing.Point(803, 227)
        Me.UltraLabel723.Name = "UltraLabel723"
        Me.UltraLabel723.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel723.TabIndex = 78
        Me.UltraLabel723.Text = "44"
        Me.UltraLabel724.Location = New System.Drawing.Point(18, 260)
        Me.UltraLabel724.Name = "UltraLabel724"
        Me.UltraLabel724.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel724.TabIndex = 77
        Me.UltraLabel724.Text = resources.GetString("UltraLabel724.Text")
        Me.UltraLabel725.Location = New System.Drawing.Point(18, 227)
        Me.UltraLabel725.Name = "UltraLabel725"
        Me.UltraLabel725.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel725.TabIndex = 79
        Me.UltraLabel725.Text = resources.GetString("UltraLabel725.Text")
        Me.d43.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d43.Location = New System.Drawing.Point(834, 192)
        Me.d43.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d43.Name = "d43"
        Me.d43.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d43.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d43.Size = New System.Drawing.Size(158, 21)
        Me.d43.TabIndex = 62
        Me.d42.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d42.Location = New System.Drawing.Point(834, 159)
        Me.d42.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d42.Name = "d42"
        Me.d42.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d42.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d42.Size = New System.Drawing.Size(158, 21)
        Me.d42.TabIndex = 63
        Me.d41.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d41.Location = New System.Drawing.Point(834, 126)
        Me.d41.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d41.Name = "d41"
        Me.d41.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d41.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d41.Size = New System.Drawing.Size(158, 21)
        Me.d41.TabIndex = 66
        Me.d40.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d40.Location = New System.Drawing.Point(834, 93)
        Me.d40.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d40.Name = "d40"
        Me.d40.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d40.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d40.Size = New System.Drawing.Size(158, 21)
        Me.d40.TabIndex = 65
        Me.d39.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d39.Location = New System.Drawing.Point(834, 60)
        Me.d39.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d39.Name = "d39"
        Me.d39.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d39.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d39.Size = New System.Drawing.Size(158, 21)
        Me.d39.TabIndex = 64
        Me.d38.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d38.Location = New System.Drawing.Point(834, 16)
        Me.d38.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d38.Name = "d38"
        Me.d38.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d38.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d38.Size = New System.Drawing.Size(158, 21)
        Me.d38.TabIndex = 67
        Me.UltraLabel726.Location = New System.Drawing.Point(803, 189)
        Me.UltraLabel726.Name = "UltraLabel726"
        Me.UltraLabel726.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel726.TabIndex = 54
        Me.UltraLabel726.Text = "43"
        Me.UltraLabel747.Location = New System.Drawing.Point(18, 189)
        Me.UltraLabel747.Name = "UltraLabel747"
        Me.UltraLabel747.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel747.TabIndex = 55
        Me.UltraLabel747.Text = "39. Износ на вратен дел од заем за кои во претходните даночни периоди било извр" & _
    "шено зголемување на даночната основа"
        Me.UltraLabel889.Location = New System.Drawing.Point(803, 156)
        Me.UltraLabel889.Name = "UltraLabel889"
        Me.UltraLabel889.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel889.TabIndex = 50
        Me.UltraLabel889.Text = "42"
        Me.UltraLabel890.Location = New System.Drawing.Point(18, 156)
        Me.UltraLabel890.Name = "UltraLabel890"
        Me.UltraLabel890.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel890.TabIndex = 51
        Me.UltraLabel890.Text = "38. Износ на наплатени побарувања за кои во претходниот период е зголемена даноч" & _
    "ната основа"
        Me.UltraLabel891.Location = New System.Drawing.Point(803, 123)
        Me.UltraLabel891.Name = "UltraLabel891"
        Me.UltraLabel891.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel891.TabIndex = 53
        Me.UltraLabel891.Text = "41"
        Me.UltraLabel892.Location = New System.Drawing.Point(18, 123)
        Me.UltraLabel892.Name = "UltraLabel892"
        Me.UltraLabel892.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel892.TabIndex = 52
        Me.UltraLabel892.Text = "IV  Намалување на даночна основа (АОП 42+ АОП 43+ АОП 44+ АОП 45+ АОП 46+ АОП " & _
    "47+ АОП 48)"
        Me.UltraLabel893.Location = New System.Drawing.Point(803, 90)
        Me.UltraLabel893.Name = "UltraLabel893"
        Me.UltraLabel893.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel893.TabIndex = 58
        Me.UltraLabel893.Text = "40"
        Me.UltraLabel894.Location = New System.Drawing.Point(18, 90)
        Me.UltraLabel894.Name = "UltraLabel894"
        Me.UltraLabel894.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel894.TabIndex = 59
        Me.UltraLabel894.Text = "III - Даночна основа (I+II)"
        Me.UltraLabel895.Location = New System.Drawing.Point(803, 46)
        Me.UltraLabel895.Name = "UltraLabel895"
        Me.UltraLabel895.Size = New System.Drawing.Size(25, 38)
        Me.UltraLabel895.TabIndex = 61
        Me.UltraLabel895.Text = "39"
        Me.UltraLabel896.Location = New System.Drawing.Point(803, 13)
        Me.UltraLabel896.Name = "UltraLabel896"
        Me.UltraLabel896.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel896.TabIndex = 57
        Me.UltraLabel896.Text = "38"
        Me.UltraLabel897.Location = New System.Drawing.Point(18, 46)
        Me.UltraLabel897.Name = "UltraLabel897"
        Me.UltraLabel897.Size = New System.Drawing.Size(779, 38)
        Me.UltraLabel897.TabIndex = 60
        Me.UltraLabel897.Text = "37, Други усогласувања на расходи"
        Me.UltraLabel898.Location = New System.Drawing.Point(18, 13)
        Me.UltraLabel898.Name = "UltraLabel898"
        Me.UltraLabel898.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel898.TabIndex = 56
        Me.UltraLabel898.Text = "36, Износ на камати на заеми добиени од содружници или акционери – нерезиденти с" & _
    "о најмалку од 20% учество во капиталот"
        Me.UltraTabPageControl28.Controls.Add(Me.d70)
        Me.UltraTabPageControl28.Controls.Add(Me.d65)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel963)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel748)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel962)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel749)
        Me.UltraTabPageControl28.Controls.Add(Me.d69)
        Me.UltraTabPageControl28.Controls.Add(Me.d64)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel961)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel750)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel960)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel751)
        Me.UltraTabPageControl28.Controls.Add(Me.d68)
        Me.UltraTabPageControl28.Controls.Add(Me.d63)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel959)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel752)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel958)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel753)
        Me.UltraTabPageControl28.Controls.Add(Me.d67)
        Me.UltraTabPageControl28.Controls.Add(Me.d62)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel957)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel754)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel956)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel755)
        Me.UltraTabPageControl28.Controls.Add(Me.d66)
        Me.UltraTabPageControl28.Controls.Add(Me.d61)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel955)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel756)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel954)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel757)
        Me.UltraTabPageControl28.Controls.Add(Me.d60)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel758)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel759)
        Me.UltraTabPageControl28.Controls.Add(Me.d59)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel760)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel761)
        Me.UltraTabPageControl28.Controls.Add(Me.d58)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel762)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel763)
        Me.UltraTabPageControl28.Controls.Add(Me.d57)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel764)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel765)
        Me.UltraTabPageControl28.Controls.Add(Me.d56)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel899)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel900)
        Me.UltraTabPageControl28.Controls.Add(Me.d55)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel901)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel902)
        Me.UltraTabPageControl28.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl28.Name = "UltraTabPageControl28"
        Me.UltraTabPageControl28.Size = New System.Drawing.Size(996, 567)
        Me.d70.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d70.Location = New System.Drawing.Point(825, 467)
        Me.d70.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d70.Name = "d70"
        Me.d70.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d70.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d70.Size = New System.Drawing.Size(158, 21)
        Me.d70.TabIndex = 136
        Me.d65.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d65.Location = New System.Drawing.Point(825, 314)
        Me.d65.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d65.Name = "d65"
        Me.d65.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d65.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d65.Size = New System.Drawing.Size(158, 21)
        Me.d65.TabIndex = 136
        Me.UltraLabel963.Location = New System.Drawing.Point(792, 464)
        Me.UltraLabel963.Name = "UltraLabel963"
        Me.UltraLabel963.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel963.TabIndex = 135
        Me.UltraLabel963.Text = "70"
        Me.UltraLabel748.Location = New System.Drawing.Point(792, 311)
        Me.UltraLabel748.Name = "UltraLabel748"
        Me.UltraLabel748.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel748.TabIndex = 135
        Me.UltraLabel748.Text = "65"
        Me.UltraLabel962.Location = New System.Drawing.Point(9, 464)
        Me.UltraLabel962.Name = "UltraLabel962"
        Me.UltraLabel962.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel962.TabIndex = 134
        Me.UltraLabel962.Text = "62. Вкупни трошоци за донација во спорт за која е користено намалување на пресмет" & _
    "аниот данок, по член 30-а од ЗДД"
        Me.UltraLabel749.Location = New System.Drawing.Point(9, 311)
        Me.UltraLabel749.Name = "UltraLabel749"
        Me.UltraLabel749.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel749.TabIndex = 134
        Me.UltraLabel749.Text = "57. Остварен вкупен приход во годината"
        Me.d69.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d69.Location = New System.Drawing.Point(825, 437)
        Me.d69.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d69.Name = "d69"
        Me.d69.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d69.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d69.Size = New System.Drawing.Size(158, 21)
        Me.d69.TabIndex = 133
        Me.d64.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d64.Location = New System.Drawing.Point(825, 284)
        Me.d64.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d64.Name = "d64"
        Me.d64.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d64.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d64.Size = New System.Drawing.Size(158, 21)
        Me.d64.TabIndex = 133
        Me.UltraLabel961.Location = New System.Drawing.Point(792, 434)
        Me.UltraLabel961.Name = "UltraLabel961"
        Me.UltraLabel961.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel961.TabIndex = 132
        Me.UltraLabel961.Text = "69"
        Me.UltraLabel750.Location = New System.Drawing.Point(792, 281)
        Me.UltraLabel750.Name = "UltraLabel750"
        Me.UltraLabel750.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel750.TabIndex = 132
        Me.UltraLabel750.Text = "64"
        Me.UltraLabel960.Location = New System.Drawing.Point(9, 434)
        Me.UltraLabel960.Name = "UltraLabel960"
        Me.UltraLabel960.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel960.TabIndex = 131
        Me.UltraLabel960.Text = "61. Вкупни трошоци за спонзорства во годината, за кои не се користи правото на на" & _
    "малување од Законот за донации и спонзорства во јавните дејности"
        Me.UltraLabel751.Location = New System.Drawing.Point(9, 281)
        Me.UltraLabel751.Name = "UltraLabel751"
        Me.UltraLabel751.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel751.TabIndex = 131
        Me.UltraLabel751.Text = "56. Пренесен неискористен дел на правото на намалување на данокот платен во стран" & _
    "ство до пропишаната стапка"
        Me.d68.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d68.Location = New System.Drawing.Point(825, 407)
        Me.d68.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d68.Name = "d68"
        Me.d68.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d68.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d68.Size = New System.Drawing.Size(158, 21)
        Me.d68.TabIndex = 130
        Me.d63.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d63.Location = New System.Drawing.Point(825, 254)
        Me.d63.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d63.Name = "d63"
        Me.d63.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d63.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d63.Size = New System.Drawing.Size(158, 21)
        Me.d63.TabIndex = 130
        Me.UltraLabel959.Location = New System.Drawing.Point(792, 404)
        Me.UltraLabel959.Name = "UltraLabel959"
        Me.UltraLabel959.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel959.TabIndex = 129
        Me.UltraLabel959.Text = "68"
        Me.UltraLabel752.Location = New System.Drawing.Point(792, 251)
        Me.UltraLabel752.Name = "UltraLabel752"
        Me.UltraLabel752.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel752.TabIndex = 129
        Me.UltraLabel752.Text = "63"
        Me.UltraLabel958.Location = New System.Drawing.Point(9, 404)
        Me.UltraLabel958.Name = "UltraLabel958"
        Me.UltraLabel958.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel958.TabIndex = 128
        Me.UltraLabel958.Text = "60. Вкупни трошоци за спонзорства во годината, за кои се користи правото на намал" & _
    "ување од Законот за донации и спонзорства во јавните дејности"
        Me.UltraLabel753.Location = New System.Drawing.Point(9, 251)
        Me.UltraLabel753.Name = "UltraLabel753"
        Me.UltraLabel753.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel753.TabIndex = 128
        Me.UltraLabel753.Text = "55. Пренесен неискористен дел на правото на намалување на данокот по одредбите о" & _
    "д член 30 од ЗДД"
        Me.d67.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d67.Location = New System.Drawing.Point(825, 377)
        Me.d67.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d67.Name = "d67"
        Me.d67.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d67.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d67.Size = New System.Drawing.Size(158, 21)
        Me.d67.TabIndex = 127
        Me.d62.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d62.Location = New System.Drawing.Point(825, 224)
        Me.d62.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d62.Name = "d62"
        Me.d62.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d62.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d62.Size = New System.Drawing.Size(158, 21)
        Me.d62.TabIndex = 127
        Me.UltraLabel957.Location = New System.Drawing.Point(792, 374)
        Me.UltraLabel957.Name = "UltraLabel957"
        Me.UltraLabel957.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel957.TabIndex = 126
        Me.UltraLabel957.Text = "67"
        Me.UltraLabel754.Location = New System.Drawing.Point(792, 221)
        Me.UltraLabel754.Name = "UltraLabel754"
        Me.UltraLabel754.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel754.TabIndex = 126
        Me.UltraLabel754.Text = "62"
        Me.UltraLabel956.Location = New System.Drawing.Point(9, 374)
        Me.UltraLabel956.Name = "UltraLabel956"
        Me.UltraLabel956.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel956.TabIndex = 125
        Me.UltraLabel956.Text = "59. Вкупни трошоци за донации во годината за кои не се користи правото на намалув" & _
    "ање од Законот за донации и спонзорства во јавните дејности"
        Me.UltraLabel755.Location = New System.Drawing.Point(9, 221)
        Me.UltraLabel755.Name = "UltraLabel755"
        Me.UltraLabel755.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel755.TabIndex = 125
        Me.UltraLabel755.Text = "54. Остварена загуба намалена за непризнаените расходи од тековната година која м" & _
    "оже да се пренесе во наредните три години"
        Me.d66.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d66.Location = New System.Drawing.Point(825, 347)
        Me.d66.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d66.Name = "d66"
        Me.d66.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d66.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d66.Size = New System.Drawing.Size(158, 21)
        Me.d66.TabIndex = 124
        Me.d61.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d61.Location = New System.Drawing.Point(825, 194)
        Me.d61.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d61.Name = "d61"
        Me.d61.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d61.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d61.Size = New System.Drawing.Size(158, 21)
        Me.d61.TabIndex = 124
        Me.UltraLabel955.Location = New System.Drawing.Point(792, 344)
        Me.UltraLabel955.Name = "UltraLabel955"
        Me.UltraLabel955.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel955.TabIndex = 123
        Me.UltraLabel955.Text = "66"
        Me.UltraLabel756.Location = New System.Drawing.Point(792, 191)
        Me.UltraLabel756.Name = "UltraLabel756"
        Me.UltraLabel756.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel756.TabIndex = 123
        Me.UltraLabel756.Text = "61"
        Me.UltraLabel954.Location = New System.Drawing.Point(9, 344)
        Me.UltraLabel954.Name = "UltraLabel954"
        Me.UltraLabel954.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel954.TabIndex = 122
        Me.UltraLabel954.Text = "58. Вкупни трошоци за донации во годината за кои се користи правото на намалуван" & _
    "ње од Законот за донации и спонзорства во јавните дејности"
        Me.UltraLabel757.Location = New System.Drawing.Point(9, 191)
        Me.UltraLabel757.Name = "UltraLabel757"
        Me.UltraLabel757.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel757.TabIndex = 122
        Me.UltraLabel757.Text = "53. Загуби од претходни години за кои правото на покритие во рок од три години н" & _
    "е е изминато"
        Me.d60.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d60.Location = New System.Drawing.Point(825, 164)
        Me.d60.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d60.Name = "d60"
        Me.d60.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d60.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d60.Size = New System.Drawing.Size(158, 21)
        Me.d60.TabIndex = 121
        Me.UltraLabel758.Location = New System.Drawing.Point(792, 161)
        Me.UltraLabel758.Name = "UltraLabel758"
        Me.UltraLabel758.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel758.TabIndex = 120
        Me.UltraLabel758.Text = "60"
        Me.UltraLabel759.Location = New System.Drawing.Point(9, 161)
        Me.UltraLabel759.Name = "UltraLabel759"
        Me.UltraLabel759.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel759.TabIndex = 119
        Me.UltraLabel759.Text = "IX   -  ПОСЕБНИ ПОДАТОЦИ    Вкупен износ на извршени вложувања од добивката " & _
    "(реинвестирана)"
        Me.d59.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d59.Location = New System.Drawing.Point(825, 134)
        Me.d59.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d59.Name = "d59"
        Me.d59.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d59.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d59.Size = New System.Drawing.Size(158, 21)
        Me.d59.TabIndex = 118
        Me.UltraLabel760.Location = New System.Drawing.Point(792, 131)
        Me.UltraLabel760.Name = "UltraLabel760"
        Me.UltraLabel760.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel760.TabIndex = 117
        Me.UltraLabel760.Text = "59"
        Me.UltraLabel761.Location = New System.Drawing.Point(9, 131)
        Me.UltraLabel761.Name = "UltraLabel761"
        Me.UltraLabel761.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel761.TabIndex = 116
        Me.UltraLabel761.Text = "51. Износ за доплата / повеќе платен износ (АОП 56-АОП 57-АОП 58)"
        Me.d58.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d58.Location = New System.Drawing.Point(825, 104)
        Me.d58.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d58.Name = "d58"
        Me.d58.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d58.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d58.Size = New System.Drawing.Size(158, 21)
        Me.d58.TabIndex = 115
        Me.UltraLabel762.Location = New System.Drawing.Point(792, 101)
        Me.UltraLabel762.Name = "UltraLabel762"
        Me.UltraLabel762.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel762.TabIndex = 114
        Me.UltraLabel762.Text = "58"
        Me.UltraLabel763.Location = New System.Drawing.Point(9, 101)
        Me.UltraLabel763.Name = "UltraLabel763"
        Me.UltraLabel763.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel763.TabIndex = 113
        Me.UltraLabel763.Text = "50. Износ на повеќе платен данок на добивка пренесен од претходните даночни перио" & _
    "ди"
        Me.d57.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d57.Location = New System.Drawing.Point(825, 74)
        Me.d57.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d57.Name = "d57"
        Me.d57.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d57.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d57.Size = New System.Drawing.Size(158, 21)
        Me.d57.TabIndex = 112
        Me.UltraLabel764.Location = New System.Drawing.Point(792, 71)
        Me.UltraLabel764.Name = "UltraLabel764"
        Me.UltraLabel764.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel764.TabIndex = 111
        Me.UltraLabel764.Text = "57"
        Me.UltraLabel765.Location = New System.Drawing.Point(9, 71)
        Me.UltraLabel765.Name = "UltraLabel765"
        Me.UltraLabel765.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel765.TabIndex = 110
        Me.UltraLabel765.Text = "49. Платени аконтации на данокот на добивка за даночниот период"
        Me.d56.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d56.Location = New System.Drawing.Point(825, 44)
        Me.d56.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d56.Name = "d56"
        Me.d56.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d56.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d56.Size = New System.Drawing.Size(158, 21)
        Me.d56.TabIndex = 109
        Me.UltraLabel899.Location = New System.Drawing.Point(792, 41)
        Me.UltraLabel899.Name = "UltraLabel899"
        Me.UltraLabel899.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel899.TabIndex = 108
        Me.UltraLabel899.Text = "56"
        Me.UltraLabel900.Location = New System.Drawing.Point(9, 41)
        Me.UltraLabel900.Name = "UltraLabel900"
        Me.UltraLabel900.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel900.TabIndex = 107
        Me.UltraLabel900.Text = "VIII  - Пресметан данок по намалување (VI-VII)"
        Me.d55.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d55.Location = New System.Drawing.Point(825, 14)
        Me.d55.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d55.Name = "d55"
        Me.d55.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d55.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d55.Size = New System.Drawing.Size(158, 21)
        Me.d55.TabIndex = 106
        Me.UltraLabel901.Location = New System.Drawing.Point(792, 11)
        Me.UltraLabel901.Name = "UltraLabel901"
        Me.UltraLabel901.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel901.TabIndex = 105
        Me.UltraLabel901.Text = "55"
        Me.UltraLabel902.Location = New System.Drawing.Point(9, 11)
        Me.UltraLabel902.Name = "UltraLabel902"
        Me.UltraLabel902.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel902.TabIndex = 104
        Me.UltraLabel902.Text = "48. Износ на пресметано даночно олеснување за дадена донација утврдена во согласно" & _
    "ст со член 30-а од ЗДД"
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel922)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel923)
        Me.UltraTabPageControl5.Controls.Add(Me.pbu220)
        Me.UltraTabPageControl5.Controls.Add(Me.bu220)
        Me.UltraTabPageControl5.Controls.Add(Me.pbu219)
        Me.UltraTabPageControl5.Controls.Add(Me.bu219)
        Me.UltraTabPageControl5.Controls.Add(Me.pbu218)
        Me.UltraTabPageControl5.Controls.Add(Me.bu218)
        Me.UltraTabPageControl5.Controls.Add(Me.pbu213)
        Me.UltraTabPageControl5.Controls.Add(Me.bu213)
        Me.UltraTabPageControl5.Controls.Add(Me.pbu217)
        Me.UltraTabPageControl5.Controls.Add(Me.bu217)
        Me.UltraTabPageControl5.Controls.Add(Me.pbu212)
        Me.UltraTabPageControl5.Controls.Add(Me.bu212)
        Me.UltraTabPageControl5.Controls.Add(Me.pbu216)
        Me.UltraTabPageControl5.Controls.Add(Me.bu216)
        Me.UltraTabPageControl5.Controls.Add(Me.pbu211)
        Me.UltraTabPageControl5.Controls.Add(Me.bu211)
        Me.UltraTabPageControl5.Controls.Add(Me.pbu215)
        Me.UltraTabPageControl5.Controls.Add(Me.bu215)
        Me.UltraTabPageControl5.Controls.Add(Me.pbu210)
        Me.UltraTabPageControl5.Controls.Add(Me.bu210)
        Me.UltraTabPageControl5.Controls.Add(Me.pbu214)
        Me.UltraTabPageControl5.Controls.Add(Me.bu214)
        Me.UltraTabPageControl5.Controls.Add(Me.pbu209)
    End Sub

End Class
