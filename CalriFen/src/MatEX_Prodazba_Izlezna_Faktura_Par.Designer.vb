<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX_Prodazba_Izlezna_Faktura_Par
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MatEX_Prodazba_Izlezna_Faktura_Par))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.chkbox_clen32 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.btn_Kupuvac = New Infragistics.Win.Misc.UltraButton
        Me.txt_rokplacanje = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txt_BrFakt = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel33 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraGroupBox3 = New Infragistics.Win.Misc.UltraGroupBox
        Me.lbl_edb = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel31 = New Infragistics.Win.Misc.UltraLabel
        Me.txt_brdok = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.cmb_ProdMesto = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cmb_DataDo = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.cmb_data = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.cmb_Kupuvac = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.lbl_ProdMesto = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.btn_otkazi = New Infragistics.Win.Misc.UltraButton
        Me.btn_prodolzi = New Infragistics.Win.Misc.UltraButton
        Me.cmb_vrsta_Dok = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.txt_Opis = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel
        Me.cmb_komercialist = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
        Me.cmb_Valuta = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.txt_kurs = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel
        Me.chk_multi_OE = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.cmb_SubKupuvac = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel
        CType(Me.chkbox_clen32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_rokplacanje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_BrFakt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox3.SuspendLayout()
        CType(Me.txt_brdok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_ProdMesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_DataDo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Kupuvac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_vrsta_Dok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Opis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_komercialist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Valuta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_kurs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_multi_OE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_SubKupuvac, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkbox_clen32
        '
        resources.ApplyResources(Me.chkbox_clen32, "chkbox_clen32")
        Me.chkbox_clen32.Name = "chkbox_clen32"
        '
        'btn_Kupuvac
        '
        resources.ApplyResources(Me.btn_Kupuvac, "btn_Kupuvac")
        Appearance1.Image = My.Resources.Resources._32_plus
        resources.ApplyResources(Appearance1, "Appearance1")
        Me.btn_Kupuvac.Appearance = Appearance1
        Me.btn_Kupuvac.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPToolbarButton
        Me.btn_Kupuvac.ImageSize = New System.Drawing.Size(25, 25)
        Me.btn_Kupuvac.Name = "btn_Kupuvac"
        Me.btn_Kupuvac.TabStop = False
        Me.btn_Kupuvac.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txt_rokplacanje
        '
        resources.ApplyResources(Me.txt_rokplacanje, "txt_rokplacanje")
        Me.txt_rokplacanje.AlwaysInEditMode = True
        Me.txt_rokplacanje.FormatString = ""
        Me.txt_rokplacanje.MaskInput = "nnn"
        Me.txt_rokplacanje.Name = "txt_rokplacanje"
        Me.txt_rokplacanje.Nullable = True
        Me.txt_rokplacanje.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_rokplacanje.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_rokplacanje.Value = 30.0R
        '
        'txt_BrFakt
        '
        resources.ApplyResources(Me.txt_BrFakt, "txt_BrFakt")
        Me.txt_BrFakt.Name = "txt_BrFakt"
        '
        'UltraLabel33
        '
        resources.ApplyResources(Me.UltraLabel33, "UltraLabel33")
        Me.UltraLabel33.Name = "UltraLabel33"
        '
        'UltraGroupBox3
        '
        resources.ApplyResources(Me.UltraGroupBox3, "UltraGroupBox3")
        Me.UltraGroupBox3.Controls.Add(Me.chkbox_clen32)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel33)
        Me.UltraGroupBox3.Controls.Add(Me.lbl_edb)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel31)
        Me.UltraGroupBox3.Name = "UltraGroupBox3"
        '
        'lbl_edb
        '
        resources.ApplyResources(Me.lbl_edb, "lbl_edb")
        Me.lbl_edb.Name = "lbl_edb"
        '
        'UltraLabel31
        '
        resources.ApplyResources(Me.UltraLabel31, "UltraLabel31")
        Me.UltraLabel31.Name = "UltraLabel31"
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
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Appearance2.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance2, "Appearance2")
        Me.cmb_ProdMesto.DisplayLayout.Appearance = Appearance2
        Me.cmb_ProdMesto.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_ProdMesto.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance3.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance3.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance3, "Appearance3")
        Me.cmb_ProdMesto.DisplayLayout.GroupByBox.Appearance = Appearance3
        Appearance4.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance4, "Appearance4")
        Me.cmb_ProdMesto.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance4
        Me.cmb_ProdMesto.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance5.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance5.BackColor2 = System.Drawing.SystemColors.Control
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance5.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance5, "Appearance5")
        Me.cmb_ProdMesto.DisplayLayout.GroupByBox.PromptAppearance = Appearance5
        Me.cmb_ProdMesto.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_ProdMesto.DisplayLayout.MaxRowScrollRegions = 1
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Appearance6.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance6, "Appearance6")
        Me.cmb_ProdMesto.DisplayLayout.Override.ActiveCellAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.SystemColors.Highlight
        Appearance7.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance7, "Appearance7")
        Me.cmb_ProdMesto.DisplayLayout.Override.ActiveRowAppearance = Appearance7
        Me.cmb_ProdMesto.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_ProdMesto.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance8, "Appearance8")
        Me.cmb_ProdMesto.DisplayLayout.Override.CardAreaAppearance = Appearance8
        Appearance9.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance9, "Appearance9")
        Appearance9.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_ProdMesto.DisplayLayout.Override.CellAppearance = Appearance9
        Me.cmb_ProdMesto.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.cmb_ProdMesto.DisplayLayout.Override.CellPadding = 0
        Appearance10.BackColor = System.Drawing.SystemColors.Control
        Appearance10.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance10.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance10.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance10, "Appearance10")
        Me.cmb_ProdMesto.DisplayLayout.Override.GroupByRowAppearance = Appearance10
        resources.ApplyResources(Appearance11, "Appearance11")
        Me.cmb_ProdMesto.DisplayLayout.Override.HeaderAppearance = Appearance11
        Me.cmb_ProdMesto.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_ProdMesto.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Appearance12.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance12, "Appearance12")
        Me.cmb_ProdMesto.DisplayLayout.Override.RowAppearance = Appearance12
        Me.cmb_ProdMesto.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance13.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance13, "Appearance13")
        Me.cmb_ProdMesto.DisplayLayout.Override.TemplateAddRowAppearance = Appearance13
        Me.cmb_ProdMesto.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_ProdMesto.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_ProdMesto.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_ProdMesto.Name = "cmb_ProdMesto"
        Me.cmb_ProdMesto.ReadOnly = True
        Me.cmb_ProdMesto.TabStop = False
        '
        'cmb_DataDo
        '
        resources.ApplyResources(Me.cmb_DataDo, "cmb_DataDo")
        Me.cmb_DataDo.DateTime = New Date(2014, 2, 23, 0, 0, 0, 0)
        Me.cmb_DataDo.MaskInput = "{date}"
        Me.cmb_DataDo.Name = "cmb_DataDo"
        Me.cmb_DataDo.ReadOnly = True
        Me.cmb_DataDo.Value = New Date(2014, 2, 23, 0, 0, 0, 0)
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
        Appearance14.BackColor = System.Drawing.SystemColors.Window
        Appearance14.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance14, "Appearance14")
        Me.cmb_Kupuvac.DisplayLayout.Appearance = Appearance14
        Me.cmb_Kupuvac.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_Kupuvac.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance15.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance15.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance15.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance15, "Appearance15")
        Me.cmb_Kupuvac.DisplayLayout.GroupByBox.Appearance = Appearance15
        Appearance16.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance16, "Appearance16")
        Me.cmb_Kupuvac.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance16
        Me.cmb_Kupuvac.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance17.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance17.BackColor2 = System.Drawing.SystemColors.Control
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance17.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance17, "Appearance17")
        Me.cmb_Kupuvac.DisplayLayout.GroupByBox.PromptAppearance = Appearance17
        Me.cmb_Kupuvac.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_Kupuvac.DisplayLayout.MaxRowScrollRegions = 1
        Appearance18.BackColor = System.Drawing.SystemColors.Window
        Appearance18.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance18, "Appearance18")
        Me.cmb_Kupuvac.DisplayLayout.Override.ActiveCellAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.SystemColors.Highlight
        Appearance19.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance19, "Appearance19")
        Me.cmb_Kupuvac.DisplayLayout.Override.ActiveRowAppearance = Appearance19
        Me.cmb_Kupuvac.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_Kupuvac.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance20.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance20, "Appearance20")
        Me.cmb_Kupuvac.DisplayLayout.Override.CardAreaAppearance = Appearance20
        Appearance21.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance21, "Appearance21")
        Appearance21.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_Kupuvac.DisplayLayout.Override.CellAppearance = Appearance21
        Me.cmb_Kupuvac.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.cmb_Kupuvac.DisplayLayout.Override.CellPadding = 0
        Appearance22.BackColor = System.Drawing.SystemColors.Control
        Appearance22.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance22.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance22.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance22, "Appearance22")
        Me.cmb_Kupuvac.DisplayLayout.Override.GroupByRowAppearance = Appearance22
        resources.ApplyResources(Appearance23, "Appearance23")
        Me.cmb_Kupuvac.DisplayLayout.Override.HeaderAppearance = Appearance23
        Me.cmb_Kupuvac.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_Kupuvac.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance24.BackColor = System.Drawing.SystemColors.Window
        Appearance24.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance24, "Appearance24")
        Me.cmb_Kupuvac.DisplayLayout.Override.RowAppearance = Appearance24
        Me.cmb_Kupuvac.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance25.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance25, "Appearance25")
        Me.cmb_Kupuvac.DisplayLayout.Override.TemplateAddRowAppearance = Appearance25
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
        'UltraLabel6
        '
        resources.ApplyResources(Me.UltraLabel6, "UltraLabel6")
        resources.ApplyResources(Appearance26, "Appearance26")
        Me.UltraLabel6.Appearance = Appearance26
        Me.UltraLabel6.Name = "UltraLabel6"
        '
        'UltraLabel4
        '
        resources.ApplyResources(Me.UltraLabel4, "UltraLabel4")
        resources.ApplyResources(Appearance27, "Appearance27")
        Me.UltraLabel4.Appearance = Appearance27
        Me.UltraLabel4.Name = "UltraLabel4"
        '
        'lbl_ProdMesto
        '
        resources.ApplyResources(Me.lbl_ProdMesto, "lbl_ProdMesto")
        resources.ApplyResources(Appearance28, "Appearance28")
        Me.lbl_ProdMesto.Appearance = Appearance28
        Me.lbl_ProdMesto.Name = "lbl_ProdMesto"
        '
        'UltraLabel3
        '
        resources.ApplyResources(Me.UltraLabel3, "UltraLabel3")
        resources.ApplyResources(Appearance29, "Appearance29")
        Me.UltraLabel3.Appearance = Appearance29
        Me.UltraLabel3.Name = "UltraLabel3"
        '
        'UltraLabel1
        '
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        resources.ApplyResources(Appearance30, "Appearance30")
        Me.UltraLabel1.Appearance = Appearance30
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'UltraLabel2
        '
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        'UltraLabel5
        '
        resources.ApplyResources(Me.UltraLabel5, "UltraLabel5")
        resources.ApplyResources(Appearance31, "Appearance31")
        Me.UltraLabel5.Appearance = Appearance31
        Me.UltraLabel5.Name = "UltraLabel5"
        '
        'btn_otkazi
        '
        resources.ApplyResources(Me.btn_otkazi, "btn_otkazi")
        Me.btn_otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPToolbarButton
        Me.btn_otkazi.Name = "btn_otkazi"
        Me.btn_otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_prodolzi
        '
        resources.ApplyResources(Me.btn_prodolzi, "btn_prodolzi")
        Me.btn_prodolzi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPToolbarButton
        Me.btn_prodolzi.Name = "btn_prodolzi"
        Me.btn_prodolzi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'cmb_vrsta_Dok
        '
        resources.ApplyResources(Me.cmb_vrsta_Dok, "cmb_vrsta_Dok")
        ValueListItem1.DataValue = "663550"
        resources.ApplyResources(ValueListItem1, "ValueListItem1")
        ValueListItem1.ForceApplyResources = ""
        Me.cmb_vrsta_Dok.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1})
        Me.cmb_vrsta_Dok.Name = "cmb_vrsta_Dok"
        Me.cmb_vrsta_Dok.ReadOnly = True
        Me.cmb_vrsta_Dok.TabStop = False
        '
        'txt_Opis
        '
        resources.ApplyResources(Me.txt_Opis, "txt_Opis")
        Me.txt_Opis.Name = "txt_Opis"
        '
        'UltraLabel7
        '
        resources.ApplyResources(Me.UltraLabel7, "UltraLabel7")
        resources.ApplyResources(Appearance32, "Appearance32")
        Me.UltraLabel7.Appearance = Appearance32
        Me.UltraLabel7.Name = "UltraLabel7"
        '
        'cmb_komercialist
        '
        resources.ApplyResources(Me.cmb_komercialist, "cmb_komercialist")
        Appearance33.BackColor = System.Drawing.SystemColors.Window
        Appearance33.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance33, "Appearance33")
        Me.cmb_komercialist.DisplayLayout.Appearance = Appearance33
        Me.cmb_komercialist.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_komercialist.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance34.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance34.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance34.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance34.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance34, "Appearance34")
        Me.cmb_komercialist.DisplayLayout.GroupByBox.Appearance = Appearance34
        Appearance35.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance35, "Appearance35")
        Me.cmb_komercialist.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance35
        Me.cmb_komercialist.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance36.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance36.BackColor2 = System.Drawing.SystemColors.Control
        Appearance36.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance36.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance36, "Appearance36")
        Me.cmb_komercialist.DisplayLayout.GroupByBox.PromptAppearance = Appearance36
        Me.cmb_komercialist.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_komercialist.DisplayLayout.MaxRowScrollRegions = 1
        Appearance37.BackColor = System.Drawing.SystemColors.Window
        Appearance37.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance37, "Appearance37")
        Me.cmb_komercialist.DisplayLayout.Override.ActiveCellAppearance = Appearance37
        Appearance38.BackColor = System.Drawing.SystemColors.Highlight
        Appearance38.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance38, "Appearance38")
        Me.cmb_komercialist.DisplayLayout.Override.ActiveRowAppearance = Appearance38
        Me.cmb_komercialist.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_komercialist.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance39.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance39, "Appearance39")
        Me.cmb_komercialist.DisplayLayout.Override.CardAreaAppearance = Appearance39
        Appearance40.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance40, "Appearance40")
        Appearance40.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_komercialist.DisplayLayout.Override.CellAppearance = Appearance40
        Me.cmb_komercialist.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.cmb_komercialist.DisplayLayout.Override.CellPadding = 0
        Appearance41.BackColor = System.Drawing.SystemColors.Control
        Appearance41.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance41.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance41.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance41.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance41, "Appearance41")
        Me.cmb_komercialist.DisplayLayout.Override.GroupByRowAppearance = Appearance41
        resources.ApplyResources(Appearance42, "Appearance42")
        Me.cmb_komercialist.DisplayLayout.Override.HeaderAppearance = Appearance42
        Me.cmb_komercialist.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_komercialist.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance43.BackColor = System.Drawing.SystemColors.Window
        Appearance43.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance43, "Appearance43")
        Me.cmb_komercialist.DisplayLayout.Override.RowAppearance = Appearance43
        Me.cmb_komercialist.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance44.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance44, "Appearance44")
        Me.cmb_komercialist.DisplayLayout.Override.TemplateAddRowAppearance = Appearance44
        Me.cmb_komercialist.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_komercialist.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_komercialist.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_komercialist.Name = "cmb_komercialist"
        '
        'UltraLabel8
        '
        resources.ApplyResources(Me.UltraLabel8, "UltraLabel8")
        resources.ApplyResources(Appearance45, "Appearance45")
        Me.UltraLabel8.Appearance = Appearance45
        Me.UltraLabel8.Name = "UltraLabel8"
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
        'txt_kurs
        '
        resources.ApplyResources(Me.txt_kurs, "txt_kurs")
        Me.txt_kurs.MaskInput = "nnn,nnn.nnnn"
        Me.txt_kurs.Name = "txt_kurs"
        Me.txt_kurs.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_kurs.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel9
        '
        resources.ApplyResources(Me.UltraLabel9, "UltraLabel9")
        resources.ApplyResources(Appearance46, "Appearance46")
        Me.UltraLabel9.Appearance = Appearance46
        Me.UltraLabel9.Name = "UltraLabel9"
        '
        'chk_multi_OE
        '
        resources.ApplyResources(Me.chk_multi_OE, "chk_multi_OE")
        Me.chk_multi_OE.Name = "chk_multi_OE"
        Me.chk_multi_OE.TabStop = False
        '
        'cmb_SubKupuvac
        '
        resources.ApplyResources(Me.cmb_SubKupuvac, "cmb_SubKupuvac")
        resources.ApplyResources(EditorButton1, "EditorButton1")
        Me.cmb_SubKupuvac.ButtonsRight.Add(EditorButton1)
        Appearance47.BackColor = System.Drawing.SystemColors.Window
        Appearance47.BorderColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Appearance47, "Appearance47")
        Me.cmb_SubKupuvac.DisplayLayout.Appearance = Appearance47
        Me.cmb_SubKupuvac.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_SubKupuvac.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance48.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance48.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance48.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance48.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance48, "Appearance48")
        Me.cmb_SubKupuvac.DisplayLayout.GroupByBox.Appearance = Appearance48
        Appearance49.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance49, "Appearance49")
        Me.cmb_SubKupuvac.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance49
        Me.cmb_SubKupuvac.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance50.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance50.BackColor2 = System.Drawing.SystemColors.Control
        Appearance50.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance50.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Appearance50, "Appearance50")
        Me.cmb_SubKupuvac.DisplayLayout.GroupByBox.PromptAppearance = Appearance50
        Me.cmb_SubKupuvac.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_SubKupuvac.DisplayLayout.MaxRowScrollRegions = 1
        Appearance51.BackColor = System.Drawing.SystemColors.Window
        Appearance51.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Appearance51, "Appearance51")
        Me.cmb_SubKupuvac.DisplayLayout.Override.ActiveCellAppearance = Appearance51
        Appearance52.BackColor = System.Drawing.SystemColors.Highlight
        Appearance52.ForeColor = System.Drawing.SystemColors.HighlightText
        resources.ApplyResources(Appearance52, "Appearance52")
        Me.cmb_SubKupuvac.DisplayLayout.Override.ActiveRowAppearance = Appearance52
        Me.cmb_SubKupuvac.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_SubKupuvac.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance53.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance53, "Appearance53")
        Me.cmb_SubKupuvac.DisplayLayout.Override.CardAreaAppearance = Appearance53
        Appearance54.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance54, "Appearance54")
        Appearance54.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_SubKupuvac.DisplayLayout.Override.CellAppearance = Appearance54
        Me.cmb_SubKupuvac.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.cmb_SubKupuvac.DisplayLayout.Override.CellPadding = 0
        Appearance55.BackColor = System.Drawing.SystemColors.Control
        Appearance55.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance55.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance55.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance55.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance55, "Appearance55")
        Me.cmb_SubKupuvac.DisplayLayout.Override.GroupByRowAppearance = Appearance55
        resources.ApplyResources(Appearance56, "Appearance56")
        Me.cmb_SubKupuvac.DisplayLayout.Override.HeaderAppearance = Appearance56
        Me.cmb_SubKupuvac.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_SubKupuvac.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance57.BackColor = System.Drawing.SystemColors.Window
        Appearance57.BorderColor = System.Drawing.Color.Silver
        resources.ApplyResources(Appearance57, "Appearance57")
        Me.cmb_SubKupuvac.DisplayLayout.Override.RowAppearance = Appearance57
        Me.cmb_SubKupuvac.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance58.BackColor = System.Drawing.SystemColors.ControlLight
        resources.ApplyResources(Appearance58, "Appearance58")
        Me.cmb_SubKupuvac.DisplayLayout.Override.TemplateAddRowAppearance = Appearance58
        Me.cmb_SubKupuvac.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_SubKupuvac.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_SubKupuvac.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb_SubKupuvac.Name = "cmb_SubKupuvac"
        '
        'UltraLabel10
        '
        resources.ApplyResources(Me.UltraLabel10, "UltraLabel10")
        resources.ApplyResources(Appearance59, "Appearance59")
        Me.UltraLabel10.Appearance = Appearance59
        Me.UltraLabel10.Name = "UltraLabel10"
        '
        'MatEX_Prodazba_Izlezna_Faktura_Par
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.chk_multi_OE)
        Me.Controls.Add(Me.cmb_Valuta)
        Me.Controls.Add(Me.txt_kurs)
        Me.Controls.Add(Me.UltraLabel9)
        Me.Controls.Add(Me.cmb_komercialist)
        Me.Controls.Add(Me.UltraLabel8)
        Me.Controls.Add(Me.cmb_vrsta_Dok)
        Me.Controls.Add(Me.btn_otkazi)
        Me.Controls.Add(Me.btn_prodolzi)
        Me.Controls.Add(Me.btn_Kupuvac)
        Me.Controls.Add(Me.txt_rokplacanje)
        Me.Controls.Add(Me.txt_Opis)
        Me.Controls.Add(Me.txt_BrFakt)
        Me.Controls.Add(Me.UltraGroupBox3)
        Me.Controls.Add(Me.txt_brdok)
        Me.Controls.Add(Me.cmb_ProdMesto)
        Me.Controls.Add(Me.cmb_DataDo)
        Me.Controls.Add(Me.cmb_data)
        Me.Controls.Add(Me.cmb_SubKupuvac)
        Me.Controls.Add(Me.cmb_Kupuvac)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.UltraLabel13)
        Me.Controls.Add(Me.UltraLabel7)
        Me.Controls.Add(Me.UltraLabel6)
        Me.Controls.Add(Me.UltraLabel10)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.lbl_ProdMesto)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Name = "MatEX_Prodazba_Izlezna_Faktura_Par"
        CType(Me.chkbox_clen32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_rokplacanje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_BrFakt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox3.ResumeLayout(False)
        CType(Me.txt_brdok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_ProdMesto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_DataDo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Kupuvac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_vrsta_Dok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Opis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_komercialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Valuta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_kurs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_multi_OE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_SubKupuvac, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkbox_clen32 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents btn_Kupuvac As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txt_rokplacanje As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_BrFakt As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel33 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraGroupBox3 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents lbl_edb As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel31 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_brdok As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents cmb_ProdMesto As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cmb_DataDo As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents cmb_data As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents cmb_Kupuvac As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl_ProdMesto As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btn_otkazi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_prodolzi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmb_vrsta_Dok As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents txt_Opis As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_komercialist As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_Valuta As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents txt_kurs As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chk_multi_OE As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents cmb_SubKupuvac As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
End Class
