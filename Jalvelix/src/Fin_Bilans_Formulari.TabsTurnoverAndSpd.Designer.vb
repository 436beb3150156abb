Partial Class Fin_Bilans_Formulari
  Inherits System.Windows.Forms.Form

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart29()
    Dim Appearance281 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim UltraTab26 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
    Dim UltraTab25 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
    Dim UltraTab23 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
    Dim UltraTab24 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
    Dim UltraTab27 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
    Dim UltraTab10 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
    Dim UltraTab11 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
    Dim UltraTab12 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
    Dim UltraTab28 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
    Dim UltraTab29 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
    Dim UltraTab13 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
    Dim UltraTab14 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
    Dim UltraTab15 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
    Dim UltraTab16 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
    Dim UltraTab17 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
    Dim UltraTab18 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
    Dim UltraTab19 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
    Dim UltraTab22 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
    Dim UltraTab20 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
    Dim UltraTab21 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
    Dim UltraTab30 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
    Dim UltraTab31 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
    Dim UltraTab32 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
    Dim UltraTab33 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
    Dim UltraTab34 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
    Dim Appearance291 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance292 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance293 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance294 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance295 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance296 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance297 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance298 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance299 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    '
    'UltraLabel819
    '
    Me.UltraLabel819.TabIndex = 282
    Me.UltraLabel819.Text = "724"
    '
    'UltraLabel822
    '
    Appearance281.TextHAlignAsString = "Left"
    Appearance281.TextVAlignAsString = "Middle"
    Me.UltraLabel822.Appearance = Appearance281
    Me.UltraLabel822.Location = New System.Drawing.Point(784, 61)
    Me.UltraLabel822.Name = "UltraLabel822"
    Me.UltraLabel822.Size = New System.Drawing.Size(35, 20)
    Me.UltraLabel822.TabIndex = 271
    Me.UltraLabel822.Text = "723"
    '
    'UltraTabPageControl22
    '
    Me.UltraTabPageControl22.Controls.Add(Me.v07)
    Me.UltraTabPageControl22.Controls.Add(Me.v06)
    Me.UltraTabPageControl22.Controls.Add(Me.v05)
    Me.UltraTabPageControl22.Controls.Add(Me.v04)
    Me.UltraTabPageControl22.Controls.Add(Me.v03)
    Me.UltraTabPageControl22.Controls.Add(Me.v02)
    Me.UltraTabPageControl22.Controls.Add(Me.v01)
    Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel415)
    Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel420)
    Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel438)
    Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel450)
    Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel481)
    Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel495)
    Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel500)
    Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel609)
    Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel610)
    Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel611)
    Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel612)
    Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel614)
    Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel615)
    Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel616)
    Me.UltraTabPageControl22.Controls.Add(Me.UltraLabel623)
    Me.UltraTabPageControl22.Location = New System.Drawing.Point(1, 20)
    Me.UltraTabPageControl22.Name = "UltraTabPageControl22"
    Me.UltraTabPageControl22.Size = New System.Drawing.Size(1000, 590)
    '
    'v07
    '
    Me.v07.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
    Me.v07.Location = New System.Drawing.Point(823, 290)
    Me.v07.MaskInput = "-nnn,nnn,nnn,nnn"
    Me.v07.Name = "v07"
    Me.v07.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.v07.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.v07.Size = New System.Drawing.Size(158, 21)
    Me.v07.TabIndex = 56
    '
    'v06
    '
    Me.v06.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
    Me.v06.Location = New System.Drawing.Point(825, 257)
    Me.v06.MaskInput = "-nnn,nnn,nnn,nnn"
    Me.v06.Name = "v06"
    Me.v06.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.v06.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.v06.Size = New System.Drawing.Size(158, 21)
    Me.v06.TabIndex = 56
    '
    'v05
    '
    Me.v05.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
    Me.v05.Location = New System.Drawing.Point(825, 221)
    Me.v05.MaskInput = "-nnn,nnn,nnn,nnn"
    Me.v05.Name = "v05"
    Me.v05.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.v05.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.v05.Size = New System.Drawing.Size(158, 21)
    Me.v05.TabIndex = 57
    '
    'v04
    '
    Me.v04.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
    Me.v04.Location = New System.Drawing.Point(825, 188)
    Me.v04.MaskInput = "-nnn,nnn,nnn,nnn"
    Me.v04.Name = "v04"
    Me.v04.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.v04.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.v04.Size = New System.Drawing.Size(158, 21)
    Me.v04.TabIndex = 58
    '
    'v03
    '
    Me.v03.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
    Me.v03.Location = New System.Drawing.Point(825, 155)
    Me.v03.MaskInput = "-nnn,nnn,nnn,nnn"
    Me.v03.Name = "v03"
    Me.v03.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.v03.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.v03.Size = New System.Drawing.Size(158, 21)
    Me.v03.TabIndex = 53
    '
    'v02
    '
    Me.v02.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
    Me.v02.Location = New System.Drawing.Point(825, 122)
    Me.v02.MaskInput = "-nnn,nnn,nnn,nnn"
    Me.v02.Name = "v02"
    Me.v02.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.v02.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.v02.Size = New System.Drawing.Size(158, 21)
    Me.v02.TabIndex = 54
    '
    'v01
    '
    Me.v01.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
    Me.v01.Location = New System.Drawing.Point(825, 89)
    Me.v01.MaskInput = "-nnn,nnn,nnn,nnn"
    Me.v01.Name = "v01"
    Me.v01.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.v01.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.v01.Size = New System.Drawing.Size(158, 21)
    Me.v01.TabIndex = 55
    '
    'UltraLabel415
    '
    Me.UltraLabel415.Location = New System.Drawing.Point(790, 287)
    Me.UltraLabel415.Name = "UltraLabel415"
    Me.UltraLabel415.Size = New System.Drawing.Size(25, 27)
    Me.UltraLabel415.TabIndex = 39
    Me.UltraLabel415.Text = "07"
    '
    'UltraLabel420
    '
    Me.UltraLabel420.Location = New System.Drawing.Point(792, 254)
    Me.UltraLabel420.Name = "UltraLabel420"
    Me.UltraLabel420.Size = New System.Drawing.Size(25, 27)
    Me.UltraLabel420.TabIndex = 39
    Me.UltraLabel420.Text = "06"
    '
    'UltraLabel438
    '
    Me.UltraLabel438.Location = New System.Drawing.Point(7, 287)
    Me.UltraLabel438.Name = "UltraLabel438"
    Me.UltraLabel438.Size = New System.Drawing.Size(779, 27)
    Me.UltraLabel438.TabIndex = 40
    Me.UltraLabel438.Text = "4. Износ на платени аконтации на данокот на добивка"
    '
    'UltraLabel450
    '
    Me.UltraLabel450.Location = New System.Drawing.Point(9, 254)
    Me.UltraLabel450.Name = "UltraLabel450"
    Me.UltraLabel450.Size = New System.Drawing.Size(779, 27)
    Me.UltraLabel450.TabIndex = 40
    Me.UltraLabel450.Text = "3. Годишен данок на вкупен приход (реден број 1 x 2/100)"
    '
    'UltraLabel481
    '
    Me.UltraLabel481.Location = New System.Drawing.Point(792, 218)
    Me.UltraLabel481.Name = "UltraLabel481"
    Me.UltraLabel481.Size = New System.Drawing.Size(25, 27)
    Me.UltraLabel481.TabIndex = 35
    Me.UltraLabel481.Text = "05"
    '
    'UltraLabel495
    '
    Me.UltraLabel495.Location = New System.Drawing.Point(794, 185)
    Me.UltraLabel495.Name = "UltraLabel495"
    Me.UltraLabel495.Size = New System.Drawing.Size(25, 27)
    Me.UltraLabel495.TabIndex = 32
    Me.UltraLabel495.Text = "04"
    '
    'UltraLabel500
    '
    Me.UltraLabel500.Location = New System.Drawing.Point(9, 185)
    Me.UltraLabel500.Name = "UltraLabel500"
    Me.UltraLabel500.Size = New System.Drawing.Size(779, 27)
    Me.UltraLabel500.TabIndex = 34
    Me.UltraLabel500.Text = "1.3. Удел во добивката на придружените друштва"
    '
    'UltraLabel609
    '
    Me.UltraLabel609.Location = New System.Drawing.Point(9, 221)
    Me.UltraLabel609.Name = "UltraLabel609"
    Me.UltraLabel609.Size = New System.Drawing.Size(779, 27)
    Me.UltraLabel609.TabIndex = 33
    Me.UltraLabel609.Text = "2. Пропишана стапка (стапка од член 38-д на ЗДД)"
    '
    'UltraLabel610
    '
    Me.UltraLabel610.Location = New System.Drawing.Point(794, 152)
    Me.UltraLabel610.Name = "UltraLabel610"
    Me.UltraLabel610.Size = New System.Drawing.Size(25, 27)
    Me.UltraLabel610.TabIndex = 37
    Me.UltraLabel610.Text = "03"
    '
    'UltraLabel611
    '
    Me.UltraLabel611.Location = New System.Drawing.Point(9, 152)
    Me.UltraLabel611.Name = "UltraLabel611"
    Me.UltraLabel611.Size = New System.Drawing.Size(779, 27)
    Me.UltraLabel611.TabIndex = 36
    Me.UltraLabel611.Text = "1.2. Финансиски приходи"
    '
    'UltraLabel612
    '
    Me.UltraLabel612.Location = New System.Drawing.Point(794, 119)
    Me.UltraLabel612.Name = "UltraLabel612"
    Me.UltraLabel612.Size = New System.Drawing.Size(25, 27)
    Me.UltraLabel612.TabIndex = 44
    Me.UltraLabel612.Text = "02"
    '
    'UltraLabel614
    '
    Me.UltraLabel614.Location = New System.Drawing.Point(794, 86)
    Me.UltraLabel614.Name = "UltraLabel614"
    Me.UltraLabel614.Size = New System.Drawing.Size(25, 27)
    Me.UltraLabel614.TabIndex = 46
    Me.UltraLabel614.Text = "01"
    '
    'UltraLabel615
    '
    Me.UltraLabel615.Location = New System.Drawing.Point(9, 119)
    Me.UltraLabel615.Name = "UltraLabel615"
    Me.UltraLabel615.Size = New System.Drawing.Size(779, 27)
    Me.UltraLabel615.TabIndex = 43
    Me.UltraLabel615.Text = "1.1. Приходи од работењето"
    '
    'UltraLabel616
    '
    Me.UltraLabel616.Location = New System.Drawing.Point(9, 86)
    Me.UltraLabel616.Name = "UltraLabel616"
    Me.UltraLabel616.Size = New System.Drawing.Size(779, 27)
    Me.UltraLabel616.TabIndex = 45
    Me.UltraLabel616.Text = "1. Вкупен приход утврден во Билансот на успех"
    '
    'UltraLabel623
    '
    Me.UltraLabel623.Location = New System.Drawing.Point(7, 19)
    Me.UltraLabel623.Name = "UltraLabel623"
    Me.UltraLabel623.Size = New System.Drawing.Size(779, 28)
    Me.UltraLabel623.TabIndex = 42
    Me.UltraLabel623.Text = "УТВРДУВАЊЕ НА ГОДИШЕН ДАНОК НА ВКУПЕН ПРИХОД"
    '
    'UltraTabPageControl23
    '
    Me.UltraTabPageControl23.Controls.Add(Me.Ultratabkontrola1)
    Me.UltraTabPageControl23.Location = New System.Drawing.Point(-10000, -10000)
    Me.UltraTabPageControl23.Name = "UltraTabPageControl23"
    Me.UltraTabPageControl23.Size = New System.Drawing.Size(1000, 590)
    '
    'Ultratabkontrola1
    '
    Me.Ultratabkontrola1.Controls.Add(Me.UltraTabSharedControlsPage6)
    Me.Ultratabkontrola1.Controls.Add(Me.UltraTabPageControl24)
    Me.Ultratabkontrola1.Controls.Add(Me.UltraTabPageControl25)
    Me.Ultratabkontrola1.Controls.Add(Me.UltraTabPageControl26)
    Me.Ultratabkontrola1.Controls.Add(Me.UltraTabPageControl27)
    Me.Ultratabkontrola1.Controls.Add(Me.UltraTabPageControl28)
    Me.Ultratabkontrola1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Ultratabkontrola1.Location = New System.Drawing.Point(0, 0)
    Me.Ultratabkontrola1.Name = "Ultratabkontrola1"
    Me.Ultratabkontrola1.SharedControlsPage = Me.UltraTabSharedControlsPage6
    Me.Ultratabkontrola1.Size = New System.Drawing.Size(1000, 590)
    Me.Ultratabkontrola1.Style = CType(4, Infragistics.Win.UltraWinTabControl.UltraTabControlStyle)
    Me.Ultratabkontrola1.TabIndex = 0
    UltraTab26.TabPage = Me.UltraTabPageControl24
    UltraTab26.Text = "ДБ Даночна Основица - СТР 1"
    UltraTab25.TabPage = Me.UltraTabPageControl27
    UltraTab25.Text = "ДБ Даночна Основица - СТР 2"
    UltraTab23.TabPage = Me.UltraTabPageControl25
    UltraTab23.Text = "ДБ Даночна Основица - СТР 3"
    UltraTab24.TabPage = Me.UltraTabPageControl26
    UltraTab24.Text = "ДБ Посебни податоци"
    UltraTab27.TabPage = Me.UltraTabPageControl28
    UltraTab27.Text = "Финансиски Резултати"
    Me.Ultratabkontrola1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab26, UltraTab25, UltraTab23, UltraTab24, UltraTab27})
    Me.Ultratabkontrola1.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Standard
    '
    'UltraTabSharedControlsPage6
    '
    Me.UltraTabSharedControlsPage6.Location = New System.Drawing.Point(-10000, -10000)
    Me.UltraTabSharedControlsPage6.Name = "UltraTabSharedControlsPage6"
    Me.UltraTabSharedControlsPage6.Size = New System.Drawing.Size(996, 567)
    '
    'UltraTabPageControl1
    '
    Me.UltraTabPageControl1.Controls.Add(Me.UltraTabControl2)
    Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
    Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
    Me.UltraTabPageControl1.Size = New System.Drawing.Size(1002, 611)
    '
    'UltraTabControl2
    '
    Me.UltraTabControl2.Controls.Add(Me.UltraTabSharedControlsPage2)
    Me.UltraTabControl2.Controls.Add(Me.UltraTabPageControl5)
    Me.UltraTabControl2.Controls.Add(Me.UltraTabPageControl6)
    Me.UltraTabControl2.Controls.Add(Me.UltraTabPageControl7)
    Me.UltraTabControl2.Controls.Add(Me.UltraTabPageControl8)
    Me.UltraTabControl2.Controls.Add(Me.UltraTabPageControl9)
    Me.UltraTabControl2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.UltraTabControl2.Location = New System.Drawing.Point(0, 0)
    Me.UltraTabControl2.Name = "UltraTabControl2"
    Me.UltraTabControl2.SharedControlsPage = Me.UltraTabSharedControlsPage2
    Me.UltraTabControl2.Size = New System.Drawing.Size(1002, 611)
    Me.UltraTabControl2.TabIndex = 0
    UltraTab10.TabPage = Me.UltraTabPageControl5
    UltraTab10.Text = "Страна 1"
    UltraTab11.TabPage = Me.UltraTabPageControl6
    UltraTab11.Text = "Страна 2"
    UltraTab12.TabPage = Me.UltraTabPageControl7
    UltraTab12.Text = "Страна 3"
    UltraTab28.TabPage = Me.UltraTabPageControl8
    UltraTab28.Text = "Страна 4"
    UltraTab29.TabPage = Me.UltraTabPageControl9
    UltraTab29.Text = "Страна 5"
    Me.UltraTabControl2.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab10, UltraTab11, UltraTab12, UltraTab28, UltraTab29})
    '
    'UltraTabSharedControlsPage2
    '
    Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
    Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
    Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(998, 585)
    '
    'UltraTabPageControl2
    '
    Me.UltraTabPageControl2.Controls.Add(Me.UltraTabControl3)
    Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
    Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
    Me.UltraTabPageControl2.Size = New System.Drawing.Size(1002, 611)
    '
    'UltraTabControl3
    '
    Me.UltraTabControl3.Controls.Add(Me.UltraTabPageControl10)
    Me.UltraTabControl3.Controls.Add(Me.UltraTabSharedControlsPage3)
    Me.UltraTabControl3.Controls.Add(Me.UltraTabPageControl11)
    Me.UltraTabControl3.Controls.Add(Me.UltraTabPageControl12)
    Me.UltraTabControl3.Controls.Add(Me.UltraTabPageControl13)
    Me.UltraTabControl3.Controls.Add(Me.UltraTabPageControl14)
    Me.UltraTabControl3.Controls.Add(Me.UltraTabPageControl20)
    Me.UltraTabControl3.Dock = System.Windows.Forms.DockStyle.Fill
    Me.UltraTabControl3.Location = New System.Drawing.Point(0, 0)
    Me.UltraTabControl3.Name = "UltraTabControl3"
    Me.UltraTabControl3.SharedControlsPage = Me.UltraTabSharedControlsPage3
    Me.UltraTabControl3.Size = New System.Drawing.Size(1002, 611)
    Me.UltraTabControl3.TabIndex = 0
    UltraTab13.TabPage = Me.UltraTabPageControl10
    UltraTab13.Text = "Страна 1"
    UltraTab14.TabPage = Me.UltraTabPageControl11
    UltraTab14.Text = "Страна 2"
    UltraTab15.TabPage = Me.UltraTabPageControl12
    UltraTab15.Text = "Страна 3"
    UltraTab16.TabPage = Me.UltraTabPageControl13
    UltraTab16.Text = "Страна 4"
    UltraTab17.TabPage = Me.UltraTabPageControl14
    UltraTab17.Text = "Страна 5"
    UltraTab18.TabPage = Me.UltraTabPageControl20
    UltraTab18.Text = "Страна 6"
    Me.UltraTabControl3.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab13, UltraTab14, UltraTab15, UltraTab16, UltraTab17, UltraTab18})
    '
    'UltraTabSharedControlsPage3
    '
    Me.UltraTabSharedControlsPage3.Location = New System.Drawing.Point(-10000, -10000)
    Me.UltraTabSharedControlsPage3.Name = "UltraTabSharedControlsPage3"
    Me.UltraTabSharedControlsPage3.Size = New System.Drawing.Size(998, 585)
    '
    'UltraTabPageControl3
    '
    Me.UltraTabPageControl3.Controls.Add(Me.UltraTabControl4)
    Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
    Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
    Me.UltraTabPageControl3.Size = New System.Drawing.Size(1002, 611)
    '
    'UltraTabControl4
    '
    Me.UltraTabControl4.Controls.Add(Me.UltraTabSharedControlsPage4)
    Me.UltraTabControl4.Controls.Add(Me.UltraTabPageControl15)
    Me.UltraTabControl4.Controls.Add(Me.UltraTabPageControl16)
    Me.UltraTabControl4.Controls.Add(Me.UltraTabPageControl17)
    Me.UltraTabControl4.Controls.Add(Me.UltraTabPageControl18)
    Me.UltraTabControl4.Controls.Add(Me.UltraTabPageControl19)
    Me.UltraTabControl4.Controls.Add(Me.UltraTabPageControl21)
    Me.UltraTabControl4.Controls.Add(Me.UltraTabPageControl30)
    Me.UltraTabControl4.Dock = System.Windows.Forms.DockStyle.Fill
    Me.UltraTabControl4.Location = New System.Drawing.Point(0, 0)
    Me.UltraTabControl4.Name = "UltraTabControl4"
    Me.UltraTabControl4.SharedControlsPage = Me.UltraTabSharedControlsPage4
    Me.UltraTabControl4.Size = New System.Drawing.Size(1002, 611)
    Me.UltraTabControl4.TabIndex = 0
    UltraTab19.TabPage = Me.UltraTabPageControl15
    UltraTab19.Text = "Страна 1"
    UltraTab22.TabPage = Me.UltraTabPageControl16
    UltraTab22.Text = "Страна 2"
    UltraTab20.TabPage = Me.UltraTabPageControl17
    UltraTab20.Text = "Страна 3"
    UltraTab21.TabPage = Me.UltraTabPageControl18
    UltraTab21.Text = "Страна 4"
    UltraTab30.TabPage = Me.UltraTabPageControl19
    UltraTab30.Text = "Страна 5"
    UltraTab31.TabPage = Me.UltraTabPageControl21
    UltraTab31.Text = "Страна 6"
    UltraTab32.TabPage = Me.UltraTabPageControl30
    UltraTab32.Text = "Страна 7"
    Me.UltraTabControl4.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab19, UltraTab22, UltraTab20, UltraTab21, UltraTab30, UltraTab31, UltraTab32})
    '
    'UltraTabSharedControlsPage4
    '
    Me.UltraTabSharedControlsPage4.Location = New System.Drawing.Point(-10000, -10000)
    Me.UltraTabSharedControlsPage4.Name = "UltraTabSharedControlsPage4"
    Me.UltraTabSharedControlsPage4.Size = New System.Drawing.Size(998, 585)
    '
    'UltraTabPageControl4
    '
    Me.UltraTabPageControl4.Controls.Add(Me.UltraTabControl5)
    Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
    Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
    Me.UltraTabPageControl4.Size = New System.Drawing.Size(1002, 611)
    '
    'UltraTabControl5
    '
    Me.UltraTabControl5.Controls.Add(Me.UltraTabSharedControlsPage5)
    Me.UltraTabControl5.Controls.Add(Me.UltraTabPageControl22)
    Me.UltraTabControl5.Controls.Add(Me.UltraTabPageControl23)
    Me.UltraTabControl5.Dock = System.Windows.Forms.DockStyle.Fill
    Me.UltraTabControl5.Location = New System.Drawing.Point(0, 0)
    Me.UltraTabControl5.Name = "UltraTabControl5"
    Me.UltraTabControl5.SharedControlsPage = Me.UltraTabSharedControlsPage5
    Me.UltraTabControl5.Size = New System.Drawing.Size(1002, 611)
    Me.UltraTabControl5.Style = CType(9, Infragistics.Win.UltraWinTabControl.UltraTabControlStyle)
    Me.UltraTabControl5.TabIndex = 5
    UltraTab33.TabPage = Me.UltraTabPageControl22
    UltraTab33.Text = "Даночен Биланс на Вкупен Промет"
    UltraTab33.Visible = False
    UltraTab34.TabPage = Me.UltraTabPageControl23
    UltraTab34.Text = "Даночен Биланс"
    UltraTab34.Visible = False
    Me.UltraTabControl5.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab33, UltraTab34})
    Me.UltraTabControl5.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2007
    '
    'UltraTabSharedControlsPage5
    '
    Me.UltraTabSharedControlsPage5.Location = New System.Drawing.Point(-10000, -10000)
    Me.UltraTabSharedControlsPage5.Name = "UltraTabSharedControlsPage5"
    Me.UltraTabSharedControlsPage5.Size = New System.Drawing.Size(1000, 590)
    '
    'UltraTabPageControl29
    '
    Me.UltraTabPageControl29.Controls.Add(Me.UltraLabel784)
    Me.UltraTabPageControl29.Controls.Add(Me.UltraLabel783)
    Me.UltraTabPageControl29.Controls.Add(Me.UltraLabel782)
    Me.UltraTabPageControl29.Controls.Add(Me.UltraLabel787)
    Me.UltraTabPageControl29.Controls.Add(Me.UltraLabel786)
    Me.UltraTabPageControl29.Controls.Add(Me.UltraLabel785)
    Me.UltraTabPageControl29.Controls.Add(Me.UltraLabel781)
    Me.UltraTabPageControl29.Controls.Add(Me.UltraLabel779)
    Me.UltraTabPageControl29.Controls.Add(Me.UltraLabel778)
    Me.UltraTabPageControl29.Controls.Add(Me.SPD_ID4)
    Me.UltraTabPageControl29.Controls.Add(Me.SPD_ID3)
    Me.UltraTabPageControl29.Controls.Add(Me.SPD_ID2)
    Me.UltraTabPageControl29.Controls.Add(Me.SPD_ID1)
    Me.UltraTabPageControl29.Controls.Add(Me.SPD_SHUMA)
    Me.UltraTabPageControl29.Controls.Add(Me.SPD_Vkup)
    Me.UltraTabPageControl29.Controls.Add(Me.SPD_SHUMA4)
    Me.UltraTabPageControl29.Controls.Add(Me.SPD_SHUMA3)
    Me.UltraTabPageControl29.Controls.Add(Me.SPD_SHUMA2)
    Me.UltraTabPageControl29.Controls.Add(Me.SPD_SHUMA1)
    Me.UltraTabPageControl29.Controls.Add(Me.SPD_EMRI4)
    Me.UltraTabPageControl29.Controls.Add(Me.SPD_EMRI3)
    Me.UltraTabPageControl29.Controls.Add(Me.SPD_EMRI2)
    Me.UltraTabPageControl29.Controls.Add(Me.SPD_EMRI1)
    Me.UltraTabPageControl29.Location = New System.Drawing.Point(-10000, -10000)
    Me.UltraTabPageControl29.Name = "UltraTabPageControl29"
    Me.UltraTabPageControl29.Size = New System.Drawing.Size(1002, 611)
    '
    'UltraLabel784
    '
    Appearance291.TextHAlignAsString = "Center"
    Appearance291.TextVAlignAsString = "Middle"
    Me.UltraLabel784.Appearance = Appearance291
    Me.UltraLabel784.Location = New System.Drawing.Point(855, 34)
    Me.UltraLabel784.Name = "UltraLabel784"
    Me.UltraLabel784.Size = New System.Drawing.Size(116, 21)
    Me.UltraLabel784.TabIndex = 186
    Me.UltraLabel784.Text = "Почетни вчитувања"
    '
    'UltraLabel783
    '
    Appearance292.TextHAlignAsString = "Center"
    Appearance292.TextVAlignAsString = "Middle"
    Me.UltraLabel783.Appearance = Appearance292
    Me.UltraLabel783.Location = New System.Drawing.Point(728, 33)
    Me.UltraLabel783.Name = "UltraLabel783"
    Me.UltraLabel783.Size = New System.Drawing.Size(121, 21)
    Me.UltraLabel783.TabIndex = 186
    Me.UltraLabel783.Text = "Остварени Приходи"
    '
    'UltraLabel782
    '
    Appearance293.TextHAlignAsString = "Center"
    Appearance293.TextVAlignAsString = "Middle"
    Me.UltraLabel782.Appearance = Appearance293
    Me.UltraLabel782.Location = New System.Drawing.Point(117, 34)
    Me.UltraLabel782.Name = "UltraLabel782"
    Me.UltraLabel782.Size = New System.Drawing.Size(605, 21)
    Me.UltraLabel782.TabIndex = 186
    Me.UltraLabel782.Text = "Назив"
    '
    'UltraLabel787
    '
    Appearance294.TextHAlignAsString = "Left"
    Appearance294.TextVAlignAsString = "Middle"
    Me.UltraLabel787.Appearance = Appearance294
    Me.UltraLabel787.Location = New System.Drawing.Point(11, 287)
    Me.UltraLabel787.Name = "UltraLabel787"
    Me.UltraLabel787.Size = New System.Drawing.Size(960, 21)
    Me.UltraLabel787.TabIndex = 186
    Me.UltraLabel787.Text = "3. Во колоната „Остварени приходи"" се внесува износот на остварени приходи по "& _
        "дејности."
    '
    'UltraLabel786
    '
    Appearance295.TextHAlignAsString = "Left"
    Appearance295.TextVAlignAsString = "Middle"
    Me.UltraLabel786.Appearance = Appearance295
    Me.UltraLabel786.Location = New System.Drawing.Point(11, 260)
    Me.UltraLabel786.Name = "UltraLabel786"
    Me.UltraLabel786.Size = New System.Drawing.Size(960, 21)
    Me.UltraLabel786.TabIndex = 186
    Me.UltraLabel786.Text = "2. Во колоната „Назив"" се внесува описно називот на дејноста според НКД од која " & _
        "субјектот  остварува  приход."
    '
    'UltraLabel785
    '
    Appearance296.TextHAlignAsString = "Left"
    Appearance296.TextVAlignAsString = "Middle"
    Me.UltraLabel785.Appearance = Appearance296
    Me.UltraLabel785.Location = New System.Drawing.Point(11, 233)
    Me.UltraLabel785.Name = "UltraLabel785"
    Me.UltraLabel785.Size = New System.Drawing.Size(960, 21)
    Me.UltraLabel785.TabIndex = 186
    Me.UltraLabel785.Text = "1. Во колоната за „Класа"" се внесува нумеричка ознака за класа согласно НКД за д" & _
        "ејноста од која субјектот остварува приход. "
    '
    'UltraLabel781
    '
    Appearance297.TextHAlignAsString = "Center"
    Appearance297.TextVAlignAsString = "Middle"
    Me.UltraLabel781.Appearance = Appearance297
    Me.UltraLabel781.Location = New System.Drawing.Point(11, 34)
    Me.UltraLabel781.Name = "UltraLabel781"
    Me.UltraLabel781.Size = New System.Drawing.Size(100, 21)
    Me.UltraLabel781.TabIndex = 186
    Me.UltraLabel781.Text = "Класа"
    '
    'UltraLabel779
    '
    Appearance298.TextVAlignAsString = "Middle"
    Me.UltraLabel779.Appearance = Appearance298
    Me.UltraLabel779.Location = New System.Drawing.Point(855, 172)
    Me.UltraLabel779.Name = "UltraLabel779"
    Me.UltraLabel779.Size = New System.Drawing.Size(116, 21)
    Me.UltraLabel779.TabIndex = 186
    Me.UltraLabel779.Text = "Вкупно :"
    '
    'UltraLabel778
    '
    Appearance299.TextVAlignAsString = "Middle"
    Me.UltraLabel778.Appearance = Appearance299
    Me.UltraLabel778.Location = New System.Drawing.Point(855, 206)
    Me.UltraLabel778.Name = "UltraLabel778"
    Me.UltraLabel778.Size = New System.Drawing.Size(116, 21)
    Me.UltraLabel778.TabIndex = 186
    Me.UltraLabel778.Text = "БУ АОП 201 + 223 + 244"
    '
    'SPD_ID4
    '
    Me.SPD_ID4.Location = New System.Drawing.Point(11, 145)
    Me.SPD_ID4.Name = "SPD_ID4"
    Me.SPD_ID4.Size = New System.Drawing.Size(100, 21)
    Me.SPD_ID4.TabIndex = 9
    '
    'SPD_ID3
    '
    Me.SPD_ID3.Location = New System.Drawing.Point(11, 117)
    Me.SPD_ID3.Name = "SPD_ID3"
    Me.SPD_ID3.Size = New System.Drawing.Size(100, 21)
    Me.SPD_ID3.TabIndex = 6
    '
    'SPD_ID2
    '
    Me.SPD_ID2.Location = New System.Drawing.Point(11, 89)
    Me.SPD_ID2.Name = "SPD_ID2"
    Me.SPD_ID2.Size = New System.Drawing.Size(100, 21)
    Me.SPD_ID2.TabIndex = 3
    '
    'SPD_ID1
    '
    Me.SPD_ID1.Location = New System.Drawing.Point(11, 61)
    Me.SPD_ID1.Name = "SPD_ID1"
    Me.SPD_ID1.Size = New System.Drawing.Size(100, 21)
    Me.SPD_ID1.TabIndex = 0
    '
    'SPD_SHUMA
    '
    Me.SPD_SHUMA.Location = New System.Drawing.Point(728, 206)
    Me.SPD_SHUMA.MaskInput = "-nnn,nnn,nnn,nnn"
    Me.SPD_SHUMA.Name = "SPD_SHUMA"
    Me.SPD_SHUMA.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.SPD_SHUMA.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.SPD_SHUMA.Size = New System.Drawing.Size(121, 21)
    Me.SPD_SHUMA.TabIndex = 13
    '
    'SPD_Vkup
    '
    Me.SPD_Vkup.Location = New System.Drawing.Point(728, 172)
    Me.SPD_Vkup.MaskInput = "-nnn,nnn,nnn,nnn"
    Me.SPD_Vkup.Name = "SPD_Vkup"
    Me.SPD_Vkup.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.SPD_Vkup.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.SPD_Vkup.Size = New System.Drawing.Size(121, 21)
    Me.SPD_Vkup.TabIndex = 12
    '
    'SPD_SHUMA4
    '
    Me.SPD_SHUMA4.Location = New System.Drawing.Point(728, 145)
    Me.SPD_SHUMA4.MaskInput = "-nnn,nnn,nnn,nnn"
    Me.SPD_SHUMA4.Name = "SPD_SHUMA4"
    Me.SPD_SHUMA4.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.SPD_SHUMA4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.SPD_SHUMA4.Size = New System.Drawing.Size(121, 21)
    Me.SPD_SHUMA4.TabIndex = 11
    '
    'SPD_SHUMA3
    '
    Me.SPD_SHUMA3.Location = New System.Drawing.Point(728, 117)
    Me.SPD_SHUMA3.MaskInput = "-nnn,nnn,nnn,nnn"
    Me.SPD_SHUMA3.Name = "SPD_SHUMA3"
    Me.SPD_SHUMA3.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.SPD_SHUMA3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.SPD_SHUMA3.Size = New System.Drawing.Size(121, 21)
    Me.SPD_SHUMA3.TabIndex = 8
    '
    'SPD_SHUMA2
    '
    Me.SPD_SHUMA2.Location = New System.Drawing.Point(728, 89)
    Me.SPD_SHUMA2.MaskInput = "-nnn,nnn,nnn,nnn"
    Me.SPD_SHUMA2.Name = "SPD_SHUMA2"
    Me.SPD_SHUMA2.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.SPD_SHUMA2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.SPD_SHUMA2.Size = New System.Drawing.Size(121, 21)
    Me.SPD_SHUMA2.TabIndex = 5
    '
    'SPD_SHUMA1
    '
    Me.SPD_SHUMA1.Location = New System.Drawing.Point(728, 61)
    Me.SPD_SHUMA1.MaskInput = "-nnn,nnn,nnn,nnn"
    Me.SPD_SHUMA1.Name = "SPD_SHUMA1"
    Me.SPD_SHUMA1.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
    Me.SPD_SHUMA1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.SPD_SHUMA1.Size = New System.Drawing.Size(121, 21)
    Me.SPD_SHUMA1.TabIndex = 2
    '
    'SPD_EMRI4
    '
    Me.SPD_EMRI4.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
    Me.SPD_EMRI4.Location = New System.Drawing.Point(117, 144)
    Me.SPD_EMRI4.Name = "SPD_EMRI4"
    Me.SPD_EMRI4.Size = New System.Drawing.Size(605, 22)
    Me.SPD_EMRI4.TabIndex = 10
    '
    'SPD_EMRI3
    '
    Me.SPD_EMRI3.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
    Me.SPD_EMRI3.Location = New System.Drawing.Point(117, 116)
  End Sub

End Class
