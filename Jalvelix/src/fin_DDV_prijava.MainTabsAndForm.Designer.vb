Partial Class fin_DDV_prijava
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.Button5.Size = New System.Drawing.Size(142, 37)
        Me.Button5.TabIndex = 0
        Me.Button5.Text = "Биланс"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = CType(My.Resources.Resources.F9_incizo_24, System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(867, 8)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(142, 37)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "Сними"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = CType(My.Resources.Resources.refresh_32, System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(550, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(142, 37)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Контрола"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'UltraPanel2
        '
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraTabControl1)
        Me.UltraPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraPanel2.Location = New System.Drawing.Point(0, 90)
        Me.UltraPanel2.Name = "UltraPanel2"
        Me.UltraPanel2.Size = New System.Drawing.Size(1015, 765)
        Me.UltraPanel2.TabIndex = 1
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.tabi)
        Me.UltraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(1015, 765)
        Me.UltraTabControl1.TabIndex = 0
        UltraTab4.TabPage = Me.UltraTabPageControl1
        UltraTab4.Text = "ДДВ-04"
        UltraTab3.TabPage = Me.tabi
        UltraTab3.Text = "Подесувања"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab4, UltraTab3})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(1011, 738)
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "Пресметан ДДВ"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 120
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "Reden Br."
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 60
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.HeaderText = "ЕДБ"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 130
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.HeaderText = "Име на Испорачателот на добрата"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 300
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "Износ на Фактура"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Width = 120
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "Износ на ДДВ"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Width = 120
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "Датум на Плаќање на фактура"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Width = 120
        '
        'fin_DDV_prijava
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1015, 855)
        Me.Controls.Add(Me.UltraPanel2)
        Me.Controls.Add(Me.UltraPanel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "fin_DDV_prijava"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ДДВ Пријави"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.UltraTabPageControl3.ResumeLayout(False)
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox2.ResumeLayout(False)
        Me.UltraGroupBox2.PerformLayout()
        CType(Me.a1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.a21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.p8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl6.ResumeLayout(False)
        Me.UltraTabPageControl6.PerformLayout()
        CType(Me.DG_Zal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Zal_Vkupno_DDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Zal_Vkupno_iznos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.UltraTabPageControl4.PerformLayout()
        CType(Me.DG_IPDO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IPDO_Vkupno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl5.ResumeLayout(False)
        Me.UltraTabPageControl5.PerformLayout()
        CType(Me.DG_IPDO_P, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IPDO_P_DDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IPDO_P_Vkupno, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        CType(Me.utab2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.utab2.ResumeLayout(False)
        Me.tabi.ResumeLayout(False)
        Me.tabi.PerformLayout()
        CType(Me.f6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.PerformLayout()
        Me.UltraPanel1.ResumeLayout(False)
        CType(Me.cmb_rok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Do, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_OD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraPanel2.ClientArea.ResumeLayout(False)
        Me.UltraPanel2.ResumeLayout(False)
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
