Partial Class fin_DDV_prijava
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab12 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab11 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab13 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab14 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.p7.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.p7.Size = New System.Drawing.Size(145, 24)
        Me.p7.TabIndex = 6
        Appearance17.BackColor = System.Drawing.Color.Transparent
        Appearance17.TextHAlignAsString = "Right"
        Appearance17.TextVAlignAsString = "Middle"
        Me.UltraLabel59.Appearance = Appearance17
        Me.UltraLabel59.Location = New System.Drawing.Point(28, 204)
        Me.UltraLabel59.Name = "UltraLabel59"
        Me.UltraLabel59.Size = New System.Drawing.Size(631, 25)
        Me.UltraLabel59.TabIndex = 0
        Me.UltraLabel59.Text = "Друго"
        Me.p6.Location = New System.Drawing.Point(693, 175)
        Me.p6.MaskInput = "nnn,nnn,nnn,nnn"
        Me.p6.Name = "p6"
        Me.p6.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.p6.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.p6.Size = New System.Drawing.Size(145, 24)
        Me.p6.TabIndex = 5
        Appearance7.BackColor = System.Drawing.Color.Transparent
        Appearance7.TextHAlignAsString = "Right"
        Appearance7.TextVAlignAsString = "Middle"
        Me.UltraLabel58.Appearance = Appearance7
        Me.UltraLabel58.Location = New System.Drawing.Point(28, 174)
        Me.UltraLabel58.Name = "UltraLabel58"
        Me.UltraLabel58.Size = New System.Drawing.Size(631, 25)
        Me.UltraLabel58.TabIndex = 0
        Me.UltraLabel58.Text = "ДДВ содржан во добра на залиха наменети за натамошна продажба пред регистрација " & _
            "на даночниот обврзник за цели на ДДВ"
        Me.p5.Location = New System.Drawing.Point(693, 145)
        Me.p5.MaskInput = "nnn,nnn,nnn,nnn"
        Me.p5.Name = "p5"
        Me.p5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.p5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.p5.Size = New System.Drawing.Size(145, 24)
        Me.p5.TabIndex = 4
        Appearance8.BackColor = System.Drawing.Color.Transparent
        Appearance8.TextHAlignAsString = "Right"
        Appearance8.TextVAlignAsString = "Middle"
        Me.UltraLabel57.Appearance = Appearance8
        Me.UltraLabel57.Location = New System.Drawing.Point(28, 144)
        Me.UltraLabel57.Name = "UltraLabel57"
        Me.UltraLabel57.Size = New System.Drawing.Size(631, 25)
        Me.UltraLabel57.TabIndex = 0
        Me.UltraLabel57.Text = "Даночни износи кои се побаруваат по издадени сетификати од НАТО сили"
        Me.p4.Location = New System.Drawing.Point(693, 115)
        Me.p4.MaskInput = "nnn,nnn,nnn,nnn"
        Me.p4.Name = "p4"
        Me.p4.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.p4.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.p4.Size = New System.Drawing.Size(145, 24)
        Me.p4.TabIndex = 3
        Appearance9.BackColor = System.Drawing.Color.Transparent
        Appearance9.TextHAlignAsString = "Right"
        Appearance9.TextVAlignAsString = "Middle"
        Me.UltraLabel56.Appearance = Appearance9
        Me.UltraLabel56.Location = New System.Drawing.Point(28, 114)
        Me.UltraLabel56.Name = "UltraLabel56"
        Me.UltraLabel56.Size = New System.Drawing.Size(631, 25)
        Me.UltraLabel56.TabIndex = 0
        Me.UltraLabel56.Text = "Даночни износи кои се должат или побаруваат заради промена на даночна стапка или " & _
            "поништување на договор"
        Me.p3.Location = New System.Drawing.Point(693, 85)
        Me.p3.MaskInput = "nnn,nnn,nnn,nnn"
        Me.p3.Name = "p3"
        Me.p3.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.p3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.p3.Size = New System.Drawing.Size(145, 24)
        Me.p3.TabIndex = 2
        Appearance41.BackColor = System.Drawing.Color.Transparent
        Appearance41.TextHAlignAsString = "Right"
        Appearance41.TextVAlignAsString = "Middle"
        Me.UltraLabel55.Appearance = Appearance41
        Me.UltraLabel55.Location = New System.Drawing.Point(28, 84)
        Me.UltraLabel55.Name = "UltraLabel55"
        Me.UltraLabel55.Size = New System.Drawing.Size(631, 25)
        Me.UltraLabel55.TabIndex = 0
        Me.UltraLabel55.Text = "Исправка на одбивка за претходни даноци според член 37 од ЗДДВ"
        Me.p2.Location = New System.Drawing.Point(693, 55)
        Me.p2.MaskInput = "nnn,nnn,nnn,nnn"
        Me.p2.Name = "p2"
        Me.p2.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.p2.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.p2.Size = New System.Drawing.Size(145, 24)
        Me.p2.TabIndex = 1
        Appearance16.BackColor = System.Drawing.Color.Transparent
        Appearance16.TextHAlignAsString = "Right"
        Appearance16.TextVAlignAsString = "Middle"
        Me.UltraLabel54.Appearance = Appearance16
        Me.UltraLabel54.Location = New System.Drawing.Point(28, 54)
        Me.UltraLabel54.Name = "UltraLabel54"
        Me.UltraLabel54.Size = New System.Drawing.Size(631, 25)
        Me.UltraLabel54.TabIndex = 0
        Me.UltraLabel54.Text = "Даночни износи кои се должат според член 55 став 2 од ЗДДВ - одделено истакнат по" & _
            "поголем данок од долгуваниот"
        Me.p1.Location = New System.Drawing.Point(693, 25)
        Me.p1.MaskInput = "nnn,nnn,nnn,nnn"
        Me.p1.Name = "p1"
        Me.p1.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.p1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.p1.Size = New System.Drawing.Size(145, 24)
        Me.p1.TabIndex = 0
        Appearance18.BackColor = System.Drawing.Color.Transparent
        Appearance18.TextHAlignAsString = "Right"
        Appearance18.TextVAlignAsString = "Middle"
        Me.UltraLabel50.Appearance = Appearance18
        Me.UltraLabel50.Location = New System.Drawing.Point(28, 24)
        Me.UltraLabel50.Name = "UltraLabel50"
        Me.UltraLabel50.Size = New System.Drawing.Size(631, 25)
        Me.UltraLabel50.TabIndex = 0
        Me.UltraLabel50.Text = "Даночни износи кои се должат според член 55 став 1 од ЗДДВ - неовластени истакнат" & _
            " ДДВ"
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.Button7)
        Me.UltraTabPageControl6.Controls.Add(Me.DG_Zal)
        Me.UltraTabPageControl6.Controls.Add(Me.Zal_Vkupno_DDV)
        Me.UltraTabPageControl6.Controls.Add(Me.Zal_Vkupno_iznos)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel107)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel106)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(1007, 711)
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(717, 3)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(284, 34)
        Me.Button7.TabIndex = 103
        Me.Button7.Text = "Одбери од Материјално - ПЛТ"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'DG_Zal
        '
        Me.DG_Zal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Zal.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6})
        Me.DG_Zal.Location = New System.Drawing.Point(10, 43)
        Me.DG_Zal.Name = "DG_Zal"
        Me.DG_Zal.Size = New System.Drawing.Size(991, 506)
        Me.DG_Zal.TabIndex = 84
        '
        'Column1
        '
        Me.Column1.HeaderText = "Р.Бр."
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 60
        '
        'Column2
        '
        Me.Column2.HeaderText = "ЕДБ"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 130
        '
        'Column3
        '
        Me.Column3.HeaderText = "Име на Испорачателот на добрата"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 330
        '
        'Column4
        '
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle33.Format = "N2"
        DataGridViewCellStyle33.NullValue = Nothing
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle33
        Me.Column4.HeaderText = "Износ на фактура"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 130
        '
        'Column5
        '
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle34.Format = "N2"
        DataGridViewCellStyle34.NullValue = Nothing
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle34
        Me.Column5.HeaderText = "Износ на ДДВ"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 130
        '
        'Column6
        '
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle35.Format = "d"
        DataGridViewCellStyle35.NullValue = Nothing
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle35
        Me.Column6.HeaderText = "Дата на плаќање на фактура"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 120
        '
        'Zal_Vkupno_DDV
        '
        Me.Zal_Vkupno_DDV.Location = New System.Drawing.Point(730, 597)
        Me.Zal_Vkupno_DDV.MaskInput = "nnn,nnn,nnn,nnn"
        Me.Zal_Vkupno_DDV.Name = "Zal_Vkupno_DDV"
        Me.Zal_Vkupno_DDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.Zal_Vkupno_DDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Zal_Vkupno_DDV.Size = New System.Drawing.Size(169, 24)
        Me.Zal_Vkupno_DDV.TabIndex = 1
        '
        'Zal_Vkupno_iznos
        '
        Me.Zal_Vkupno_iznos.Location = New System.Drawing.Point(730, 555)
        Me.Zal_Vkupno_iznos.MaskInput = "nnn,nnn,nnn,nnn"
        Me.Zal_Vkupno_iznos.Name = "Zal_Vkupno_iznos"
        Me.Zal_Vkupno_iznos.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.Zal_Vkupno_iznos.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Zal_Vkupno_iznos.Size = New System.Drawing.Size(169, 24)
        Me.Zal_Vkupno_iznos.TabIndex = 1
        '
        'UltraLabel107
        '
        Appearance21.BackColor = System.Drawing.Color.Transparent
        Appearance21.TextHAlignAsString = "Right"
        Appearance21.TextVAlignAsString = "Middle"
        Me.UltraLabel107.Appearance = Appearance21
        Me.UltraLabel107.Location = New System.Drawing.Point(475, 598)
        Me.UltraLabel107.Name = "UltraLabel107"
        Me.UltraLabel107.Size = New System.Drawing.Size(249, 23)
        Me.UltraLabel107.TabIndex = 83
        Me.UltraLabel107.Text = "Вкупен износ на ДДВ :"
        '
        'UltraLabel106
        '
        Appearance22.BackColor = System.Drawing.Color.Transparent
        Appearance22.TextHAlignAsString = "Right"
        Appearance22.TextVAlignAsString = "Middle"
        Me.UltraLabel106.Appearance = Appearance22
        Me.UltraLabel106.Location = New System.Drawing.Point(475, 556)
        Me.UltraLabel106.Name = "UltraLabel106"
        Me.UltraLabel106.Size = New System.Drawing.Size(249, 23)
        Me.UltraLabel106.TabIndex = 83
        Me.UltraLabel106.Text = "Вкупен износ на Фактури :"
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.Button8)
        Me.UltraTabPageControl4.Controls.Add(Me.DG_IPDO)
        Me.UltraTabPageControl4.Controls.Add(Me.IPDO_Vkupno)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel109)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(1007, 711)
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(717, 3)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(284, 34)
        Me.Button8.TabIndex = 103
        Me.Button8.Text = "Вчитај од Материјално"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'DG_IPDO
        '
        Me.DG_IPDO.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_IPDO.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.DG_IPDO.Location = New System.Drawing.Point(10, 43)
        Me.DG_IPDO.Name = "DG_IPDO"
        Me.DG_IPDO.Size = New System.Drawing.Size(991, 496)
        Me.DG_IPDO.TabIndex = 88
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Р.Бр."
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 60
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "ЕДБ"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 130
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Име и Адреса"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 330
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle36.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle36
        Me.DataGridViewTextBoxColumn4.HeaderText = "Број на фактура"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 130
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle37.Format = "d"
        DataGridViewCellStyle37.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridViewTextBoxColumn5.HeaderText = "Датум на фактура"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 130
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle38.Format = "N2"
        DataGridViewCellStyle38.NullValue = Nothing
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle38
        Me.DataGridViewTextBoxColumn6.HeaderText = "Вкупен нето износ на извршениот промет"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 120
        '
        'IPDO_Vkupno
        '
        Me.IPDO_Vkupno.Location = New System.Drawing.Point(759, 544)
        Me.IPDO_Vkupno.MaskInput = "nnn,nnn,nnn,nnn"
        Me.IPDO_Vkupno.Name = "IPDO_Vkupno"
        Me.IPDO_Vkupno.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.IPDO_Vkupno.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.IPDO_Vkupno.Size = New System.Drawing.Size(169, 24)
        Me.IPDO_Vkupno.TabIndex = 86
        '
        'UltraLabel109
        '
        Appearance19.BackColor = System.Drawing.Color.Transparent
        Appearance19.TextHAlignAsString = "Right"
        Appearance19.TextVAlignAsString = "Middle"
        Me.UltraLabel109.Appearance = Appearance19
        Me.UltraLabel109.Location = New System.Drawing.Point(504, 545)
        Me.UltraLabel109.Name = "UltraLabel109"
        Me.UltraLabel109.Size = New System.Drawing.Size(249, 23)
        Me.UltraLabel109.TabIndex = 87
        Me.UltraLabel109.Text = "Вкупен износ на Фактури :"
        '
        'UltraTabPageControl5
        '
        Me.UltraTabPageControl5.Controls.Add(Me.Button9)
        Me.UltraTabPageControl5.Controls.Add(Me.DG_IPDO_P)
        Me.UltraTabPageControl5.Controls.Add(Me.IPDO_P_DDV)
        Me.UltraTabPageControl5.Controls.Add(Me.IPDO_P_Vkupno)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel108)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel110)
        Me.UltraTabPageControl5.Location = New System.Drawing.Point(1, 24)
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Size = New System.Drawing.Size(1007, 711)
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(717, 3)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(284, 34)
        Me.Button9.TabIndex = 104
        Me.Button9.Text = "Вчитај од Материјално"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'DG_IPDO_P
        '
        Me.DG_IPDO_P.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_IPDO_P.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.Column7})
        Me.DG_IPDO_P.Location = New System.Drawing.Point(8, 43)
        Me.DG_IPDO_P.Name = "DG_IPDO_P"
        Me.DG_IPDO_P.Size = New System.Drawing.Size(991, 495)
        Me.DG_IPDO_P.TabIndex = 89
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Р.Бр."
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 60
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "ЕДБ"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 130
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Назив и Адреса"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 250
        '
        'DataGridViewTextBoxColumn10
        '
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle39.NullValue = Nothing
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle39
        Me.DataGridViewTextBoxColumn10.HeaderText = "Број на фактура"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 130
        '
        'DataGridViewTextBoxColumn11
        '
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle40.Format = "d"
        DataGridViewCellStyle40.NullValue = Nothing
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle40
        Me.DataGridViewTextBoxColumn11.HeaderText = "Датум на фактура"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 130
        '
        'DataGridViewTextBoxColumn12
        '
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle41.Format = "N2"
        DataGridViewCellStyle41.NullValue = Nothing
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle41
        Me.DataGridViewTextBoxColumn12.HeaderText = "Вкупен нето износ"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 120
        '
        'Column7
        '
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle42.Format = "N2"
        DataGridViewCellStyle42.NullValue = Nothing
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle42
        Me.Column7.HeaderText = "Пресметан ДДВ"
        Me.Column7.Name = "Column7"
        '
        'IPDO_P_DDV
        '
        Me.IPDO_P_DDV.Location = New System.Drawing.Point(759, 586)
        Me.IPDO_P_DDV.MaskInput = "nnn,nnn,nnn,nnn"
        Me.IPDO_P_DDV.Name = "IPDO_P_DDV"
        Me.IPDO_P_DDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.IPDO_P_DDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.IPDO_P_DDV.Size = New System.Drawing.Size(169, 24)
        Me.IPDO_P_DDV.TabIndex = 85
        '
        'IPDO_P_Vkupno
        '
        Me.IPDO_P_Vkupno.Location = New System.Drawing.Point(759, 544)
        Me.IPDO_P_Vkupno.MaskInput = "nnn,nnn,nnn,nnn"
        Me.IPDO_P_Vkupno.Name = "IPDO_P_Vkupno"
        Me.IPDO_P_Vkupno.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.IPDO_P_Vkupno.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.IPDO_P_Vkupno.Size = New System.Drawing.Size(169, 24)
        Me.IPDO_P_Vkupno.TabIndex = 86
        '
        'UltraLabel108
        '
        Appearance20.BackColor = System.Drawing.Color.Transparent
        Appearance20.TextHAlignAsString = "Right"
        Appearance20.TextVAlignAsString = "Middle"
        Me.UltraLabel108.Appearance = Appearance20
        Me.UltraLabel108.Location = New System.Drawing.Point(504, 587)
        Me.UltraLabel108.Name = "UltraLabel108"
        Me.UltraLabel108.Size = New System.Drawing.Size(249, 23)
        Me.UltraLabel108.TabIndex = 88
        Me.UltraLabel108.Text = "Вкупен износ на ДДВ :"
        '
        'UltraLabel110
        '
        Appearance23.BackColor = System.Drawing.Color.Transparent
        Appearance23.TextHAlignAsString = "Right"
        Appearance23.TextVAlignAsString = "Middle"
        Me.UltraLabel110.Appearance = Appearance23
        Me.UltraLabel110.Location = New System.Drawing.Point(504, 545)
        Me.UltraLabel110.Name = "UltraLabel110"
        Me.UltraLabel110.Size = New System.Drawing.Size(249, 23)
        Me.UltraLabel110.TabIndex = 87
        Me.UltraLabel110.Text = "Вкупен износ на Фактури :"
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.utab2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(1011, 738)
        '
        'utab2
        '
        Me.utab2.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.utab2.Controls.Add(Me.UltraTabPageControl3)
        Me.utab2.Controls.Add(Me.UltraTabPageControl4)
        Me.utab2.Controls.Add(Me.UltraTabPageControl5)
        Me.utab2.Controls.Add(Me.UltraTabPageControl6)
        Me.utab2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.utab2.Location = New System.Drawing.Point(0, 0)
        Me.utab2.Name = "utab2"
        Me.utab2.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.utab2.Size = New System.Drawing.Size(1011, 738)
        Me.utab2.TabIndex = 0
        UltraTab12.TabPage = Me.UltraTabPageControl3
        UltraTab12.Text = "Даночна Пријава"
        UltraTab11.TabPage = Me.UltraTabPageControl6
        UltraTab11.Text = "ДДВ ЗАЛИХИ"
        UltraTab13.TabPage = Me.UltraTabPageControl4
        UltraTab13.Text = "ДДВ - ИПДО"
        UltraTab14.TabPage = Me.UltraTabPageControl5
        UltraTab14.Text = "ДДВ - ИПДО / П"
        Me.utab2.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab12, UltraTab11, UltraTab13, UltraTab14})
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(1007, 711)
        '
        'tabi
        '
        Me.tabi.Controls.Add(Me.Button6)
        Me.tabi.Controls.Add(Me.f6)
        Me.tabi.Controls.Add(Me.f26)
        Me.tabi.Controls.Add(Me.f20)
        Me.tabi.Controls.Add(Me.f24)
        Me.tabi.Controls.Add(Me.f19)
        Me.tabi.Controls.Add(Me.UltraLabel103)
        Me.tabi.Controls.Add(Me.f32)
        Me.tabi.Controls.Add(Me.f31)
        Me.tabi.Controls.Add(Me.f30)
        Me.tabi.Controls.Add(Me.f29)
        Me.tabi.Controls.Add(Me.f28)
        Me.tabi.Controls.Add(Me.f15)
        Me.tabi.Controls.Add(Me.f22)
        Me.tabi.Controls.Add(Me.f21)
        Me.tabi.Controls.Add(Me.f27)
        Me.tabi.Controls.Add(Me.f18)
        Me.tabi.Controls.Add(Me.f17)
        Me.tabi.Controls.Add(Me.f23)
        Me.tabi.Controls.Add(Me.f25)
        Me.tabi.Controls.Add(Me.f14)
        Me.tabi.Controls.Add(Me.f16)
        Me.tabi.Controls.Add(Me.f13)
        Me.tabi.Controls.Add(Me.f12)
        Me.tabi.Controls.Add(Me.f11)
        Me.tabi.Controls.Add(Me.f10)
        Me.tabi.Controls.Add(Me.f9)
        Me.tabi.Controls.Add(Me.f8)
        Me.tabi.Controls.Add(Me.f7)
        Me.tabi.Controls.Add(Me.f5)
        Me.tabi.Controls.Add(Me.f4)
        Me.tabi.Controls.Add(Me.f3)
        Me.tabi.Controls.Add(Me.f2)
        Me.tabi.Controls.Add(Me.f1)
        Me.tabi.Controls.Add(Me.UltraLabel61)
        Me.tabi.Controls.Add(Me.UltraLabel62)
        Me.tabi.Controls.Add(Me.UltraLabel63)
        Me.tabi.Controls.Add(Me.UltraLabel64)
        Me.tabi.Controls.Add(Me.UltraLabel65)
        Me.tabi.Controls.Add(Me.UltraLabel66)
        Me.tabi.Controls.Add(Me.UltraLabel67)
        Me.tabi.Controls.Add(Me.UltraLabel68)
        Me.tabi.Controls.Add(Me.UltraLabel69)
        Me.tabi.Controls.Add(Me.UltraLabel70)
        Me.tabi.Controls.Add(Me.UltraLabel71)
        Me.tabi.Controls.Add(Me.UltraLabel72)
        Me.tabi.Controls.Add(Me.UltraLabel73)
        Me.tabi.Controls.Add(Me.UltraLabel74)
        Me.tabi.Controls.Add(Me.UltraLabel75)
        Me.tabi.Controls.Add(Me.UltraLabel76)
        Me.tabi.Controls.Add(Me.UltraLabel77)
        Me.tabi.Controls.Add(Me.UltraLabel78)
        Me.tabi.Controls.Add(Me.UltraLabel83)
        Me.tabi.Controls.Add(Me.UltraLabel84)
        Me.tabi.Controls.Add(Me.UltraLabel85)
        Me.tabi.Controls.Add(Me.UltraLabel86)
        Me.tabi.Controls.Add(Me.UltraLabel87)
        Me.tabi.Controls.Add(Me.UltraLabel88)
        Me.tabi.Controls.Add(Me.UltraLabel89)
        Me.tabi.Controls.Add(Me.UltraLabel90)
        Me.tabi.Controls.Add(Me.UltraLabel91)
        Me.tabi.Controls.Add(Me.UltraLabel92)
        Me.tabi.Controls.Add(Me.UltraLabel93)
        Me.tabi.Controls.Add(Me.UltraLabel94)
        Me.tabi.Controls.Add(Me.UltraLabel95)
        Me.tabi.Controls.Add(Me.UltraLabel96)
        Me.tabi.Controls.Add(Me.UltraLabel97)
        Me.tabi.Controls.Add(Me.UltraLabel98)
        Me.tabi.Controls.Add(Me.UltraLabel79)
        Me.tabi.Location = New System.Drawing.Point(1, 24)
        Me.tabi.Name = "tabi"
        Me.tabi.Size = New System.Drawing.Size(1011, 738)
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(718, 18)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(284, 38)
        Me.Button6.TabIndex = 102
        Me.Button6.Text = "Сними Формули и Прикажи Пријава"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'f6
        '
        Me.f6.Location = New System.Drawing.Point(718, 154)
        Me.f6.Name = "f6"
        Me.f6.Size = New System.Drawing.Size(290, 24)
        Me.f6.TabIndex = 101
        '
        'f26
        '
        Me.f26.Location = New System.Drawing.Point(718, 546)
        Me.f26.Name = "f26"
        Me.f26.Size = New System.Drawing.Size(290, 24)
        Me.f26.TabIndex = 101
        '
        'f20
        '
        Me.f20.Location = New System.Drawing.Point(718, 456)
        Me.f20.Name = "f20"
        Me.f20.Size = New System.Drawing.Size(290, 24)
        Me.f20.TabIndex = 101
        '
        'f24
        '
        Me.f24.Location = New System.Drawing.Point(718, 516)
        Me.f24.Name = "f24"
        Me.f24.Size = New System.Drawing.Size(290, 24)
        Me.f24.TabIndex = 101
        '
        'f19
        '
        Me.f19.Location = New System.Drawing.Point(718, 426)
        Me.f19.Name = "f19"
        Me.f19.Size = New System.Drawing.Size(290, 24)
        Me.f19.TabIndex = 101
        '
        'UltraLabel103
        '
        Appearance6.TextHAlignAsString = "Right"
        Appearance6.TextVAlignAsString = "Middle"
        Me.UltraLabel103.Appearance = Appearance6
        Me.UltraLabel103.Location = New System.Drawing.Point(348, 18)
        Me.UltraLabel103.Name = "UltraLabel103"
        Me.UltraLabel103.Size = New System.Drawing.Size(364, 38)
        Me.UltraLabel103.TabIndex = 83
        Me.UltraLabel103.Text = "Со Притискање на Сними Формули , Формулите ќе се користат и кај наредните кварта" & _
            "ли"
        '
        'f32
        '
        Me.f32.Location = New System.Drawing.Point(718, 696)
        Me.f32.Name = "f32"
        Me.f32.Size = New System.Drawing.Size(290, 24)
        Me.f32.TabIndex = 101
        '
        'f31
        '
        Me.f31.Location = New System.Drawing.Point(718, 667)
        Me.f31.Name = "f31"
        Me.f31.Size = New System.Drawing.Size(290, 24)
        Me.f31.TabIndex = 101
        '
        'f30
        '
        Me.f30.Location = New System.Drawing.Point(718, 637)
        Me.f30.Name = "f30"
        Me.f30.Size = New System.Drawing.Size(290, 24)
        Me.f30.TabIndex = 101
        '
        'f29
        '
        Me.f29.Location = New System.Drawing.Point(718, 606)
        Me.f29.Name = "f29"
        Me.f29.Size = New System.Drawing.Size(290, 24)
        Me.f29.TabIndex = 101
        '
        'f28
        '
        Me.f28.Location = New System.Drawing.Point(718, 576)
        Me.f28.Name = "f28"
        Me.f28.Size = New System.Drawing.Size(290, 24)
        Me.f28.TabIndex = 101
        '
        'f15
        '
        Me.f15.Location = New System.Drawing.Point(718, 366)
        Me.f15.Name = "f15"
        Me.f15.Size = New System.Drawing.Size(290, 24)
        Me.f15.TabIndex = 101
        '
        'f22
        '
        Me.f22.Location = New System.Drawing.Point(718, 486)
        Me.f22.Name = "f22"
        Me.f22.Size = New System.Drawing.Size(290, 24)
        Me.f22.TabIndex = 101
        '
        'f21
        '
        Me.f21.Location = New System.Drawing.Point(388, 487)
        Me.f21.Name = "f21"
        Me.f21.Size = New System.Drawing.Size(290, 24)
        Me.f21.TabIndex = 101
        '
        'f27
        '
        Me.f27.Location = New System.Drawing.Point(388, 576)
        Me.f27.Name = "f27"
        Me.f27.Size = New System.Drawing.Size(290, 24)
        Me.f27.TabIndex = 101
        '
        'f18
        '
        Me.f18.Location = New System.Drawing.Point(388, 426)
        Me.f18.Name = "f18"
        Me.f18.Size = New System.Drawing.Size(290, 24)
        Me.f18.TabIndex = 101
        '
        'f17
        '
        Me.f17.Location = New System.Drawing.Point(718, 395)
        Me.f17.Name = "f17"
        Me.f17.Size = New System.Drawing.Size(290, 24)
        Me.f17.TabIndex = 101
        '
        'f23
        '
        Me.f23.Location = New System.Drawing.Point(388, 517)
        Me.f23.Name = "f23"
        Me.f23.Size = New System.Drawing.Size(290, 24)
        Me.f23.TabIndex = 101
        '
        'f25
        '
        Me.f25.Location = New System.Drawing.Point(388, 546)
        Me.f25.Name = "f25"
        Me.f25.Size = New System.Drawing.Size(290, 24)
        Me.f25.TabIndex = 101
        '
        'f14
        '
        Me.f14.Location = New System.Drawing.Point(388, 367)
        Me.f14.Name = "f14"
        Me.f14.Size = New System.Drawing.Size(290, 24)
        Me.f14.TabIndex = 101
        '
        'f16
        '
        Me.f16.Location = New System.Drawing.Point(388, 396)
        Me.f16.Name = "f16"
        Me.f16.Size = New System.Drawing.Size(290, 24)
        Me.f16.TabIndex = 101
        '
        'f13
        '
        Me.f13.Location = New System.Drawing.Point(718, 335)
        Me.f13.Name = "f13"
        Me.f13.Size = New System.Drawing.Size(290, 24)
        Me.f13.TabIndex = 101
        '
        'f12
        '
        Me.f12.Location = New System.Drawing.Point(388, 336)
        Me.f12.Name = "f12"
        Me.f12.Size = New System.Drawing.Size(290, 24)
        Me.f12.TabIndex = 101
        '
        'f11
        '
        Me.f11.Location = New System.Drawing.Point(388, 306)
        Me.f11.Name = "f11"
        Me.f11.Size = New System.Drawing.Size(290, 24)
        Me.f11.TabIndex = 101
        '
        'f10
        '
        Me.f10.Location = New System.Drawing.Point(388, 276)
        Me.f10.Name = "f10"
        Me.f10.Size = New System.Drawing.Size(290, 24)
        Me.f10.TabIndex = 101
        '
        'f9
        '
        Me.f9.Location = New System.Drawing.Point(388, 246)
        Me.f9.Name = "f9"
        Me.f9.Size = New System.Drawing.Size(290, 24)
        Me.f9.TabIndex = 101
        '
        'f8
        '
        Me.f8.Location = New System.Drawing.Point(388, 216)
        Me.f8.Name = "f8"
        Me.f8.Size = New System.Drawing.Size(290, 24)
        Me.f8.TabIndex = 101
        '
        'f7
        '
        Me.f7.Location = New System.Drawing.Point(388, 186)
        Me.f7.Name = "f7"
        Me.f7.Size = New System.Drawing.Size(290, 24)
        Me.f7.TabIndex = 101
        '
End Sub
End Class
