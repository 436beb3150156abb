Partial Class Fin_Bilans_PosebniPod
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim Appearance149 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab8 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab9 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab10 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fin_Bilans_PosebniPod))
        '
        'UltraLabel245
        '
        Me.UltraLabel245.Location = New System.Drawing.Point(782, 47)
        Me.UltraLabel245.Name = "UltraLabel245"
        Me.UltraLabel245.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel245.TabIndex = 396
        Me.UltraLabel245.Text = "766"
        '
        'UltraLabel248
        '
        Appearance149.TextHAlignAsString = "Left"
        Appearance149.TextVAlignAsString = "Middle"
        Me.UltraLabel248.Appearance = Appearance149
        Me.UltraLabel248.Location = New System.Drawing.Point(782, 21)
        Me.UltraLabel248.Name = "UltraLabel248"
        Me.UltraLabel248.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel248.TabIndex = 386
        Me.UltraLabel248.Text = "765"
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.UltraTabControl4)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(1, 23)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(980, 608)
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
        Me.UltraTabControl4.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl4.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTabControl4.Location = New System.Drawing.Point(0, 0)
        Me.UltraTabControl4.Name = "UltraTabControl4"
        Me.UltraTabControl4.SharedControlsPage = Me.UltraTabSharedControlsPage4
        Me.UltraTabControl4.Size = New System.Drawing.Size(980, 608)
        Me.UltraTabControl4.TabIndex = 1
        UltraTab1.TabPage = Me.UltraTabPageControl15
        UltraTab1.Text = "Страна 1"
        UltraTab2.TabPage = Me.UltraTabPageControl16
        UltraTab2.Text = "Страна 2"
        UltraTab3.TabPage = Me.UltraTabPageControl17
        UltraTab3.Text = "Страна 3"
        UltraTab4.TabPage = Me.UltraTabPageControl18
        UltraTab4.Text = "Страна 4"
        UltraTab5.TabPage = Me.UltraTabPageControl19
        UltraTab5.Text = "Страна 5"
        UltraTab6.TabPage = Me.UltraTabPageControl21
        UltraTab6.Text = "Страна 6"
        UltraTab7.TabPage = Me.UltraTabPageControl30
        UltraTab7.Text = "Страна 7"
        UltraTab8.TabPage = Me.UltraTabPageControl1
        UltraTab8.Text = "Страна 8"
        UltraTab9.TabPage = Me.UltraTabPageControl2
        UltraTab9.Text = "Страна 9"
        Me.UltraTabControl4.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5, UltraTab6, UltraTab7, UltraTab8, UltraTab9})
        '
        'UltraTabSharedControlsPage4
        '
        Me.UltraTabSharedControlsPage4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage4.Name = "UltraTabSharedControlsPage4"
        Me.UltraTabSharedControlsPage4.Size = New System.Drawing.Size(976, 582)
        '
        'UltraFormManager1
        '
        Me.UltraFormManager1.Form = Me
        '
        '_Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Left
        '
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Left
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Left.FormManager = Me.UltraFormManager1
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Left.InitialResizeAreaExtent = 8
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Left.Location = New System.Drawing.Point(0, 30)
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Left.Name = "_Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Left"
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Left.Size = New System.Drawing.Size(8, 712)
        '
        '_Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Right
        '
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Right
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Right.FormManager = Me.UltraFormManager1
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Right.InitialResizeAreaExtent = 8
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Right.Location = New System.Drawing.Point(992, 30)
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Right.Name = "_Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Right"
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Right.Size = New System.Drawing.Size(8, 712)
        '
        '_Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Top
        '
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Top
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Top.FormManager = Me.UltraFormManager1
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Top.Location = New System.Drawing.Point(0, 0)
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Top.Name = "_Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Top"
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Top.Size = New System.Drawing.Size(1000, 30)
        '
        '_Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Bottom
        '
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Bottom
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Bottom.FormManager = Me.UltraFormManager1
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Bottom.InitialResizeAreaExtent = 8
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Bottom.Location = New System.Drawing.Point(0, 742)
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Bottom.Name = "_Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Bottom"
        Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Bottom.Size = New System.Drawing.Size(1000, 8)
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl3)
        Me.UltraTabControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UltraTabControl1.Location = New System.Drawing.Point(8, 108)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(984, 634)
        Me.UltraTabControl1.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.VisualStudio2005
        Me.UltraTabControl1.TabIndex = 5
        UltraTab10.TabPage = Me.UltraTabPageControl3
        UltraTab10.Text = "ПОСЕБНИ ПОДАТОЦИ"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab10})
        Me.UltraTabControl1.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2007
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(980, 608)
        '
        'UltraButton1
        '
        Me.UltraButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013ButtonSeamless
        Me.UltraButton1.Location = New System.Drawing.Point(700, 51)
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.Size = New System.Drawing.Size(92, 40)
        Me.UltraButton1.TabIndex = 0
        Me.UltraButton1.Text = "ПРОДОЛЖИ"
        Me.UltraButton1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton2
        '
        Me.UltraButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013ButtonSeamless
        Me.UltraButton2.Location = New System.Drawing.Point(896, 51)
        Me.UltraButton2.Name = "UltraButton2"
        Me.UltraButton2.Size = New System.Drawing.Size(92, 40)
        Me.UltraButton2.TabIndex = 2
        Me.UltraButton2.Text = "ИЗЛЕЗ"
        Me.UltraButton2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel121
        '
        Me.UltraLabel121.Location = New System.Drawing.Point(12, 37)
        Me.UltraLabel121.Name = "UltraLabel121"
        Me.UltraLabel121.Size = New System.Drawing.Size(682, 21)
        Me.UltraLabel121.TabIndex = 11
        Me.UltraLabel121.Text = "За пополнување на ДЕ образец, програмата има свои аналитички конта назначани во к" & _
    "олоната Група на сметки - Аналитика."
        '
        'UltraLabel122
        '
        Me.UltraLabel122.Location = New System.Drawing.Point(10, 64)
        Me.UltraLabel122.Name = "UltraLabel122"
        Me.UltraLabel122.Size = New System.Drawing.Size(682, 27)
        Me.UltraLabel122.TabIndex = 11
        Me.UltraLabel122.Text = resources.GetString("UltraLabel122.Text")
        '
        'UltraButton3
        '
        Me.UltraButton3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013ButtonSeamless
        Me.UltraButton3.Location = New System.Drawing.Point(798, 51)
        Me.UltraButton3.Name = "UltraButton3"
        Me.UltraButton3.Size = New System.Drawing.Size(92, 40)
        Me.UltraButton3.TabIndex = 1
        Me.UltraButton3.Text = "Закл. Лист"
        Me.UltraButton3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel13
        '
        Me.UltraLabel13.Location = New System.Drawing.Point(12, 97)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(976, 17)
        Me.UltraLabel13.TabIndex = 11
        Me.UltraLabel13.Text = "Објаснување: Ако во полето Смети е прикажан 3 цифрен број значи Износ на Синтетич" & _
    "ко конто пр. 411 - Износ на Синтетика 411"
        '
        'UltraLabel23
        '
        Me.UltraLabel23.Location = New System.Drawing.Point(10, 115)
        Me.UltraLabel23.Name = "UltraLabel23"
        Me.UltraLabel23.Size = New System.Drawing.Size(846, 17)
        Me.UltraLabel23.TabIndex = 11
        Me.UltraLabel23.Text = "Објаснување: Ако во полето Смети е прикажан 4 цифрен број значи Износ на Аналитич" & _
    "ко конто пр. 4113xx - Износ на Аналитика 411300 - 411399"
        '
        'Fin_Bilans_PosebniPod
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 750)
        Me.ControlBox = False
        Me.Controls.Add(Me.UltraLabel122)
        Me.Controls.Add(Me.UltraLabel23)
        Me.Controls.Add(Me.UltraLabel13)
        Me.Controls.Add(Me.UltraLabel121)
        Me.Controls.Add(Me.UltraButton2)
        Me.Controls.Add(Me.UltraButton3)
        Me.Controls.Add(Me.UltraButton1)
        Me.Controls.Add(Me.UltraTabControl1)
        Me.Controls.Add(Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Left)
        Me.Controls.Add(Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Right)
        Me.Controls.Add(Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Top)
        Me.Controls.Add(Me._Fin_Bilans_PosebniPod_UltraFormManager_Dock_Area_Bottom)
        Me.Name = "Fin_Bilans_PosebniPod"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Посебни Податоци"
        Me.UltraTabPageControl15.ResumeLayout(False)
        Me.UltraTabPageControl15.PerformLayout()
        CType(Me.pp619, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp618, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp617, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp612, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp616, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp611, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp615, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp610, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp614, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp609, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp613, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp608, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp607, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp606, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp605, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp604, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp603, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp602, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp601, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl16.ResumeLayout(False)
        Me.UltraTabPageControl16.PerformLayout()
        CType(Me.pp639, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp638, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp637, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp632, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp636, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp631, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp635, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp630, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp634, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp629, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp633, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp628, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp627, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp626, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp625, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp624, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp623, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp622, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp621, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp620, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl17.ResumeLayout(False)
        Me.UltraTabPageControl17.PerformLayout()
        CType(Me.pp659, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp658, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp657, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp653, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp656, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp652, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp651, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp655, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp650, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp654, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp649, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp648, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp647, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp646, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp645, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp644, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp643, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp642, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp641, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp640, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl18.ResumeLayout(False)
        Me.UltraTabPageControl18.PerformLayout()
        CType(Me.pp680, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp679, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp678, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp673, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp677, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp672, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp676, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp671, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp675, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp670, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp674, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp669, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp668, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp667, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp666, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp665, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp664, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp663, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp662, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp661, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp660, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl19.ResumeLayout(False)
        Me.UltraTabPageControl19.PerformLayout()
        CType(Me.pp701, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp700, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp699, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp694, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp698, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp693, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp697, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp692, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp696, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp691, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp695, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp690, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp689, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp688, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp687, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp686, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp685, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp684, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp683, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp682, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp681, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl21.ResumeLayout(False)
        Me.UltraTabPageControl21.PerformLayout()
        CType(Me.pp722, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp721, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp720, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp719, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp718, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp717, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp716, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp715, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp714, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp713, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp712, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp711, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp710, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp709, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp708, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp707, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp706, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp705, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp704, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp703, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp702, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl30.ResumeLayout(False)
        Me.UltraTabPageControl30.PerformLayout()
        CType(Me.pp743, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp742, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp741, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp740, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp735, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp739, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp734, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp738, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp733, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp737, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp732, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp736, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp731, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp730, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp729, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp728, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp727, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp726, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp725, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp724, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp723, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.pp764, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp763, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp762, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp761, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp756, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp760, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp755, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp759, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp754, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp758, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp753, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp757, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp752, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp751, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp750, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp749, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp748, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp747, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp746, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp745, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp744, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl2.PerformLayout()
        CType(Me.pp771, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp770, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp769, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp768, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp767, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp766, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pp765, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        CType(Me.UltraTabControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl4.ResumeLayout(False)
        CType(Me.UltraFormManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
