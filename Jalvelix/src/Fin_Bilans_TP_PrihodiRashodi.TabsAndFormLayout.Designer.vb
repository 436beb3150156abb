Partial Class Fin_Bilans_TP_PrihodiRashodi
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fin_Bilans_TP_PrihodiRashodi))
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab9 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab10 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab11 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab12 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'UltraLabel122
        '
        UltraLabel122.Size = New System.Drawing.Size(28, 23)
        UltraLabel122.TabIndex = 13
        UltraLabel122.Text = "22а"
        Appearance1.TextVAlignAsString = "Middle"
        UltraLabel123.Appearance = Appearance1
        UltraLabel123.Location = New System.Drawing.Point(707, 47)
        UltraLabel123.Name = "UltraLabel123"
        UltraLabel123.Size = New System.Drawing.Size(28, 23)
        UltraLabel123.TabIndex = 12
        UltraLabel123.Text = " 19"
        Appearance2.TextVAlignAsString = "Middle"
        UltraLabel124.Appearance = Appearance2
        UltraLabel124.Location = New System.Drawing.Point(707, 366)
        UltraLabel124.Name = "UltraLabel124"
        UltraLabel124.Size = New System.Drawing.Size(28, 23)
        UltraLabel124.TabIndex = 11
        UltraLabel124.Text = "29"
        Appearance3.TextVAlignAsString = "Middle"
        UltraLabel125.Appearance = Appearance3
        UltraLabel125.Location = New System.Drawing.Point(707, 250)
        UltraLabel125.Name = "UltraLabel125"
        UltraLabel125.Size = New System.Drawing.Size(28, 23)
        UltraLabel125.TabIndex = 4
        UltraLabel125.Text = " 25"
        Appearance4.TextVAlignAsString = "Middle"
        UltraLabel126.Appearance = Appearance4
        UltraLabel126.Location = New System.Drawing.Point(707, 134)
        UltraLabel126.Name = "UltraLabel126"
        UltraLabel126.Size = New System.Drawing.Size(28, 23)
        UltraLabel126.TabIndex = 3
        UltraLabel126.Text = " 22"
        Appearance5.TextVAlignAsString = "Middle"
        UltraLabel127.Appearance = Appearance5
        UltraLabel127.Location = New System.Drawing.Point(707, 18)
        UltraLabel127.Name = "UltraLabel127"
        UltraLabel127.Size = New System.Drawing.Size(28, 23)
        UltraLabel127.TabIndex = 2
        UltraLabel127.Text = " 18 "
        Appearance6.TextVAlignAsString = "Middle"
        UltraLabel129.Appearance = Appearance6
        UltraLabel129.Location = New System.Drawing.Point(10, 453)
        UltraLabel129.Name = "UltraLabel129"
        UltraLabel129.Size = New System.Drawing.Size(691, 23)
        UltraLabel129.TabIndex = 6
        UltraLabel129.Text = " ДАНОК ЗА ДОПЛАТА ИЛИ ПОВЕЌЕ ПЛАТЕН ДАНОК"
        Appearance7.TextVAlignAsString = "Middle"
        UltraLabel130.Appearance = Appearance7
        UltraLabel130.Location = New System.Drawing.Point(10, 337)
        UltraLabel130.Name = "UltraLabel130"
        UltraLabel130.Size = New System.Drawing.Size(691, 23)
        UltraLabel130.TabIndex = 5
        UltraLabel130.Text = " Намалување на данокот за вредноста на набавените и ставени во употреба до десет ф" & _
    "искални апарати"
        Appearance8.TextVAlignAsString = "Middle"
        UltraLabel131.Appearance = Appearance8
        UltraLabel131.Location = New System.Drawing.Point(10, 221)
        UltraLabel131.Name = "UltraLabel131"
        UltraLabel131.Size = New System.Drawing.Size(691, 23)
        UltraLabel131.TabIndex = 14
        UltraLabel131.Text = " Ослободувања утврдени со други закони"
        Appearance9.TextVAlignAsString = "Middle"
        UltraLabel132.Appearance = Appearance9
        UltraLabel132.Location = New System.Drawing.Point(10, 105)
        UltraLabel132.Name = "UltraLabel132"
        UltraLabel132.Size = New System.Drawing.Size(691, 23)
        UltraLabel132.TabIndex = 23
        UltraLabel132.Text = " НАМАЛУВАЊЕ НА ДАНОЧНАТА ОСНОВА"
        Appearance10.TextVAlignAsString = "Middle"
        UltraLabel133.Appearance = Appearance10
        UltraLabel133.Location = New System.Drawing.Point(10, 424)
        UltraLabel133.Name = "UltraLabel133"
        UltraLabel133.Size = New System.Drawing.Size(691, 23)
        UltraLabel133.TabIndex = 22
        UltraLabel133.Text = " ПЛАТЕНИ АКОНТАЦИИ НА ДАНОКОТ ЗА ДАНОЧНИОТ ПЕРИОД"
        Appearance11.TextVAlignAsString = "Middle"
        UltraLabel134.Appearance = Appearance11
        UltraLabel134.Location = New System.Drawing.Point(10, 308)
        UltraLabel134.Name = "UltraLabel134"
        UltraLabel134.Size = New System.Drawing.Size(691, 23)
        UltraLabel134.TabIndex = 21
        UltraLabel134.Text = " НАМАЛУВАЊЕ НА ПРЕСМЕТАНИОТ ДАНОК"
        Appearance12.TextHAlignAsString = "Right"
        Appearance12.TextVAlignAsString = "Middle"
        UltraLabel147.Appearance = Appearance12
        UltraLabel147.Location = New System.Drawing.Point(292, 193)
        UltraLabel147.Name = "UltraLabel147"
        UltraLabel147.Size = New System.Drawing.Size(280, 23)
        UltraLabel147.TabIndex = 26
        UltraLabel147.Text = "Запишете Месечно Ослободување :"
        Appearance13.TextVAlignAsString = "Middle"
        UltraLabel135.Appearance = Appearance13
        UltraLabel135.Location = New System.Drawing.Point(10, 192)
        UltraLabel135.Name = "UltraLabel135"
        UltraLabel135.Size = New System.Drawing.Size(276, 23)
        UltraLabel135.TabIndex = 26
        UltraLabel135.Text = " Годишно лично ослободување"
        Appearance14.TextVAlignAsString = "Middle"
        UltraLabel136.Appearance = Appearance14
        UltraLabel136.Location = New System.Drawing.Point(10, 76)
        UltraLabel136.Name = "UltraLabel136"
        UltraLabel136.Size = New System.Drawing.Size(691, 23)
        UltraLabel136.TabIndex = 25
        UltraLabel136.Text = " ДАНОЧНА ОСНОВА (I+III или III-II) * доколку разликата III-II е негативна, пред и" & _
    "зносот внесете"
        Appearance15.TextVAlignAsString = "Middle"
        UltraLabel137.Appearance = Appearance15
        UltraLabel137.Location = New System.Drawing.Point(10, 395)
        UltraLabel137.Name = "UltraLabel137"
        UltraLabel137.Size = New System.Drawing.Size(691, 23)
        UltraLabel137.TabIndex = 24
        UltraLabel137.Text = " ПРЕСМЕТАН ГОДИШЕН ДАНОК ЗА ПЛАЌАЊЕ (VII-VIII)"
        Appearance16.TextVAlignAsString = "Middle"
        UltraLabel138.Appearance = Appearance16
        UltraLabel138.Location = New System.Drawing.Point(10, 279)
        UltraLabel138.Name = "UltraLabel138"
        UltraLabel138.Size = New System.Drawing.Size(691, 23)
        UltraLabel138.TabIndex = 17
        UltraLabel138.Text = " ПРЕСМЕТАН ДАНОК"
        Appearance17.TextVAlignAsString = "Middle"
        UltraLabel139.Appearance = Appearance17
        UltraLabel139.Location = New System.Drawing.Point(10, 163)
        UltraLabel139.Name = "UltraLabel139"
        UltraLabel139.Size = New System.Drawing.Size(691, 23)
        UltraLabel139.TabIndex = 16
        UltraLabel139.Text = " Вложувања во патнички автомобили во дејностите: изнајмување на возила (рент-а-кар)" & _
    ", автотакси"
        Appearance18.TextVAlignAsString = "Middle"
        UltraLabel140.Appearance = Appearance18
        UltraLabel140.Location = New System.Drawing.Point(10, 47)
        UltraLabel140.Name = "UltraLabel140"
        UltraLabel140.Size = New System.Drawing.Size(691, 23)
        UltraLabel140.TabIndex = 15
        UltraLabel140.Text = " Други усогласувања на расходите"
        Appearance19.TextVAlignAsString = "Middle"
        UltraLabel141.Appearance = Appearance19
        UltraLabel141.Location = New System.Drawing.Point(10, 366)
        UltraLabel141.Name = "UltraLabel141"
        UltraLabel141.Size = New System.Drawing.Size(691, 23)
        UltraLabel141.TabIndex = 20
        UltraLabel141.Text = " Намалување на данокот по други основи утврдени со закон"
        Appearance20.TextVAlignAsString = "Middle"
        UltraLabel142.Appearance = Appearance20
        UltraLabel142.Location = New System.Drawing.Point(10, 250)
        UltraLabel142.Name = "UltraLabel142"
        UltraLabel142.Size = New System.Drawing.Size(691, 23)
        UltraLabel142.TabIndex = 19
        UltraLabel142.Text = " ДАНОЧНА ОСНОВА ЗА ПРЕСМЕТУВАЊЕ НА ДАНОКОТ"
        Appearance21.TextVAlignAsString = "Middle"
        UltraLabel143.Appearance = Appearance21
        UltraLabel143.Location = New System.Drawing.Point(10, 134)
        UltraLabel143.Name = "UltraLabel143"
        UltraLabel143.Size = New System.Drawing.Size(691, 23)
        UltraLabel143.TabIndex = 18
        UltraLabel143.Text = resources.GetString("UltraLabel143.Text")
        Appearance22.TextVAlignAsString = "Middle"
        UltraLabel144.Appearance = Appearance22
        UltraLabel144.Location = New System.Drawing.Point(10, 18)
        UltraLabel144.Name = "UltraLabel144"
        UltraLabel144.Size = New System.Drawing.Size(691, 23)
        UltraLabel144.TabIndex = 10
        UltraLabel144.Text = " Исплата по основ на стипендии"
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.UltraTabControl1)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(899, 552)
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl3)
        Me.UltraTabControl1.Location = New System.Drawing.Point(3, 3)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(892, 552)
        Me.UltraTabControl1.TabIndex = 1
        UltraTab9.TabPage = Me.UltraTabPageControl1
        UltraTab9.Text = "Страна 1"
        UltraTab10.TabPage = Me.UltraTabPageControl2
        UltraTab10.Text = "Страна 2"
        UltraTab7.TabPage = Me.UltraTabPageControl3
        UltraTab7.Text = "Страна 3"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab9, UltraTab10, UltraTab7})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(888, 525)
        '
        'UltraTabPageControl5
        '
        Me.UltraTabPageControl5.Controls.Add(Me.UltraTabControl3)
        Me.UltraTabPageControl5.Location = New System.Drawing.Point(1, 24)
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Size = New System.Drawing.Size(899, 552)
        '
        'UltraTabControl3
        '
        Me.UltraTabControl3.Controls.Add(Me.UltraTabSharedControlsPage3)
        Me.UltraTabControl3.Controls.Add(Me.UltraTabPageControl6)
        Me.UltraTabControl3.Controls.Add(Me.UltraTabPageControl7)
        Me.UltraTabControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UltraTabControl3.Location = New System.Drawing.Point(0, 0)
        Me.UltraTabControl3.Name = "UltraTabControl3"
        Me.UltraTabControl3.SharedControlsPage = Me.UltraTabSharedControlsPage3
        Me.UltraTabControl3.Size = New System.Drawing.Size(899, 552)
        Me.UltraTabControl3.TabIndex = 1
        UltraTab5.TabPage = Me.UltraTabPageControl6
        UltraTab5.Text = "Страна 1"
        UltraTab6.TabPage = Me.UltraTabPageControl7
        UltraTab6.Text = "Страна 2"
        Me.UltraTabControl3.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab5, UltraTab6})
        '
        'UltraTabSharedControlsPage3
        '
        Me.UltraTabSharedControlsPage3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage3.Name = "UltraTabSharedControlsPage3"
        Me.UltraTabSharedControlsPage3.Size = New System.Drawing.Size(895, 525)
        '
        'UltraTabPageControl8
        '
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel783)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel782)
        Me.UltraTabPageControl8.Controls.Add(Me.UltraLabel781)
        Me.UltraTabPageControl8.Controls.Add(Me.SPD_ID1)
        Me.UltraTabPageControl8.Controls.Add(Me.SPD_SHUMA1)
        Me.UltraTabPageControl8.Controls.Add(Me.SPD_EMRI1)
        Me.UltraTabPageControl8.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl8.Name = "UltraTabPageControl8"
        Me.UltraTabPageControl8.Size = New System.Drawing.Size(899, 552)
        '
        'UltraLabel783
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.UltraLabel783.Appearance = Appearance23
        Me.UltraLabel783.Location = New System.Drawing.Point(743, 21)
        Me.UltraLabel783.Name = "UltraLabel783"
        Me.UltraLabel783.Size = New System.Drawing.Size(147, 21)
        Me.UltraLabel783.TabIndex = 190
        Me.UltraLabel783.Text = "Остварени Приходи"
        '
        'UltraLabel782
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.UltraLabel782.Appearance = Appearance24
        Me.UltraLabel782.Location = New System.Drawing.Point(132, 22)
        Me.UltraLabel782.Name = "UltraLabel782"
        Me.UltraLabel782.Size = New System.Drawing.Size(605, 21)
        Me.UltraLabel782.TabIndex = 191
        Me.UltraLabel782.Text = "Назив"
        '
        'UltraLabel781
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.UltraLabel781.Appearance = Appearance25
        Me.UltraLabel781.Location = New System.Drawing.Point(26, 22)
        Me.UltraLabel781.Name = "UltraLabel781"
        Me.UltraLabel781.Size = New System.Drawing.Size(100, 21)
        Me.UltraLabel781.TabIndex = 192
        Me.UltraLabel781.Text = "Класа"
        '
        'SPD_ID1
        '
        Me.SPD_ID1.Location = New System.Drawing.Point(26, 49)
        Me.SPD_ID1.Name = "SPD_ID1"
        Me.SPD_ID1.Size = New System.Drawing.Size(100, 24)
        Me.SPD_ID1.TabIndex = 189
        '
        'SPD_SHUMA1
        '
        Me.SPD_SHUMA1.Location = New System.Drawing.Point(743, 49)
        Me.SPD_SHUMA1.MaskInput = "-nnn,nnn,nnn"
        Me.SPD_SHUMA1.Name = "SPD_SHUMA1"
        Me.SPD_SHUMA1.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.SPD_SHUMA1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.SPD_SHUMA1.Size = New System.Drawing.Size(147, 24)
        Me.SPD_SHUMA1.TabIndex = 188
        '
        'SPD_EMRI1
        '
        Me.SPD_EMRI1.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.SPD_EMRI1.Location = New System.Drawing.Point(132, 48)
        Me.SPD_EMRI1.Name = "SPD_EMRI1"
        Me.SPD_EMRI1.Size = New System.Drawing.Size(605, 25)
        Me.SPD_EMRI1.TabIndex = 187
        '
        'UltraTabControl2
        '
        Me.UltraTabControl2.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.UltraTabControl2.Controls.Add(Me.UltraTabPageControl4)
        Me.UltraTabControl2.Controls.Add(Me.UltraTabPageControl5)
        Me.UltraTabControl2.Controls.Add(Me.UltraTabPageControl8)
        Me.UltraTabControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UltraTabControl2.Location = New System.Drawing.Point(0, 64)
        Me.UltraTabControl2.Name = "UltraTabControl2"
        Me.UltraTabControl2.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.UltraTabControl2.Size = New System.Drawing.Size(903, 579)
        Me.UltraTabControl2.TabIndex = 2
        UltraTab8.TabPage = Me.UltraTabPageControl4
        UltraTab8.Text = "Биланс на Приходи и расходи"
        UltraTab11.TabPage = Me.UltraTabPageControl5
        UltraTab11.Text = "ГОДИШЕН ДАНОЧЕН БИЛАНС"
        UltraTab12.TabPage = Me.UltraTabPageControl8
        UltraTab12.Text = "СПД"
        Me.UltraTabControl2.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab8, UltraTab11, UltraTab12})
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(899, 552)
        '
        'UltraButton2
        '
        Me.UltraButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.UltraButton2.Location = New System.Drawing.Point(22, 12)
        Me.UltraButton2.Name = "UltraButton2"
        Me.UltraButton2.Size = New System.Drawing.Size(105, 41)
        Me.UltraButton2.TabIndex = 3
        Me.UltraButton2.Text = "Откажи"
        Me.UltraButton2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton3
        '
        Me.UltraButton3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.UltraButton3.Location = New System.Drawing.Point(133, 12)
        Me.UltraButton3.Name = "UltraButton3"
        Me.UltraButton3.Size = New System.Drawing.Size(105, 41)
        Me.UltraButton3.TabIndex = 3
        Me.UltraButton3.Text = "Закл. лист"
        Me.UltraButton3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton1
        '
        Me.UltraButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.UltraButton1.Location = New System.Drawing.Point(569, 12)
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.Size = New System.Drawing.Size(105, 41)
        Me.UltraButton1.TabIndex = 3
        Me.UltraButton1.Text = "ПДД-ДБ"
        Me.UltraButton1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton4
        '
        Me.UltraButton4.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.UltraButton4.Location = New System.Drawing.Point(680, 12)
        Me.UltraButton4.Name = "UltraButton4"
        Me.UltraButton4.Size = New System.Drawing.Size(105, 41)
        Me.UltraButton4.TabIndex = 3
        Me.UltraButton4.Text = "Биланс Прих. Расходи"
        Me.UltraButton4.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton5
        '
        Me.UltraButton5.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.UltraButton5.Location = New System.Drawing.Point(791, 12)
        Me.UltraButton5.Name = "UltraButton5"
        Me.UltraButton5.Size = New System.Drawing.Size(105, 41)
        Me.UltraButton5.TabIndex = 3
        Me.UltraButton5.Text = "Креирај XML file"
        Me.UltraButton5.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel167
        '
        Appearance26.TextVAlignAsString = "Middle"
        Me.UltraLabel167.Appearance = Appearance26
        Me.UltraLabel167.Location = New System.Drawing.Point(259, 12)
        Me.UltraLabel167.Name = "UltraLabel167"
        Me.UltraLabel167.Size = New System.Drawing.Size(100, 23)
        Me.UltraLabel167.TabIndex = 0
        Me.UltraLabel167.Text = "Матичен бр :"
        '
        'txt_Mat
        '
        Me.txt_Mat.Location = New System.Drawing.Point(365, 12)
        Me.txt_Mat.Name = "txt_Mat"
        Me.txt_Mat.Size = New System.Drawing.Size(135, 22)
        Me.txt_Mat.TabIndex = 4
        '
        'UltraLabel175
        '
        Appearance27.TextVAlignAsString = "Middle"
        Me.UltraLabel175.Appearance = Appearance27
        Me.UltraLabel175.Location = New System.Drawing.Point(259, 36)
        Me.UltraLabel175.Name = "UltraLabel175"
        Me.UltraLabel175.Size = New System.Drawing.Size(100, 23)
        Me.UltraLabel175.TabIndex = 0
        Me.UltraLabel175.Text = "Месеци Раб :"
        '
        'txt_Mes
        '
        Me.txt_Mes.Location = New System.Drawing.Point(365, 36)
        Me.txt_Mes.Name = "txt_Mes"
        Me.txt_Mes.Size = New System.Drawing.Size(47, 22)
        Me.txt_Mes.TabIndex = 4
        '
        'Fin_Bilans_TP_PrihodiRashodi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(903, 643)
        Me.Controls.Add(Me.txt_Mes)
        Me.Controls.Add(Me.txt_Mat)
        Me.Controls.Add(Me.UltraButton5)
        Me.Controls.Add(Me.UltraButton4)
        Me.Controls.Add(Me.UltraButton1)
        Me.Controls.Add(Me.UltraButton3)
        Me.Controls.Add(Me.UltraButton2)
        Me.Controls.Add(Me.UltraLabel175)
        Me.Controls.Add(Me.UltraTabControl2)
        Me.Controls.Add(Me.UltraLabel167)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Fin_Bilans_TP_PrihodiRashodi"
        Me.Text = "Биланс на Приходи и Расходи - ТП"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.d16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl2.PerformLayout()
        CType(Me.d28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        CType(Me.d34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl6.ResumeLayout(False)
        Me.UltraTabPageControl6.PerformLayout()
        CType(Me.a17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl7.ResumeLayout(False)
        Me.UltraTabPageControl7.PerformLayout()
        CType(Me.txt_oslob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a22a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl4.ResumeLayout(False)
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        Me.UltraTabPageControl5.ResumeLayout(False)
        CType(Me.UltraTabControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl3.ResumeLayout(False)
        Me.UltraTabPageControl8.ResumeLayout(False)
        Me.UltraTabPageControl8.PerformLayout()
        CType(Me.SPD_ID1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SPD_SHUMA1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SPD_EMRI1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
