<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_Fiscal_Odberi_Org_Ed
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_OE = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.btn_prodolzi = New Infragistics.Win.Misc.UltraButton()
        CType(Me.cmb_OE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(31, 15)
        Me.UltraLabel1.Margin = New System.Windows.Forms.Padding(4)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(594, 54)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Имате селектирано во Податоци за Субјектот 663 и 660 Исти цени , Сто знаци дека з" & _
            "а 663 це треба да се направи ПЛТ, Ве молиме Одберете Од која Организациона Еди" & _
            "ница (660) да ги Пренесеме артиклите"
        '
        'cmb_OE
        '
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_OE.DisplayLayout.Appearance = Appearance1
        Me.cmb_OE.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_OE.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance16.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance16.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance16.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_OE.DisplayLayout.GroupByBox.Appearance = Appearance16
        Appearance26.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_OE.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance26
        Me.cmb_OE.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance20.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance20.BackColor2 = System.Drawing.SystemColors.Control
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance20.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_OE.DisplayLayout.GroupByBox.PromptAppearance = Appearance20
        Me.cmb_OE.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_OE.DisplayLayout.MaxRowScrollRegions = 1
        Appearance17.BackColor = System.Drawing.SystemColors.Window
        Appearance17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_OE.DisplayLayout.Override.ActiveCellAppearance = Appearance17
        Appearance23.BackColor = System.Drawing.SystemColors.Highlight
        Appearance23.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_OE.DisplayLayout.Override.ActiveRowAppearance = Appearance23
        Me.cmb_OE.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_OE.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance4.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_OE.DisplayLayout.Override.CardAreaAppearance = Appearance4
        Appearance8.BorderColor = System.Drawing.Color.Silver
        Appearance8.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_OE.DisplayLayout.Override.CellAppearance = Appearance8
        Me.cmb_OE.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_OE.DisplayLayout.Override.CellPadding = 0
        Appearance5.BackColor = System.Drawing.SystemColors.Control
        Appearance5.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance5.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance5.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_OE.DisplayLayout.Override.GroupByRowAppearance = Appearance5
        Appearance12.TextHAlignAsString = "Left"
        Me.cmb_OE.DisplayLayout.Override.HeaderAppearance = Appearance12
        Me.cmb_OE.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_OE.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Appearance2.BorderColor = System.Drawing.Color.Silver
        Me.cmb_OE.DisplayLayout.Override.RowAppearance = Appearance2
        Me.cmb_OE.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_OE.DisplayLayout.Override.TemplateAddRowAppearance = Appearance11
        Me.cmb_OE.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_OE.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_OE.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_OE.Location = New System.Drawing.Point(170, 86)
        Me.cmb_OE.Margin = New System.Windows.Forms.Padding(4)
        Me.cmb_OE.Name = "cmb_OE"
        Me.cmb_OE.Size = New System.Drawing.Size(330, 25)
        Me.cmb_OE.TabIndex = 1
        '
        'btn_prodolzi
        '
        Me.btn_prodolzi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2013Button
        Me.btn_prodolzi.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btn_prodolzi.Location = New System.Drawing.Point(254, 163)
        Me.btn_prodolzi.Name = "btn_prodolzi"
        Me.btn_prodolzi.Size = New System.Drawing.Size(135, 51)
        Me.btn_prodolzi.TabIndex = 10
        Me.btn_prodolzi.Text = "Продолжи"
        Me.btn_prodolzi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'MatEX_Fiscal_Odberi_Org_Ed
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(630, 245)
        Me.Controls.Add(Me.btn_prodolzi)
        Me.Controls.Add(Me.cmb_OE)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "MatEX_Fiscal_Odberi_Org_Ed"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Имате Селектирано 663 и 660 Исти цени"
        CType(Me.cmb_OE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_OE As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents btn_prodolzi As Infragistics.Win.Misc.UltraButton
End Class
