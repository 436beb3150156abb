Partial Class Fin_Bilans_Formulari
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart30()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fin_Bilans_Formulari))
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.SPD_EMRI3.Name = "SPD_EMRI3"
        Me.SPD_EMRI3.Size = New System.Drawing.Size(605, 22)
        Me.SPD_EMRI3.TabIndex = 7
        Me.SPD_EMRI2.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.SPD_EMRI2.Location = New System.Drawing.Point(117, 88)
        Me.SPD_EMRI2.Name = "SPD_EMRI2"
        Me.SPD_EMRI2.Size = New System.Drawing.Size(605, 22)
        Me.SPD_EMRI2.TabIndex = 4
        Me.SPD_EMRI1.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.SPD_EMRI1.Location = New System.Drawing.Point(117, 60)
        Me.SPD_EMRI1.Name = "SPD_EMRI1"
        Me.SPD_EMRI1.Size = New System.Drawing.Size(605, 22)
        Me.SPD_EMRI1.TabIndex = 1
        '
        'UltraTabPageControl33
        '
        Me.UltraTabPageControl33.Controls.Add(Me.UltraLabel913)
        Me.UltraTabPageControl33.Controls.Add(Me.UltraButton7)
        Me.UltraTabPageControl33.Controls.Add(Me.UltraButton8)
        Me.UltraTabPageControl33.Controls.Add(Me.TextBox1)
        Me.UltraTabPageControl33.Controls.Add(Me.WebBrowser1)
        Me.UltraTabPageControl33.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl33.Name = "UltraTabPageControl33"
        Me.UltraTabPageControl33.Size = New System.Drawing.Size(1002, 611)
        '
        'UltraLabel913
        '
        Me.UltraLabel913.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel913.Location = New System.Drawing.Point(15, 3)
        Me.UltraLabel913.Name = "UltraLabel913"
        Me.UltraLabel913.Size = New System.Drawing.Size(984, 152)
        Me.UltraLabel913.TabIndex = 42
        Me.UltraLabel913.Text = resources.GetString("UltraLabel913.Text")
        '
        'UltraButton7
        '
        Me.UltraButton7.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.UltraButton7.Location = New System.Drawing.Point(851, 177)
        Me.UltraButton7.Name = "UltraButton7"
        Me.UltraButton7.Size = New System.Drawing.Size(139, 40)
        Me.UltraButton7.TabIndex = 14
        Me.UltraButton7.Text = "Convert WEB"
        Me.UltraButton7.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton8
        '
        Me.UltraButton8.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.UltraButton8.Location = New System.Drawing.Point(851, 373)
        Me.UltraButton8.Name = "UltraButton8"
        Me.UltraButton8.Size = New System.Drawing.Size(139, 40)
        Me.UltraButton8.TabIndex = 14
        Me.UltraButton8.Text = "Превземи Претходна год од WebStrana"
        Me.UltraButton8.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(369, 161)
        Me.TextBox1.MaxLength = 2000000
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(476, 447)
        Me.TextBox1.TabIndex = 41
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(15, 161)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(348, 447)
        Me.WebBrowser1.TabIndex = 40
        '
        'UltraTabPageControl31
        '
        Me.UltraTabPageControl31.Controls.Add(Me.txt_meseci)
        Me.UltraTabPageControl31.Controls.Add(Me.txt_marbr)
        Me.UltraTabPageControl31.Controls.Add(Me.TextBox7)
        Me.UltraTabPageControl31.Controls.Add(Me.TextBox5)
        Me.UltraTabPageControl31.Controls.Add(Me.TextBox4)
        Me.UltraTabPageControl31.Controls.Add(Me.UltraLabel567)
        Me.UltraTabPageControl31.Controls.Add(Me.UltraLabel569)
        Me.UltraTabPageControl31.Controls.Add(Me.Button2)
        Me.UltraTabPageControl31.Controls.Add(Me.Tek_XML)
        Me.UltraTabPageControl31.Controls.Add(Me.SPD_Tek)
        Me.UltraTabPageControl31.Controls.Add(Me.BU_Tek)
        Me.UltraTabPageControl31.Controls.Add(Me.BS_tek)
        Me.UltraTabPageControl31.Controls.Add(Me.Prilog_Tek)
        Me.UltraTabPageControl31.Controls.Add(Me.DBVP_XML)
        Me.UltraTabPageControl31.Controls.Add(Me.DB_XML)
        Me.UltraTabPageControl31.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl31.Name = "UltraTabPageControl31"
        Me.UltraTabPageControl31.Size = New System.Drawing.Size(1002, 611)
        '
        'txt_meseci
        '
        Me.txt_meseci.Location = New System.Drawing.Point(508, 77)
        Me.txt_meseci.Name = "txt_meseci"
        Me.txt_meseci.Size = New System.Drawing.Size(54, 20)
        Me.txt_meseci.TabIndex = 89
        '
        'txt_marbr
        '
        Me.txt_marbr.Location = New System.Drawing.Point(242, 77)
        Me.txt_marbr.Name = "txt_marbr"
        Me.txt_marbr.Size = New System.Drawing.Size(188, 20)
        Me.txt_marbr.TabIndex = 90
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox7.Location = New System.Drawing.Point(242, 297)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(726, 26)
        Me.TextBox7.TabIndex = 76
        Me.TextBox7.Text = "Пополнување на образец СПД во PDF  формат за принтање "
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox5.Location = New System.Drawing.Point(242, 226)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(726, 26)
        Me.TextBox5.TabIndex = 77
        Me.TextBox5.Text = "Пополнување на образец Биланс на Успех во PDF  формат за принтање "
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox4.Location = New System.Drawing.Point(242, 150)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(726, 26)
        Me.TextBox4.TabIndex = 78
        Me.TextBox4.Text = "Пополнување на образец Биланс на Состојба во PDF формат за принтање "
        '
        'UltraLabel567
        '
        Me.UltraLabel567.Location = New System.Drawing.Point(437, 77)
        Me.UltraLabel567.Margin = New System.Windows.Forms.Padding(4)
        Me.UltraLabel567.Name = "UltraLabel567"
        Me.UltraLabel567.Size = New System.Drawing.Size(64, 22)
        Me.UltraLabel567.TabIndex = 87
        Me.UltraLabel567.Text = "Месеци :"
        '
        'UltraLabel569
        '
        Me.UltraLabel569.Location = New System.Drawing.Point(154, 77)
        Me.UltraLabel569.Margin = New System.Windows.Forms.Padding(4)
        Me.UltraLabel569.Name = "UltraLabel569"
        Me.UltraLabel569.Size = New System.Drawing.Size(81, 22)
        Me.UltraLabel569.TabIndex = 88
        Me.UltraLabel569.Text = "Матичен :"
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(600, 438)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(141, 96)
        Me.Button2.TabIndex = 85
        Me.Button2.Text = "Принт на АОП-а за Пополнување"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Tek_XML
        '
        Me.Tek_XML.Enabled = False
        Me.Tek_XML.Location = New System.Drawing.Point(791, 438)
        Me.Tek_XML.Margin = New System.Windows.Forms.Padding(4)
        Me.Tek_XML.Name = "Tek_XML"
        Me.Tek_XML.Size = New System.Drawing.Size(141, 96)
        Me.Tek_XML.TabIndex = 86
        Me.Tek_XML.Text = "СПРЕМИ филе за  WEB пополнување"
        Me.Tek_XML.UseVisualStyleBackColor = True
        '
        'SPD_Tek
        '
        Me.SPD_Tek.Enabled = False
        Me.SPD_Tek.Location = New System.Drawing.Point(34, 285)
        Me.SPD_Tek.Margin = New System.Windows.Forms.Padding(4)
        Me.SPD_Tek.Name = "SPD_Tek"
        Me.SPD_Tek.Size = New System.Drawing.Size(200, 43)
        Me.SPD_Tek.TabIndex = 84
        Me.SPD_Tek.Text = "СПД  - PDF"
        Me.SPD_Tek.UseVisualStyleBackColor = True
        '
        'BU_Tek
        '
        Me.BU_Tek.Enabled = False
        Me.BU_Tek.Location = New System.Drawing.Point(34, 209)
        Me.BU_Tek.Margin = New System.Windows.Forms.Padding(4)
        Me.BU_Tek.Name = "BU_Tek"
        Me.BU_Tek.Size = New System.Drawing.Size(200, 53)
        Me.BU_Tek.TabIndex = 82
        Me.BU_Tek.Text = "БИЛАНС НА УСПЕХ   - PDF"
        Me.BU_Tek.UseVisualStyleBackColor = True
        '
        'BS_tek
        '
        Me.BS_tek.Enabled = False
        Me.BS_tek.Location = New System.Drawing.Point(34, 133)
        Me.BS_tek.Margin = New System.Windows.Forms.Padding(4)
        Me.BS_tek.Name = "BS_tek"
        Me.BS_tek.Size = New System.Drawing.Size(200, 53)
        Me.BS_tek.TabIndex = 83
        Me.BS_tek.Text = "БИЛАНС НА СОСТОЈБА  - PDF"
        Me.BS_tek.UseVisualStyleBackColor = True
        '
        'Prilog_Tek
        '
        Me.Prilog_Tek.Enabled = False
        Me.Prilog_Tek.Location = New System.Drawing.Point(34, 460)
        Me.Prilog_Tek.Margin = New System.Windows.Forms.Padding(4)
        Me.Prilog_Tek.Name = "Prilog_Tek"
        Me.Prilog_Tek.Size = New System.Drawing.Size(151, 53)
        Me.Prilog_Tek.TabIndex = 81
        Me.Prilog_Tek.Text = "Прилог 3   ( 7 - 19 )  za 2014 PDF"
        Me.Prilog_Tek.UseVisualStyleBackColor = True
        '
        'DBVP_XML
        '
        Me.DBVP_XML.Enabled = False
        Me.DBVP_XML.Location = New System.Drawing.Point(412, 460)
        Me.DBVP_XML.Margin = New System.Windows.Forms.Padding(4)
        Me.DBVP_XML.Name = "DBVP_XML"
        Me.DBVP_XML.Size = New System.Drawing.Size(151, 53)
        Me.DBVP_XML.TabIndex = 80
        Me.DBVP_XML.Text = "ДБ Вкупен Промет"
        Me.DBVP_XML.UseVisualStyleBackColor = True
        Me.DBVP_XML.Visible = False
        '
        'DB_XML
        '
        Me.DB_XML.Enabled = False
        Me.DB_XML.Location = New System.Drawing.Point(242, 460)
        Me.DB_XML.Margin = New System.Windows.Forms.Padding(4)
        Me.DB_XML.Name = "DB_XML"
        Me.DB_XML.Size = New System.Drawing.Size(137, 53)
        Me.DB_XML.TabIndex = 79
        Me.DB_XML.Text = "Доночен биланс"
        Me.DB_XML.UseVisualStyleBackColor = True
        Me.DB_XML.Visible = False
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl3)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl4)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl29)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl33)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl31)
        Me.UltraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(1006, 637)
        Me.UltraTabControl1.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.Office2010
        Me.UltraTabControl1.TabIndex = 4
        UltraTab6.TabPage = Me.UltraTabPageControl1
        UltraTab6.Text = "БИЛАНС НА УСПЕХ"
        UltraTab1.TabPage = Me.UltraTabPageControl2
        UltraTab1.Text = "БИЛАНС НА СОСТОЈБА"
        UltraTab2.TabPage = Me.UltraTabPageControl3
        UltraTab2.Text = "ДРЖАВНА ЕВИДЕНЦИЈА"
        UltraTab3.TabPage = Me.UltraTabPageControl4
        UltraTab3.Text = "ДАНОЧЕН БИЛАНС или ВКУПЕН ПРОМЕТ"
        UltraTab4.TabPage = Me.UltraTabPageControl29
        UltraTab4.Text = "СПД "
        UltraTab7.TabPage = Me.UltraTabPageControl33
        UltraTab7.Text = "Превземање предходна од ВЕБ"
        UltraTab8.TabPage = Me.UltraTabPageControl31
        UltraTab8.Text = "Завршни"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab6, UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab7, UltraTab8})
        Me.UltraTabControl1.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.VisualStudio2005
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(1002, 611)
        '
        'UltraButton2
        '
        Me.UltraButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.UltraButton2.Location = New System.Drawing.Point(919, 12)
        Me.UltraButton2.Name = "UltraButton2"
        Me.UltraButton2.Size = New System.Drawing.Size(92, 40)
        Me.UltraButton2.TabIndex = 11
        Me.UltraButton2.Text = "ИЗЛЕЗ"
        Me.UltraButton2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton3
        '
        Me.UltraButton3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.UltraButton3.Location = New System.Drawing.Point(125, 12)
        Me.UltraButton3.Name = "UltraButton3"
        Me.UltraButton3.Size = New System.Drawing.Size(121, 40)
        Me.UltraButton3.TabIndex = 10
        Me.UltraButton3.Text = "Закл. Лист" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TЕКОВНА Година"
        Me.UltraButton3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton1
        '
        Me.UltraButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.UltraButton1.Location = New System.Drawing.Point(12, 12)
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.Size = New System.Drawing.Size(92, 40)
        Me.UltraButton1.TabIndex = 9
        Me.UltraButton1.Text = "СНИМИ АОП"
        Me.UltraButton1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton4
        '
        Me.UltraButton4.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.UltraButton4.Location = New System.Drawing.Point(583, 11)
        Me.UltraButton4.Name = "UltraButton4"
        Me.UltraButton4.Size = New System.Drawing.Size(162, 40)
        Me.UltraButton4.TabIndex = 11
        Me.UltraButton4.Text = "Математичка Контрола Тековна Година"
        Me.UltraButton4.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton5
        '
        Me.UltraButton5.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.UltraButton5.Location = New System.Drawing.Point(433, 11)
        Me.UltraButton5.Name = "UltraButton5"
        Me.UltraButton5.Size = New System.Drawing.Size(120, 40)
        Me.UltraButton5.TabIndex = 10
        Me.UltraButton5.Text = "Вчитај XML од предходна  Година"
        Me.UltraButton5.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraNumericEditor43
        '
        Me.UltraNumericEditor43.Location = New System.Drawing.Point(619, 468)
        Me.UltraNumericEditor43.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.UltraNumericEditor43.Name = "UltraNumericEditor43"
        Me.UltraNumericEditor43.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.UltraNumericEditor43.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.UltraNumericEditor43.Size = New System.Drawing.Size(152, 21)
        Me.UltraNumericEditor43.TabIndex = 330
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "XML (*.xml)|*.xml"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.UltraTabControl1)
        Me.Panel1.Location = New System.Drawing.Point(8, 64)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1006, 637)
        Me.Panel1.TabIndex = 12
        '
        'UltraButton6
        '
        Me.UltraButton6.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.UltraButton6.Location = New System.Drawing.Point(751, 11)
        Me.UltraButton6.Name = "UltraButton6"
        Me.UltraButton6.Size = New System.Drawing.Size(162, 40)
        Me.UltraButton6.TabIndex = 13
        Me.UltraButton6.Text = "Математичка Претходна Тековна Година"
        Me.UltraButton6.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton9
        '
        Me.UltraButton9.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.UltraButton9.Location = New System.Drawing.Point(252, 12)
        Me.UltraButton9.Name = "UltraButton9"
        Me.UltraButton9.Size = New System.Drawing.Size(137, 40)
        Me.UltraButton9.TabIndex = 10
        Me.UltraButton9.Text = "Закл. Лист" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ПРЕТХОДНА Година"
        Me.UltraButton9.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Fin_Bilans_Formulari
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1032, 707)
        Me.Controls.Add(Me.UltraButton6)
        Me.Controls.Add(Me.UltraButton4)
        Me.Controls.Add(Me.UltraButton2)
        Me.Controls.Add(Me.UltraButton5)
        Me.Controls.Add(Me.UltraButton9)
        Me.Controls.Add(Me.UltraButton3)
        Me.Controls.Add(Me.UltraButton1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Fin_Bilans_Formulari"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Годишна Сметка - БС , БУ , ПП , ДБ"
        Me.UltraTabPageControl24.ResumeLayout(False)
        Me.UltraTabPageControl24.PerformLayout()
        CType(Me.d16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl27.ResumeLayout(False)
        Me.UltraTabPageControl27.PerformLayout()
        CType(Me.d26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl25.ResumeLayout(False)
        Me.UltraTabPageControl25.PerformLayout()
        CType(Me.d37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl26.ResumeLayout(False)
        Me.UltraTabPageControl26.PerformLayout()
        CType(Me.d54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl28.ResumeLayout(False)
        Me.UltraTabPageControl28.PerformLayout()
        CType(Me.d70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d55, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl5.ResumeLayout(False)
        Me.UltraTabPageControl5.PerformLayout()
        CType(Me.pbu220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu219, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu219, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu218, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu218, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu213, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu213, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu217, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu217, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu216, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu216, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu211, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu211, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu215, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu215, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu214, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu214, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu209, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu209, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu208, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu208, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu207, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu207, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu206, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu206, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu205, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu205, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu204, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu204, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu203, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu203, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu202, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu202, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu201, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu201, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl6.ResumeLayout(False)
        Me.UltraTabPageControl6.PerformLayout()
        CType(Me.pbu241, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu241, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu240, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu240, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu239, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu239, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu234, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu234, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu238, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu238, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu233, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu233, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu237, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu237, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu232, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu232, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu236, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu236, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu235, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu235, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu230, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu230, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu229, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu229, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu228, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu228, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu227, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu227, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu226, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu226, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu225, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu225, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu224, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu224, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu223, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu223, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu222, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu222, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu221, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu221, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl7.ResumeLayout(False)
        Me.UltraTabPageControl7.PerformLayout()
        CType(Me.pbu262, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu262, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu261, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu261, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu260, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu260, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu255, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu255, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu259, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu259, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu254, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu254, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu258, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu258, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu253, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu253, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu257, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu257, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu252, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu252, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu256, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu256, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu251, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu251, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu250, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu250, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu249, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu249, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu248, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu248, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu247, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu247, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu246, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu246, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu245, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu245, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu244, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu244, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu243, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu243, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu242, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu242, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl8.ResumeLayout(False)
        Me.UltraTabPageControl8.PerformLayout()
        CType(Me.pbu283, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu283, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu282, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu282, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu281, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu281, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu276, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu276, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu280, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu280, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu275, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu275, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu279, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu279, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu274, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu274, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu278, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu278, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu273, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu273, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu277, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu277, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu272, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu272, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu271, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu271, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu270, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu270, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu269, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu269, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu268, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu268, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu267, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu267, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu266, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu266, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu265, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu265, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu264, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu264, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu263, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu263, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl9.ResumeLayout(False)
        Me.UltraTabPageControl9.PerformLayout()
        CType(Me.pbu293, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu293, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu292, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu292, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu291, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu291, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu290, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu290, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu289, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu289, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu288, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu288, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu287, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu287, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu286, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu286, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu285, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu285, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbu284, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bu284, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl10.ResumeLayout(False)
        Me.UltraTabPageControl10.PerformLayout()
        CType(Me.pbs021, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs021, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs020, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs020, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs019, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs019, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs014, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs014, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs018, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs018, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs013, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs013, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs017, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs017, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs012, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs012, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs016, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs016, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs011, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs011, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs015, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs015, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs010, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs010, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs009, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs009, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs008, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs008, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs007, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs007, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs006, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs006, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs005, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs005, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs004, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs004, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs003, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs003, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs002, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs002, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs001, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs001, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl11.ResumeLayout(False)
        Me.UltraTabPageControl11.PerformLayout()
        CType(Me.pbs042, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs042, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs041, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs041, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs040, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs040, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs035, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs035, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs039, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs039, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs034, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs034, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs038, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs038, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs033, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs033, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs037, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs037, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs032, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs032, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs036, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs036, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs031, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs031, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs030, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs030, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs029, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs029, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs028, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs028, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs027, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs027, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs026, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs026, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs025, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs025, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs024, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs024, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs023, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs023, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs022, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs022, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl12.ResumeLayout(False)
        Me.UltraTabPageControl12.PerformLayout()
        CType(Me.pbs063, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs063, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs062, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs062, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs061, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs061, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs056, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs056, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs060, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs060, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs055, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs055, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs059, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs059, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs054, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs054, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs058, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs058, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs053, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs053, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs057, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs057, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs052, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs052, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs051, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs051, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs050, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs050, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbs049, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
