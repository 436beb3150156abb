Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinDock
Imports System.ComponentModel

Partial Class Plt_Buxhet_Presmetka_Detail
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance44 As Appearance = New Appearance()
        Dim EditorButton13 As EditorButton = New EditorButton()
        Dim Appearance45 As Appearance = New Appearance()
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("dejnost", -1)
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_ID")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_Sifra")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dejnost_emri")
        Dim Appearance46 As Appearance = New Appearance()
        Dim Appearance47 As Appearance = New Appearance()
        Dim Appearance48 As Appearance = New Appearance()
        Dim Appearance49 As Appearance = New Appearance()
        Dim Appearance50 As Appearance = New Appearance()
        Dim Appearance51 As Appearance = New Appearance()
        Dim Appearance52 As Appearance = New Appearance()
        Dim Appearance53 As Appearance = New Appearance()
        Dim Appearance54 As Appearance = New Appearance()
        Dim Appearance55 As Appearance = New Appearance()
        Dim Appearance56 As Appearance = New Appearance()
        Dim Appearance57 As Appearance = New Appearance()
        Dim Appearance58 As Appearance = New Appearance()
        Dim Appearance59 As Appearance = New Appearance()
        Dim Appearance60 As Appearance = New Appearance()
        Dim Appearance61 As Appearance = New Appearance()
        Dim Appearance62 As Appearance = New Appearance()
        Dim EditorButton14 As EditorButton = New EditorButton()
        Dim ValueListItem52 As ValueListItem = New ValueListItem()
        Dim ValueListItem53 As ValueListItem = New ValueListItem()
        Dim ValueListItem54 As ValueListItem = New ValueListItem()
        Dim ValueListItem55 As ValueListItem = New ValueListItem()
        Dim ValueListItem56 As ValueListItem = New ValueListItem()
        Dim ValueListItem57 As ValueListItem = New ValueListItem()
        Dim ValueListItem58 As ValueListItem = New ValueListItem()
        Dim ValueListItem59 As ValueListItem = New ValueListItem()
        Dim ValueListItem60 As ValueListItem = New ValueListItem()
        Dim ValueListItem61 As ValueListItem = New ValueListItem()
        Dim ValueListItem62 As ValueListItem = New ValueListItem()
        Dim ValueListItem63 As ValueListItem = New ValueListItem()
        Dim ValueListItem64 As ValueListItem = New ValueListItem()
        Dim ValueListItem65 As ValueListItem = New ValueListItem()
        Dim ValueListItem66 As ValueListItem = New ValueListItem()
        '
        'UltraLabel55
        '
        Me.UltraLabel55.TabIndex = 2
        Me.UltraLabel55.Text = "Вкупно"
        '
        'UltraLabel56
        '
        Appearance44.TextHAlignAsString = "Right"
        Appearance44.TextVAlignAsString = "Middle"
        Me.UltraLabel56.Appearance = Appearance44
        Me.UltraLabel56.Location = New System.Drawing.Point(166, 64)
        Me.UltraLabel56.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UltraLabel56.Name = "UltraLabel56"
        Me.UltraLabel56.Size = New System.Drawing.Size(59, 25)
        Me.UltraLabel56.TabIndex = 2
        Me.UltraLabel56.Text = "Часови"
        '
        'C_Bol_Subjekt
        '
        EditorButton13.Text = "X"
        Me.C_Bol_Subjekt.ButtonsRight.Add(EditorButton13)
        Appearance45.BackColor = System.Drawing.SystemColors.Window
        Appearance45.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.C_Bol_Subjekt.DisplayLayout.Appearance = Appearance45
        UltraGridColumn23.Header.VisiblePosition = 0
        UltraGridColumn24.Header.VisiblePosition = 1
        UltraGridColumn25.Header.VisiblePosition = 2
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn23, UltraGridColumn24, UltraGridColumn25})
        Me.C_Bol_Subjekt.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.C_Bol_Subjekt.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.C_Bol_Subjekt.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance46.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance46.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance46.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance46.BorderColor = System.Drawing.SystemColors.Window
        Me.C_Bol_Subjekt.DisplayLayout.GroupByBox.Appearance = Appearance46
        Appearance47.ForeColor = System.Drawing.SystemColors.GrayText
        Me.C_Bol_Subjekt.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance47
        Me.C_Bol_Subjekt.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance48.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance48.BackColor2 = System.Drawing.SystemColors.Control
        Appearance48.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Appearance48.ForeColor = System.Drawing.SystemColors.GrayText
        Me.C_Bol_Subjekt.DisplayLayout.GroupByBox.PromptAppearance = Appearance48
        Me.C_Bol_Subjekt.DisplayLayout.MaxColScrollRegions = 1
        Me.C_Bol_Subjekt.DisplayLayout.MaxRowScrollRegions = 1
        Appearance49.BackColor = System.Drawing.SystemColors.Window
        Appearance49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.C_Bol_Subjekt.DisplayLayout.Override.ActiveCellAppearance = Appearance49
        Appearance50.BackColor = System.Drawing.SystemColors.Highlight
        Appearance50.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.C_Bol_Subjekt.DisplayLayout.Override.ActiveRowAppearance = Appearance50
        Me.C_Bol_Subjekt.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.C_Bol_Subjekt.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance51.BackColor = System.Drawing.SystemColors.Window
        Me.C_Bol_Subjekt.DisplayLayout.Override.CardAreaAppearance = Appearance51
        Appearance52.BorderColor = System.Drawing.Color.Silver
        Appearance52.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.C_Bol_Subjekt.DisplayLayout.Override.CellAppearance = Appearance52
        Me.C_Bol_Subjekt.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.C_Bol_Subjekt.DisplayLayout.Override.CellPadding = 0
        Appearance53.BackColor = System.Drawing.SystemColors.Control
        Appearance53.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance53.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance53.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Appearance53.BorderColor = System.Drawing.SystemColors.Window
        Me.C_Bol_Subjekt.DisplayLayout.Override.GroupByRowAppearance = Appearance53
        Appearance54.TextHAlignAsString = "Left"
        Me.C_Bol_Subjekt.DisplayLayout.Override.HeaderAppearance = Appearance54
        Me.C_Bol_Subjekt.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.C_Bol_Subjekt.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsVista
        Appearance55.BackColor = System.Drawing.SystemColors.Window
        Appearance55.BorderColor = System.Drawing.Color.Silver
        Me.C_Bol_Subjekt.DisplayLayout.Override.RowAppearance = Appearance55
        Me.C_Bol_Subjekt.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance56.BackColor = System.Drawing.SystemColors.ControlLight
        Me.C_Bol_Subjekt.DisplayLayout.Override.TemplateAddRowAppearance = Appearance56
        Me.C_Bol_Subjekt.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.C_Bol_Subjekt.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.C_Bol_Subjekt.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.C_Bol_Subjekt.Location = New System.Drawing.Point(7, 27)
        Me.C_Bol_Subjekt.Margin = New System.Windows.Forms.Padding(4)
        Me.C_Bol_Subjekt.Name = "C_Bol_Subjekt"
        Me.C_Bol_Subjekt.Size = New System.Drawing.Size(505, 25)
        Me.C_Bol_Subjekt.TabIndex = 0
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel53)
        Me.UltraGroupBox1.Controls.Add(Me.c_BolDataOD)
        Me.UltraGroupBox1.Controls.Add(Me.c_BolDataDO)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel52)
        Me.UltraGroupBox1.Controls.Add(Me.C_PddOznaka)
        Me.UltraGroupBox1.Controls.Add(Me.t_PddVkupno)
        Me.UltraGroupBox1.Controls.Add(Me.T_PddCasovi)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel10)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel11)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(12, 187)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(520, 116)
        Me.UltraGroupBox1.TabIndex = 2
        Me.UltraGroupBox1.Text = "Обврска на терет на Друг Орган"
        '
        'UltraGroupBox2
        '
        Me.UltraGroupBox2.Controls.Add(Me.C_Bol_Subjekt)
        Me.UltraGroupBox2.Controls.Add(Me.T_Bol_Subjekt_Iznos)
        Me.UltraGroupBox2.Controls.Add(Me.t_Bol_Subjekt_Casa)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel55)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel56)
        Me.UltraGroupBox2.Controls.Add(Me.t_Bol_Subjekt_Posto)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel60)
        Me.UltraGroupBox2.Location = New System.Drawing.Point(13, 314)
        Me.UltraGroupBox2.Name = "UltraGroupBox2"
        Me.UltraGroupBox2.Size = New System.Drawing.Size(518, 101)
        Me.UltraGroupBox2.TabIndex = 3
        Me.UltraGroupBox2.Text = "Обврска на терет на Субјектот"
        '
        't_Bol_Subjekt_Posto
        '
        Me.t_Bol_Subjekt_Posto.Location = New System.Drawing.Point(80, 66)
        Me.t_Bol_Subjekt_Posto.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.t_Bol_Subjekt_Posto.MaskInput = "nnn"
        Me.t_Bol_Subjekt_Posto.Name = "t_Bol_Subjekt_Posto"
        Me.t_Bol_Subjekt_Posto.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_Bol_Subjekt_Posto.ReadOnly = True
        Me.t_Bol_Subjekt_Posto.Size = New System.Drawing.Size(45, 24)
        Me.t_Bol_Subjekt_Posto.TabIndex = 6
        Me.t_Bol_Subjekt_Posto.TabStop = False
        '
        'UltraLabel60
        '
        Appearance57.TextHAlignAsString = "Right"
        Appearance57.TextVAlignAsString = "Middle"
        Me.UltraLabel60.Appearance = Appearance57
        Me.UltraLabel60.Location = New System.Drawing.Point(15, 65)
        Me.UltraLabel60.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UltraLabel60.Name = "UltraLabel60"
        Me.UltraLabel60.Size = New System.Drawing.Size(59, 25)
        Me.UltraLabel60.TabIndex = 2
        Me.UltraLabel60.Text = "%"
        '
        'UltraLabel9
        '
        Appearance58.TextHAlignAsString = "Right"
        Appearance58.TextVAlignAsString = "Middle"
        Me.UltraLabel9.Appearance = Appearance58
        Me.UltraLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel9.Location = New System.Drawing.Point(798, 49)
        Me.UltraLabel9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(26, 18)
        Me.UltraLabel9.TabIndex = 19
        Me.UltraLabel9.Text = "%"
        '
        't_pres_ID
        '
        Me.t_pres_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_pres_ID.Location = New System.Drawing.Point(70, 16)
        Me.t_pres_ID.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.t_pres_ID.Name = "t_pres_ID"
        Me.t_pres_ID.ReadOnly = True
        Me.t_pres_ID.Size = New System.Drawing.Size(65, 21)
        Me.t_pres_ID.TabIndex = 0
        Me.t_pres_ID.TabStop = False
        '
        'UltraLabel54
        '
        Appearance59.TextHAlignAsString = "Right"
        Appearance59.TextVAlignAsString = "Middle"
        Me.UltraLabel54.Appearance = Appearance59
        Me.UltraLabel54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel54.Location = New System.Drawing.Point(15, 13)
        Me.UltraLabel54.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UltraLabel54.Name = "UltraLabel54"
        Me.UltraLabel54.Size = New System.Drawing.Size(49, 27)
        Me.UltraLabel54.TabIndex = 19
        Me.UltraLabel54.Text = "Прес. ИД:"
        '
        'tm_prek_Iznos
        '
        Me.tm_prek_Iznos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tm_prek_Iznos.Location = New System.Drawing.Point(682, 99)
        Me.tm_prek_Iznos.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tm_prek_Iznos.MaskInput = "nnn,nnn,nnn.nn"
        Me.tm_prek_Iznos.MaxValue = 2147483646.0R
        Me.tm_prek_Iznos.Name = "tm_prek_Iznos"
        Me.tm_prek_Iznos.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.tm_prek_Iznos.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tm_prek_Iznos.ReadOnly = True
        Me.tm_prek_Iznos.Size = New System.Drawing.Size(112, 21)
        Me.tm_prek_Iznos.TabIndex = 1
        Me.tm_prek_Iznos.TabStop = False
        '
        'UltraLabel57
        '
        Appearance60.TextHAlignAsString = "Right"
        Appearance60.TextVAlignAsString = "Middle"
        Me.UltraLabel57.Appearance = Appearance60
        Me.UltraLabel57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel57.Location = New System.Drawing.Point(798, 24)
        Me.UltraLabel57.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UltraLabel57.Name = "UltraLabel57"
        Me.UltraLabel57.Size = New System.Drawing.Size(41, 18)
        Me.UltraLabel57.TabIndex = 19
        Me.UltraLabel57.Text = "Коеф.:"
        '
        'tm_CasaPrekuvr
        '
        Me.tm_CasaPrekuvr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tm_CasaPrekuvr.Location = New System.Drawing.Point(840, 99)
        Me.tm_CasaPrekuvr.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tm_CasaPrekuvr.MaskInput = "nn"
        Me.tm_CasaPrekuvr.Name = "tm_CasaPrekuvr"
        Me.tm_CasaPrekuvr.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.tm_CasaPrekuvr.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tm_CasaPrekuvr.Size = New System.Drawing.Size(88, 21)
        Me.tm_CasaPrekuvr.TabIndex = 8
        '
        'UltraLabel19
        '
        Appearance61.TextHAlignAsString = "Right"
        Appearance61.TextVAlignAsString = "Middle"
        Me.UltraLabel19.Appearance = Appearance61
        Me.UltraLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel19.Location = New System.Drawing.Point(798, 101)
        Me.UltraLabel19.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UltraLabel19.Name = "UltraLabel19"
        Me.UltraLabel19.Size = New System.Drawing.Size(41, 18)
        Me.UltraLabel19.TabIndex = 19
        Me.UltraLabel19.Text = "Час :"
        '
        'UltraLabel58
        '
        Appearance62.TextHAlignAsString = "Right"
        Appearance62.TextVAlignAsString = "Middle"
        Me.UltraLabel58.Appearance = Appearance62
        Me.UltraLabel58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel58.Location = New System.Drawing.Point(535, 101)
        Me.UltraLabel58.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UltraLabel58.Name = "UltraLabel58"
        Me.UltraLabel58.Size = New System.Drawing.Size(141, 18)
        Me.UltraLabel58.TabIndex = 19
        Me.UltraLabel58.Text = "Прекувремено износ :"
        '
        't_Global_Casovi_Mesec
        '
        Me.t_Global_Casovi_Mesec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_Global_Casovi_Mesec.Location = New System.Drawing.Point(111, 81)
        Me.t_Global_Casovi_Mesec.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.t_Global_Casovi_Mesec.MaskInput = "nnnn"
        Me.t_Global_Casovi_Mesec.Name = "t_Global_Casovi_Mesec"
        Me.t_Global_Casovi_Mesec.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_Global_Casovi_Mesec.ReadOnly = True
        Me.t_Global_Casovi_Mesec.Size = New System.Drawing.Size(48, 21)
        Me.t_Global_Casovi_Mesec.TabIndex = 1
        Me.t_Global_Casovi_Mesec.TabStop = False
        '
        'C_Vid_PromenaF1
        '
        EditorButton14.Text = "X"
        Me.C_Vid_PromenaF1.ButtonsRight.Add(EditorButton14)
        ValueListItem52.DataValue = "1"
        ValueListItem52.DisplayText = "За редовно пензионирање"
        ValueListItem53.DataValue = "2"
        ValueListItem53.DisplayText = "За предвремено пензионирање"
        ValueListItem54.DataValue = "3"
        ValueListItem54.DisplayText = "За технолошки вишок"
        ValueListItem55.DataValue = "4"
        ValueListItem55.DisplayText = "За отказ"
        ValueListItem56.DataValue = "5"
        ValueListItem56.DisplayText = "Заминување со спогодба"
        ValueListItem57.DataValue = "6"
        ValueListItem57.DisplayText = "Отказ по друг основ"
        ValueListItem58.DataValue = "7"
        ValueListItem58.DisplayText = "Ново Вработување"
        ValueListItem59.DataValue = "8"
        ValueListItem59.DisplayText = "Вработување со превземање"
        ValueListItem60.DataValue = "10"
        ValueListItem60.DisplayText = "Именување на функсионер"
        ValueListItem61.DataValue = "11"
        ValueListItem61.DisplayText = "Боледување"
        ValueListItem62.DataValue = "12"
        ValueListItem62.DisplayText = "Боледување на терет на фондот"
        ValueListItem63.DataValue = "13"
        ValueListItem63.DisplayText = "Породилно"
        ValueListItem64.DataValue = "14"
        ValueListItem64.DisplayText = "Неплатено"
        ValueListItem65.DataValue = "16"
        ValueListItem65.DisplayText = "Мирување"
        ValueListItem66.DataValue = "66"
        ValueListItem66.DisplayText = "Вратени со судско решение"
        Me.C_Vid_PromenaF1.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem52, ValueListItem53, ValueListItem54, ValueListItem55, ValueListItem56, ValueListItem57, ValueListItem58, ValueListItem59, ValueListItem60, ValueListItem61, ValueListItem62, ValueListItem63, ValueListItem64, ValueListItem65, ValueListItem66})
        Me.C_Vid_PromenaF1.Location = New System.Drawing.Point(149, 514)
        Me.C_Vid_PromenaF1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.C_Vid_PromenaF1.Name = "C_Vid_PromenaF1"
        Me.C_Vid_PromenaF1.Size = New System.Drawing.Size(261, 24)
        Me.C_Vid_PromenaF1.TabIndex = 25
        '
        'Plt_Buxhet_Presmetka_Detail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(946, 665)
        Me.ControlBox = False
        Me.Controls.Add(Me.C_Vid_PromenaF1)
        Me.Controls.Add(Me.UltraGroupBox2)
        Me.Controls.Add(Me.UltraGroupBox1)
        Me.Controls.Add(Me.Btn_Drugi_Odbitoci)
        Me.Controls.Add(Me.btn_izlez)
        Me.Controls.Add(Me.btn_Snimi)
        Me.Controls.Add(Me.UltraLabel42)
        Me.Controls.Add(Me.UltraLabel41)
        Me.Controls.Add(Me.UltraLabel40)
        Me.Controls.Add(Me.UltraLabel39)
        Me.Controls.Add(Me.UltraLabel38)
        Me.Controls.Add(Me.UltraLabel37)
        Me.Controls.Add(Me.UltraLabel36)
        Me.Controls.Add(Me.UltraLabel35)
        Me.Controls.Add(Me.UltraLabel34)
        Me.Controls.Add(Me.UltraLabel33)
        Me.Controls.Add(Me.UltraLabel32)
        Me.Controls.Add(Me.UltraLabel50)
        Me.Controls.Add(Me.UltraLabel31)
        Me.Controls.Add(Me.UltraLabel49)
        Me.Controls.Add(Me.UltraLabel30)
        Me.Controls.Add(Me.UltraLabel48)
        Me.Controls.Add(Me.UltraLabel29)
        Me.Controls.Add(Me.UltraLabel47)
        Me.Controls.Add(Me.UltraLabel28)
        Me.Controls.Add(Me.UltraLabel27)
        Me.Controls.Add(Me.UltraLabel26)
        Me.Controls.Add(Me.UltraLabel46)
        Me.Controls.Add(Me.UltraLabel25)
        Me.Controls.Add(Me.UltraLabel45)
        Me.Controls.Add(Me.UltraLabel24)
        Me.Controls.Add(Me.UltraLabel57)
        Me.Controls.Add(Me.UltraLabel44)
        Me.Controls.Add(Me.UltraLabel23)
        Me.Controls.Add(Me.UltraLabel54)
        Me.Controls.Add(Me.UltraLabel9)
        Me.Controls.Add(Me.UltraLabel43)
        Me.Controls.Add(Me.UltraLabel22)
        Me.Controls.Add(Me.UltraLabel19)
        Me.Controls.Add(Me.UltraLabel6)
        Me.Controls.Add(Me.UltraLabel21)
        Me.Controls.Add(Me.UltraLabel58)
        Me.Controls.Add(Me.UltraLabel20)
        Me.Controls.Add(Me.UltraLabel18)
        Me.Controls.Add(Me.c_F1DatumPromana)
        Me.Controls.Add(Me.c_SifraPromena)
        Me.Controls.Add(Me.c_VidStaz)
        Me.Controls.Add(Me.UltraLabel16)
        Me.Controls.Add(Me.UltraLabel17)
        Me.Controls.Add(Me.UltraLabel15)
        Me.Controls.Add(Me.UltraLabel14)
        Me.Controls.Add(Me.UltraLabel13)
        Me.Controls.Add(Me.UltraLabel12)
        Me.Controls.Add(Me.UltraLabel8)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.UltraLabel7)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel51)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.T_NocnaCasovi)
        Me.Controls.Add(Me.t_VidstazRabCasovi)
        Me.Controls.Add(Me.T_NocnaProc)
        Me.Controls.Add(Me.tm_NetoIsplata)
        Me.Controls.Add(Me.tm_OdbVkupno)
        Me.Controls.Add(Me.tm_OdbDrugi)
        Me.Controls.Add(Me.tm_OdbSudZab)
        Me.Controls.Add(Me.tm_OdbSponz)
        Me.Controls.Add(Me.tm_OdbOsig)
        Me.Controls.Add(Me.tm_OdbSindVred)
        Me.Controls.Add(Me.tm_NetoPlata)
        Me.Controls.Add(Me.tm_Oslob)
        Me.Controls.Add(Me.tm_VkupPridPD)
        Me.Controls.Add(Me.tm_PD)
        Me.Controls.Add(Me.tm_DopVrb)
        Me.Controls.Add(Me.tm_Vrb)
        Me.Controls.Add(Me.tm_DdopZO)
        Me.Controls.Add(Me.tm_DopZO)
        Me.Controls.Add(Me.tm_DZO)
        Me.Controls.Add(Me.tm_ZO)
        Me.Controls.Add(Me.tm_DPIO)
        Me.Controls.Add(Me.tm_PIO)
        Me.Controls.Add(Me.tm_BrutoPLata)
        Me.Controls.Add(Me.tm_ProcPlac)
        Me.Controls.Add(Me.tm_KomParKoef)
        Me.Controls.Add(Me.tm_KOmParVrednost)
        Me.Controls.Add(Me.tm_KlasenKoef)
        Me.Controls.Add(Me.tm_KlasenVrednost)
        Me.Controls.Add(Me.tm_UsloviRabotaKoef)
        Me.Controls.Add(Me.tm_UsloviRabVred)
        Me.Controls.Add(Me.tm_StazProcent)
        Me.Controls.Add(Me.tm_StazVrednost)
        Me.Controls.Add(Me.tm_CasaPrekuvr)
        Me.Controls.Add(Me.tm_NocnaCasa)
        Me.Controls.Add(Me.tm_NocnaIznos)
        Me.Controls.Add(Me.tm_prek_Iznos)
        Me.Controls.Add(Me.T_OsnBruto)
        Me.Controls.Add(Me.T_koeficient)
        Me.Controls.Add(Me.t_VredBod)
        Me.Controls.Add(Me.t_VidStazVkupno)
        Me.Controls.Add(Me.t_casoviRabota)
        Me.Controls.Add(Me.t_mesec)
        Me.Controls.Add(Me.t_Global_Casovi_Mesec)
        Me.Controls.Add(Me.t_godina)
        Me.Controls.Add(Me.t_denovi)
        Me.Controls.Add(Me.t_DenPrestanok)
        Me.Controls.Add(Me.t_DenPocetok)
        Me.Controls.Add(Me.t_prezime)
        Me.Controls.Add(Me.t_pres_ID)
        Me.Controls.Add(Me.t_Ime)
        Me.Controls.Add(Me.T_Subjekt_Emri)
        Me.Controls.Add(Me.t_Subjekt_ID)
        Me.Controls.Add(Me.t_embg)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Plt_Buxhet_Presmetka_Detail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Детална Пресметка на Вработен"
        CType(Me.t_embg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Ime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_prezime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_denovi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_casoviRabota, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_VidStaz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_VidstazRabCasovi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_VidStazVkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_NocnaProc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_NocnaCasovi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_PddVkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_PddCasovi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_PddOznaka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c_SifraPromena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_VredBod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_koeficient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_OsnBruto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_NocnaIznos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_StazVrednost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_UsloviRabVred, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_KlasenVrednost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_KOmParVrednost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_ProcPlac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_BrutoPLata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_PIO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_ZO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_DopZO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_Vrb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_PD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_VkupPridPD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_Oslob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_NetoPlata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_OdbSindVred, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_OdbOsig, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_OdbSponz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_OdbSudZab, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_OdbDrugi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_OdbVkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_NetoIsplata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_NocnaCasa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_StazProcent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_UsloviRabotaKoef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_KlasenKoef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_KomParKoef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_DPIO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_DZO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_DdopZO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_DopVrb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_DenPocetok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_DenPrestanok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_godina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_mesec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Subjekt_ID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Subjekt_Emri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_Bol_Subjekt_Iznos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Bol_Subjekt_Casa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_Bol_Subjekt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox2.ResumeLayout(False)
        Me.UltraGroupBox2.PerformLayout()
        CType(Me.t_Bol_Subjekt_Posto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_pres_ID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_prek_Iznos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tm_CasaPrekuvr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Global_Casovi_Mesec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_Vid_PromenaF1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
