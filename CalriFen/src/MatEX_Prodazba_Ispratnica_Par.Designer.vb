<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_Prodazba_Ispratnica_Par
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MatEX_Prodazba_Ispratnica_Par))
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
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.btn_Kupuvac = New Infragistics.Win.Misc.UltraButton()
        Me.btn_otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_prodolzi = New Infragistics.Win.Misc.UltraButton()
        Me.txt_BrFakt = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_brdok = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.cmb_ProdMesto = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.cmb_data = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.cmb_Kupuvac = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel22 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_Vrsta_Dok = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_opis = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_kurs = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.cmb_Valuta = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_komercialist = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.chk_multi_OE = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.chk_clen32 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_subKupuvac = New Infragistics.Win.UltraWinGrid.UltraCombo()
        CType(Me.txt_BrFakt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_brdok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_ProdMesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Kupuvac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Vrsta_Dok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_opis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_kurs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Valuta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_komercialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_multi_OE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_clen32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_subKupuvac, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_Kupuvac
        '
        resources.ApplyResources(Me.btn_Kupuvac, "btn_Kupuvac")
        Appearance1.Image = My.Resources.Resources._32_plus
        resources.ApplyResources(Appearance1, "Appearance1")
        Me.btn_Kupuvac.Appearance = Appearance1
        Me.btn_Kupuvac.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003Button
        Me.btn_Kupuvac.ImageSize = New System.Drawing.Size(25, 25)
        Me.btn_Kupuvac.Name = "btn_Kupuvac"
        Me.btn_Kupuvac.TabStop = False
        Me.btn_Kupuvac.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_otkazi
        '
        resources.ApplyResources(Me.btn_otkazi, "btn_otkazi")
        Appearance2.Image = My.Resources.Resources.Close_24
        resources.ApplyResources(Appearance2, "Appearance2")
        Me.btn_otkazi.Appearance = Appearance2
        Me.btn_otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003Button
        Me.btn_otkazi.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_otkazi.Name = "btn_otkazi"
        Me.btn_otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_prodolzi
        '
        resources.ApplyResources(Me.btn_prodolzi, "btn_prodolzi")
        Appearance3.Image = My.Resources.Resources._new1
        resources.ApplyResources(Appearance3, "Appearance3")
        Me.btn_prodolzi.Appearance = Appearance3
        Me.btn_prodolzi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003Button
        Me.btn_prodolzi.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_prodolzi.Name = "btn_prodolzi"
        Me.btn_prodolzi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txt_BrFakt
        '
        resources.ApplyResources(Me.txt_BrFakt, "txt_BrFakt")
        Me.txt_BrFakt.Name = "txt_BrFakt"
        '
        'txt_brdok
        '
        resources.ApplyResources(Me.txt_brdok, "txt_brdok")
        Me.txt_brdok.Name = "txt_brdok"
        Me.txt_brdok.ReadOnly = True
        Me.txt_brdok.TabStop = False
        '
        'cmb_ProdMesto
        '
        resources.ApplyResources(Me.cmb_ProdMesto, "cmb_ProdMesto")
        Appearance4.BackColor = System.Drawing.SystemColors.Window
        Appearance4.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance4, "Appearance4")
        Me.cmb_ProdMesto.DisplayLayout.Appearance = Appearance4
        Me.cmb_ProdMesto.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_ProdMesto.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance5.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance5.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance5, "Appearance5")
        Me.cmb_ProdMesto.DisplayLayout.GroupByBox.Appearance = Appearance5
        Appearance6.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance6, "Appearance6")
        Me.cmb_ProdMesto.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance6
        Me.cmb_ProdMesto.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance7.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance7.BackColor2 = System.Drawing.SystemColors.Control
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance7.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance7, "Appearance7")
        Me.cmb_ProdMesto.DisplayLayout.GroupByBox.PromptAppearance = Appearance7
        Me.cmb_ProdMesto.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_ProdMesto.DisplayLayout.MaxRowScrollRegions = 1
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Appearance8.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance8, "Appearance8")
        Me.cmb_ProdMesto.DisplayLayout.Override.ActiveCellAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.SystemColors.Highlight
        Appearance9.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance9, "Appearance9")
        Me.cmb_ProdMesto.DisplayLayout.Override.ActiveRowAppearance = Appearance9
        Me.cmb_ProdMesto.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_ProdMesto.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance10.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance10, "Appearance10")
        Me.cmb_ProdMesto.DisplayLayout.Override.CardAreaAppearance = Appearance10
        Appearance11.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance11, "Appearance11")
        Appearance11.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_ProdMesto.DisplayLayout.Override.CellAppearance = Appearance11
        Me.cmb_ProdMesto.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_ProdMesto.DisplayLayout.Override.CellPadding = 0
        Appearance12.BackColor = System.Drawing.SystemColors.Control
        Appearance12.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance12.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance12.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance12, "Appearance12")
        Me.cmb_ProdMesto.DisplayLayout.Override.GroupByRowAppearance = Appearance12
        resources.ApplyResources(Appearance13, "Appearance13")
        Me.cmb_ProdMesto.DisplayLayout.Override.HeaderAppearance = Appearance13
        Me.cmb_ProdMesto.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_ProdMesto.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance14.BackColor = System.Drawing.SystemColors.Window
        Appearance14.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance14, "Appearance14")
        Me.cmb_ProdMesto.DisplayLayout.Override.RowAppearance = Appearance14
        Me.cmb_ProdMesto.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance15.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance15, "Appearance15")
        Me.cmb_ProdMesto.DisplayLayout.Override.TemplateAddRowAppearance = Appearance15
        Me.cmb_ProdMesto.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_ProdMesto.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_ProdMesto.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_ProdMesto.Name = "cmb_ProdMesto"
        '
        'cmb_data
        '
        resources.ApplyResources(Me.cmb_data, "cmb_data")
        Me.cmb_data.DateTime = New Date(2014, 2, 23, 0, 0, 0, 0)
        Me.cmb_data.MaskInput = "{date}"
        Me.cmb_data.Name = "cmb_data"
        Me.cmb_data.Value = New Date(2014, 2, 23, 0, 0, 0, 0)
        '
        'cmb_Kupuvac
        '
        resources.ApplyResources(Me.cmb_Kupuvac, "cmb_Kupuvac")
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        Appearance16.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance16, "Appearance16")
        Me.cmb_Kupuvac.DisplayLayout.Appearance = Appearance16
        Me.cmb_Kupuvac.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_Kupuvac.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance17.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance17.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance17.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance17, "Appearance17")
        Me.cmb_Kupuvac.DisplayLayout.GroupByBox.Appearance = Appearance17
        Appearance18.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance18, "Appearance18")
        Me.cmb_Kupuvac.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance18
        Me.cmb_Kupuvac.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance19.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance19.BackColor2 = System.Drawing.SystemColors.Control
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance19.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance19, "Appearance19")
        Me.cmb_Kupuvac.DisplayLayout.GroupByBox.PromptAppearance = Appearance19
        Me.cmb_Kupuvac.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_Kupuvac.DisplayLayout.MaxRowScrollRegions = 1
        Appearance20.BackColor = System.Drawing.SystemColors.Window
        Appearance20.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance20, "Appearance20")
        Me.cmb_Kupuvac.DisplayLayout.Override.ActiveCellAppearance = Appearance20
        Appearance21.BackColor = System.Drawing.SystemColors.Highlight
        Appearance21.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance21, "Appearance21")
        Me.cmb_Kupuvac.DisplayLayout.Override.ActiveRowAppearance = Appearance21
        Me.cmb_Kupuvac.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_Kupuvac.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance22.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance22, "Appearance22")
        Me.cmb_Kupuvac.DisplayLayout.Override.CardAreaAppearance = Appearance22
        Appearance23.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance23, "Appearance23")
        Appearance23.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_Kupuvac.DisplayLayout.Override.CellAppearance = Appearance23
        Me.cmb_Kupuvac.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_Kupuvac.DisplayLayout.Override.CellPadding = 0
        Appearance24.BackColor = System.Drawing.SystemColors.Control
        Appearance24.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance24.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance24.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance24, "Appearance24")
        Me.cmb_Kupuvac.DisplayLayout.Override.GroupByRowAppearance = Appearance24
        resources.ApplyResources(Appearance25, "Appearance25")
        Me.cmb_Kupuvac.DisplayLayout.Override.HeaderAppearance = Appearance25
        Me.cmb_Kupuvac.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_Kupuvac.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance26.BackColor = System.Drawing.SystemColors.Window
        Appearance26.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance26, "Appearance26")
        Me.cmb_Kupuvac.DisplayLayout.Override.RowAppearance = Appearance26
        Me.cmb_Kupuvac.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance27.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance27, "Appearance27")
        Me.cmb_Kupuvac.DisplayLayout.Override.TemplateAddRowAppearance = Appearance27
        Me.cmb_Kupuvac.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_Kupuvac.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_Kupuvac.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_Kupuvac.Name = "cmb_Kupuvac"
        '
        'UltraLabel13
        '
        resources.ApplyResources(Me.UltraLabel13, "UltraLabel13")
        Me.UltraLabel13.Name = "UltraLabel13"
        '
        'UltraLabel5
        '
        resources.ApplyResources(Me.UltraLabel5, "UltraLabel5")
        resources.ApplyResources(Appearance28, "Appearance28")
        Me.UltraLabel5.Appearance = Appearance28
        Me.UltraLabel5.Name = "UltraLabel5"
        '
        'UltraLabel6
        '
        resources.ApplyResources(Me.UltraLabel6, "UltraLabel6")
        resources.ApplyResources(Appearance29, "Appearance29")
        Me.UltraLabel6.Appearance = Appearance29
        Me.UltraLabel6.Name = "UltraLabel6"
        '
        'UltraLabel4
        '
        resources.ApplyResources(Me.UltraLabel4, "UltraLabel4")
        resources.ApplyResources(Appearance30, "Appearance30")
        Me.UltraLabel4.Appearance = Appearance30
        Me.UltraLabel4.Name = "UltraLabel4"
        '
        'UltraLabel22
        '
        resources.ApplyResources(Me.UltraLabel22, "UltraLabel22")
        resources.ApplyResources(Appearance31, "Appearance31")
        Me.UltraLabel22.Appearance = Appearance31
        Me.UltraLabel22.Name = "UltraLabel22"
        '
        'UltraLabel3
        '
        resources.ApplyResources(Me.UltraLabel3, "UltraLabel3")
        resources.ApplyResources(Appearance32, "Appearance32")
        Me.UltraLabel3.Appearance = Appearance32
        Me.UltraLabel3.Name = "UltraLabel3"
        '
        'cmb_Vrsta_Dok
        '
        resources.ApplyResources(Me.cmb_Vrsta_Dok, "cmb_Vrsta_Dok")
        ValueListItem1.DataValue = "663660"
        resources.ApplyResources(ValueListItem1, "ValueListItem1")
        ValueListItem1.ForceApplyResources = ""
        ValueListItem6.DataValue = "000111"
        resources.ApplyResources(ValueListItem6, "ValueListItem6")
        ValueListItem6.ForceApplyResources = ""
        ValueListItem7.DataValue = "663750"
        resources.ApplyResources(ValueListItem7, "ValueListItem7")
        ValueListItem7.ForceApplyResources = ""
        Me.cmb_Vrsta_Dok.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem6, ValueListItem7})
        Me.cmb_Vrsta_Dok.Name = "cmb_Vrsta_Dok"
        '
        'UltraLabel1
        '
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        resources.ApplyResources(Appearance33, "Appearance33")
        Me.UltraLabel1.Appearance = Appearance33
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'txt_opis
        '
        resources.ApplyResources(Me.txt_opis, "txt_opis")
        Me.txt_opis.Name = "txt_opis"
        '
        'UltraLabel2
        '
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        resources.ApplyResources(Appearance34, "Appearance34")
        Me.UltraLabel2.Appearance = Appearance34
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        'txt_kurs
        '
        resources.ApplyResources(Me.txt_kurs, "txt_kurs")
        Me.txt_kurs.MaskInput = "nnn,nnn.nnnn"
        Me.txt_kurs.Name = "txt_kurs"
        Me.txt_kurs.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_kurs.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'cmb_Valuta
        '
        resources.ApplyResources(Me.cmb_Valuta, "cmb_Valuta")
        ValueListItem4.DataValue = "EUR"
        resources.ApplyResources(ValueListItem4, "ValueListItem4")
        ValueListItem4.ForceApplyResources = ""
        ValueListItem2.DataValue = "USD"
        resources.ApplyResources(ValueListItem2, "ValueListItem2")
        ValueListItem2.ForceApplyResources = ""
        ValueListItem3.DataValue = "CHF"
        resources.ApplyResources(ValueListItem3, "ValueListItem3")
        ValueListItem3.ForceApplyResources = ""
        ValueListItem5.DataValue = "YTL"
        resources.ApplyResources(ValueListItem5, "ValueListItem5")
        ValueListItem5.ForceApplyResources = ""
        Me.cmb_Valuta.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem4, ValueListItem2, ValueListItem3, ValueListItem5})
        Me.cmb_Valuta.Name = "cmb_Valuta"
        '
        'UltraLabel7
        '
        resources.ApplyResources(Me.UltraLabel7, "UltraLabel7")
        resources.ApplyResources(Appearance35, "Appearance35")
        Me.UltraLabel7.Appearance = Appearance35
        Me.UltraLabel7.Name = "UltraLabel7"
        '
        'cmb_komercialist
        '
        resources.ApplyResources(Me.cmb_komercialist, "cmb_komercialist")
        Appearance36.BackColor = System.Drawing.SystemColors.Window
        Appearance36.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance36, "Appearance36")
        Me.cmb_komercialist.DisplayLayout.Appearance = Appearance36
        Me.cmb_komercialist.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_komercialist.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance37.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance37.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance37.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance37.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance37, "Appearance37")
        Me.cmb_komercialist.DisplayLayout.GroupByBox.Appearance = Appearance37
        Appearance38.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance38, "Appearance38")
        Me.cmb_komercialist.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance38
        Me.cmb_komercialist.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance39.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance39.BackColor2 = System.Drawing.SystemColors.Control
        Appearance39.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance39.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance39, "Appearance39")
        Me.cmb_komercialist.DisplayLayout.GroupByBox.PromptAppearance = Appearance39
        Me.cmb_komercialist.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_komercialist.DisplayLayout.MaxRowScrollRegions = 1
        Appearance40.BackColor = System.Drawing.SystemColors.Window
        Appearance40.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance40, "Appearance40")
        Me.cmb_komercialist.DisplayLayout.Override.ActiveCellAppearance = Appearance40
        Appearance41.BackColor = System.Drawing.SystemColors.Highlight
        Appearance41.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance41, "Appearance41")
        Me.cmb_komercialist.DisplayLayout.Override.ActiveRowAppearance = Appearance41
        Me.cmb_komercialist.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_komercialist.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance42.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance42, "Appearance42")
        Me.cmb_komercialist.DisplayLayout.Override.CardAreaAppearance = Appearance42
        Appearance43.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance43, "Appearance43")
        Appearance43.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_komercialist.DisplayLayout.Override.CellAppearance = Appearance43
        Me.cmb_komercialist.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_komercialist.DisplayLayout.Override.CellPadding = 0
        Appearance44.BackColor = System.Drawing.SystemColors.Control
        Appearance44.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance44.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance44.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance44.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance44, "Appearance44")
        Me.cmb_komercialist.DisplayLayout.Override.GroupByRowAppearance = Appearance44
        Me.cmb_komercialist.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_komercialist.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance45.BackColor = System.Drawing.SystemColors.Window
        Appearance45.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance45, "Appearance45")
        Me.cmb_komercialist.DisplayLayout.Override.RowAppearance = Appearance45
        Me.cmb_komercialist.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance46.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance46, "Appearance46")
        Me.cmb_komercialist.DisplayLayout.Override.TemplateAddRowAppearance = Appearance46
        Me.cmb_komercialist.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_komercialist.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_komercialist.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_komercialist.Name = "cmb_komercialist"
        '
        'chk_multi_OE
        '
        resources.ApplyResources(Me.chk_multi_OE, "chk_multi_OE")
        Me.chk_multi_OE.Name = "chk_multi_OE"
        '
        'chk_clen32
        '
        resources.ApplyResources(Me.chk_clen32, "chk_clen32")
        Me.chk_clen32.Name = "chk_clen32"
        '
        'UltraLabel8
        '
        resources.ApplyResources(Me.UltraLabel8, "UltraLabel8")
        resources.ApplyResources(Appearance47, "Appearance47")
        Me.UltraLabel8.Appearance = Appearance47
        Me.UltraLabel8.Name = "UltraLabel8"
        '
        'cmb_subKupuvac
        '
        resources.ApplyResources(Me.cmb_subKupuvac, "cmb_subKupuvac")
        Appearance48.BackColor = System.Drawing.SystemColors.Window
        Appearance48.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance48, "Appearance48")
        Me.cmb_subKupuvac.DisplayLayout.Appearance = Appearance48
        Me.cmb_subKupuvac.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_subKupuvac.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance49.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance49.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance49.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance49.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance49, "Appearance49")
        Me.cmb_subKupuvac.DisplayLayout.GroupByBox.Appearance = Appearance49
        Appearance50.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance50, "Appearance50")
        Me.cmb_subKupuvac.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance50
        Me.cmb_subKupuvac.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance51.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance51.BackColor2 = System.Drawing.SystemColors.Control
        Appearance51.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance51.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance51, "Appearance51")
        Me.cmb_subKupuvac.DisplayLayout.GroupByBox.PromptAppearance = Appearance51
        Me.cmb_subKupuvac.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_subKupuvac.DisplayLayout.MaxRowScrollRegions = 1
        Appearance52.BackColor = System.Drawing.SystemColors.Window
        Appearance52.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance52, "Appearance52")
        Me.cmb_subKupuvac.DisplayLayout.Override.ActiveCellAppearance = Appearance52
        Appearance53.BackColor = System.Drawing.SystemColors.Highlight
        Appearance53.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance53, "Appearance53")
        Me.cmb_subKupuvac.DisplayLayout.Override.ActiveRowAppearance = Appearance53
        Me.cmb_subKupuvac.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_subKupuvac.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance54.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance54, "Appearance54")
        Me.cmb_subKupuvac.DisplayLayout.Override.CardAreaAppearance = Appearance54
        Appearance55.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance55, "Appearance55")
        Appearance55.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_subKupuvac.DisplayLayout.Override.CellAppearance = Appearance55
        Me.cmb_subKupuvac.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_subKupuvac.DisplayLayout.Override.CellPadding = 0
        Appearance56.BackColor = System.Drawing.SystemColors.Control
        Appearance56.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance56.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance56.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance56.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance56, "Appearance56")
        Me.cmb_subKupuvac.DisplayLayout.Override.GroupByRowAppearance = Appearance56
        resources.ApplyResources(Appearance57, "Appearance57")
        Me.cmb_subKupuvac.DisplayLayout.Override.HeaderAppearance = Appearance57
        Me.cmb_subKupuvac.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_subKupuvac.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance58.BackColor = System.Drawing.SystemColors.Window
        Appearance58.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance58, "Appearance58")
        Me.cmb_subKupuvac.DisplayLayout.Override.RowAppearance = Appearance58
        Me.cmb_subKupuvac.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance59.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance59, "Appearance59")
        Me.cmb_subKupuvac.DisplayLayout.Override.TemplateAddRowAppearance = Appearance59
        Me.cmb_subKupuvac.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_subKupuvac.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_subKupuvac.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_subKupuvac.Name = "cmb_subKupuvac"
        '
        'MatEX_Prodazba_Ispratnica_Par
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.chk_clen32)
        Me.Controls.Add(Me.chk_multi_OE)
        Me.Controls.Add(Me.cmb_Valuta)
        Me.Controls.Add(Me.txt_kurs)
        Me.Controls.Add(Me.cmb_Vrsta_Dok)
        Me.Controls.Add(Me.btn_Kupuvac)
        Me.Controls.Add(Me.btn_otkazi)
        Me.Controls.Add(Me.btn_prodolzi)
        Me.Controls.Add(Me.txt_opis)
        Me.Controls.Add(Me.txt_BrFakt)
        Me.Controls.Add(Me.txt_brdok)
        Me.Controls.Add(Me.cmb_ProdMesto)
        Me.Controls.Add(Me.cmb_data)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.cmb_komercialist)
        Me.Controls.Add(Me.cmb_subKupuvac)
        Me.Controls.Add(Me.cmb_Kupuvac)
        Me.Controls.Add(Me.UltraLabel13)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.UltraLabel7)
        Me.Controls.Add(Me.UltraLabel8)
        Me.Controls.Add(Me.UltraLabel6)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.UltraLabel22)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Name = "MatEX_Prodazba_Ispratnica_Par"
        CType(Me.txt_BrFakt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_brdok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_ProdMesto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Kupuvac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Vrsta_Dok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_opis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_kurs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Valuta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_komercialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_multi_OE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_clen32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_subKupuvac, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_Kupuvac As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_otkazi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_prodolzi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txt_BrFakt As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_brdok As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents cmb_ProdMesto As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cmb_data As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents cmb_Kupuvac As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel22 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_Vrsta_Dok As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_opis As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_kurs As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents cmb_Valuta As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_komercialist As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents chk_multi_OE As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chk_clen32 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_subKupuvac As Infragistics.Win.UltraWinGrid.UltraCombo
End Class
