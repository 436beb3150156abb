Partial Class Fin_Bilans_DBVP_DB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fin_Bilans_DBVP_DB))
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.TabIndex = 4
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Даночен Биланс на Вкупен Промет"
        UltraTab1.Visible = False
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Даночен Биланс"
        UltraTab2.Visible = False
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.UltraTabControl1.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2007
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(1006, 587)
        '
        'UltraPanel1
        '
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton3)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton1)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel116)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel115)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton2)
        Me.UltraPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UltraPanel1.Location = New System.Drawing.Point(8, 30)
        Me.UltraPanel1.Name = "UltraPanel1"
        Me.UltraPanel1.Size = New System.Drawing.Size(1008, 61)
        Me.UltraPanel1.TabIndex = 9
        '
        'UltraLabel116
        '
        Me.UltraLabel116.Location = New System.Drawing.Point(3, 27)
        Me.UltraLabel116.Name = "UltraLabel116"
        Me.UltraLabel116.Size = New System.Drawing.Size(672, 34)
        Me.UltraLabel116.TabIndex = 1
        Me.UltraLabel116.Text = "Даночен Биланс се пополнува рачно од АОП 02 - АОП 26 , АОП кои се можни за Автома" & _
    "тско пополнување од Тековна Година се пополнуваат Автоматски"
        '
        'UltraLabel115
        '
        Me.UltraLabel115.Location = New System.Drawing.Point(3, 3)
        Me.UltraLabel115.Name = "UltraLabel115"
        Me.UltraLabel115.Size = New System.Drawing.Size(672, 19)
        Me.UltraLabel115.TabIndex = 1
        Me.UltraLabel115.Text = "Даночен биланс на Вкупен Промет Податоците  се земаат од тековните книжења"
        '
        'UltraButton2
        '
        Me.UltraButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.UltraButton2.Location = New System.Drawing.Point(859, 6)
        Me.UltraButton2.Name = "UltraButton2"
        Me.UltraButton2.Size = New System.Drawing.Size(125, 49)
        Me.UltraButton2.TabIndex = 0
        Me.UltraButton2.Text = "ИЗЛЕЗ"
        Me.UltraButton2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton1
        '
        Me.UltraButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.UltraButton1.Location = New System.Drawing.Point(588, 6)
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.Size = New System.Drawing.Size(125, 49)
        Me.UltraButton1.TabIndex = 0
        Me.UltraButton1.Text = "ПРОДОЛЖИ"
        Me.UltraButton1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton3
        '
        Me.UltraButton3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.UltraButton3.Location = New System.Drawing.Point(737, 11)
        Me.UltraButton3.Name = "UltraButton3"
        Me.UltraButton3.Size = New System.Drawing.Size(92, 40)
        Me.UltraButton3.TabIndex = 11
        Me.UltraButton3.Text = "Закл. Лист"
        Me.UltraButton3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Fin_Bilans_DBVP_DB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1024, 708)
        Me.ControlBox = False
        Me.Controls.Add(Me.UltraTabControl1)
        Me.Controls.Add(Me.UltraPanel1)
        Me.Controls.Add(Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Left)
        Me.Controls.Add(Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Right)
        Me.Controls.Add(Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Top)
        Me.Controls.Add(Me._Fin_Bilans_DBVP_DB_UltraFormManager_Dock_Area_Bottom)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Fin_Bilans_DBVP_DB"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Даночен биланс"
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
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
        Me.UltraTabPageControl6.ResumeLayout(False)
        Me.UltraTabPageControl6.PerformLayout()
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
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.UltraTabPageControl4.PerformLayout()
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
        Me.UltraTabPageControl5.ResumeLayout(False)
        Me.UltraTabPageControl5.PerformLayout()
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
        Me.UltraTabPageControl7.ResumeLayout(False)
        Me.UltraTabPageControl7.PerformLayout()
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
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.v07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.v06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.v05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.v04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.v03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.v02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.v01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.Ultratabkontrola1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ultratabkontrola1.ResumeLayout(False)
        CType(Me.UltraFormManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
