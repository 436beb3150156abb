<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mat_Kat_Art_NewPar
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
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mat_Kat_Art_NewPar))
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
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem21 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem22 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem24 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem25 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem17 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem18 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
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
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton
        Me.cmb_Prodhimtar = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.chk_vaga = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.txt_Model = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel
        Me.txt_Sifra = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txt_Bkode = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txt_naziv = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.lbl_tatim_vlera = New Infragistics.Win.Misc.UltraLabel
        Me.txt_EdMera = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.txt_NextSifra = New Infragistics.Win.Misc.UltraLabel
        Me.txt_NextSifraText = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel
        Me.lbl_cmimiextra0 = New Infragistics.Win.Misc.UltraLabel
        Me.txt_MakProiz = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.lnaziv = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel
        Me.Txt_minZaliha = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txt_cena_Gar = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txt_Cena_malo_SoDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.lbl_cmimiexta1 = New Infragistics.Win.Misc.UltraLabel
        Me.txt_cena_malo = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel38 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel
        Me.txt_CenGolemoSoDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txt_Tarifa = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.Txt_cenaGolemo = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel
        Me.txt_Grupa = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.txt_nabCenaSoDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
        Me.txt_nabCena = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.opt_Tipcena = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.txt_HSCode = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel39 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel37 = New Infragistics.Win.Misc.UltraLabel
        Me.txt_kolicinaPaket = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel
        Me.txt_tezina = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.txt_Pershkrimi = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btn_Otkazi = New Infragistics.Win.Misc.UltraButton
        Me.BTN_PRODOLZI = New Infragistics.Win.Misc.UltraButton
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.cmb_Prodhimtar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_vaga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Model, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Sifra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Bkode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_naziv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_EdMera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_MakProiz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_minZaliha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_cena_Gar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Cena_malo_SoDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_cena_malo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_CenGolemoSoDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Tarifa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_cenaGolemo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Grupa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_nabCenaSoDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_nabCena, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.opt_Tipcena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_HSCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_kolicinaPaket, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_tezina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.txt_Pershkrimi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.UltraButton1)
        Me.UltraTabPageControl1.Controls.Add(Me.cmb_Prodhimtar)
        Me.UltraTabPageControl1.Controls.Add(Me.chk_vaga)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_Model)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel20)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_Sifra)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_Bkode)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_naziv)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel1)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel13)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel3)
        Me.UltraTabPageControl1.Controls.Add(Me.lbl_tatim_vlera)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_EdMera)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_NextSifra)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_NextSifraText)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel4)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel11)
        Me.UltraTabPageControl1.Controls.Add(Me.lbl_cmimiextra0)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_MakProiz)
        Me.UltraTabPageControl1.Controls.Add(Me.lnaziv)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel14)
        Me.UltraTabPageControl1.Controls.Add(Me.Txt_minZaliha)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_cena_Gar)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_Cena_malo_SoDDV)
        Me.UltraTabPageControl1.Controls.Add(Me.lbl_cmimiexta1)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_cena_malo)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel38)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel7)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel15)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_CenGolemoSoDDV)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_Tarifa)
        Me.UltraTabPageControl1.Controls.Add(Me.Txt_cenaGolemo)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel16)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel10)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_Grupa)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_nabCenaSoDDV)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel8)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_nabCena)
        resources.ApplyResources(Me.UltraTabPageControl1, "UltraTabPageControl1")
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        '
        'UltraButton1
        '
        Appearance1.Image = My.Resources.Resources._32_plus
        Me.UltraButton1.Appearance = Appearance1
        Me.UltraButton1.ImageSize = New System.Drawing.Size(24, 24)
        resources.ApplyResources(Me.UltraButton1, "UltraButton1")
        Me.UltraButton1.Name = "UltraButton1"
        '
        'cmb_Prodhimtar
        '
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Appearance2.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_Prodhimtar.DisplayLayout.Appearance = Appearance2
        Me.cmb_Prodhimtar.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_Prodhimtar.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance3.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance3.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Prodhimtar.DisplayLayout.GroupByBox.Appearance = Appearance3
        Appearance4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Prodhimtar.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance4
        Me.cmb_Prodhimtar.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance5.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance5.BackColor2 = System.Drawing.SystemColors.Control
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance5.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Prodhimtar.DisplayLayout.GroupByBox.PromptAppearance = Appearance5
        Me.cmb_Prodhimtar.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_Prodhimtar.DisplayLayout.MaxRowScrollRegions = 1
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Appearance6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_Prodhimtar.DisplayLayout.Override.ActiveCellAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.SystemColors.Highlight
        Appearance7.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_Prodhimtar.DisplayLayout.Override.ActiveRowAppearance = Appearance7
        Me.cmb_Prodhimtar.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_Prodhimtar.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_Prodhimtar.DisplayLayout.Override.CardAreaAppearance = Appearance8
        Appearance9.BorderColor = System.Drawing.Color.Silver
        Appearance9.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_Prodhimtar.DisplayLayout.Override.CellAppearance = Appearance9
        Me.cmb_Prodhimtar.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmb_Prodhimtar.DisplayLayout.Override.CellPadding = 0
        Appearance10.BackColor = System.Drawing.SystemColors.Control
        Appearance10.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance10.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance10.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Prodhimtar.DisplayLayout.Override.GroupByRowAppearance = Appearance10
        resources.ApplyResources(Appearance11, "Appearance11")
        Me.cmb_Prodhimtar.DisplayLayout.Override.HeaderAppearance = Appearance11
        Me.cmb_Prodhimtar.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb_Prodhimtar.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Appearance12.BorderColor = System.Drawing.Color.Silver
        Me.cmb_Prodhimtar.DisplayLayout.Override.RowAppearance = Appearance12
        Me.cmb_Prodhimtar.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_Prodhimtar.DisplayLayout.Override.TemplateAddRowAppearance = Appearance13
        Me.cmb_Prodhimtar.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_Prodhimtar.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_Prodhimtar.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_Prodhimtar, "cmb_Prodhimtar")
        Me.cmb_Prodhimtar.Name = "cmb_Prodhimtar"
        '
        'chk_vaga
        '
        Me.chk_vaga.BackColor = System.Drawing.Color.Transparent
        Me.chk_vaga.BackColorInternal = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.chk_vaga, "chk_vaga")
        Me.chk_vaga.Name = "chk_vaga"
        '
        'txt_Model
        '
        Me.txt_Model.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.txt_Model, "txt_Model")
        Me.txt_Model.MaxLength = 50
        Me.txt_Model.Name = "txt_Model"
        '
        'UltraLabel20
        '
        Appearance14.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance14, "Appearance14")
        Me.UltraLabel20.Appearance = Appearance14
        resources.ApplyResources(Me.UltraLabel20, "UltraLabel20")
        Me.UltraLabel20.Name = "UltraLabel20"
        '
        'txt_Sifra
        '
        resources.ApplyResources(Me.txt_Sifra, "txt_Sifra")
        Me.txt_Sifra.MaxLength = 6
        Me.txt_Sifra.Name = "txt_Sifra"
        '
        'txt_Bkode
        '
        resources.ApplyResources(Me.txt_Bkode, "txt_Bkode")
        Me.txt_Bkode.MaxLength = 13
        Me.txt_Bkode.Name = "txt_Bkode"
        '
        'txt_naziv
        '
        Me.txt_naziv.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.txt_naziv, "txt_naziv")
        Me.txt_naziv.MaxLength = 50
        Me.txt_naziv.Name = "txt_naziv"
        '
        'UltraLabel1
        '
        Appearance15.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance15, "Appearance15")
        Me.UltraLabel1.Appearance = Appearance15
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'UltraLabel13
        '
        Appearance16.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance16, "Appearance16")
        Me.UltraLabel13.Appearance = Appearance16
        resources.ApplyResources(Me.UltraLabel13, "UltraLabel13")
        Me.UltraLabel13.Name = "UltraLabel13"
        '
        'UltraLabel3
        '
        Appearance17.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance17, "Appearance17")
        Me.UltraLabel3.Appearance = Appearance17
        resources.ApplyResources(Me.UltraLabel3, "UltraLabel3")
        Me.UltraLabel3.Name = "UltraLabel3"
        '
        'lbl_tatim_vlera
        '
        Appearance18.BackColor = System.Drawing.Color.Transparent
        Me.lbl_tatim_vlera.Appearance = Appearance18
        resources.ApplyResources(Me.lbl_tatim_vlera, "lbl_tatim_vlera")
        Me.lbl_tatim_vlera.Name = "lbl_tatim_vlera"
        '
        'txt_EdMera
        '
        ValueListItem11.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem11, "ValueListItem11")
        ValueListItem11.ForceApplyResources = ""
        ValueListItem12.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem12, "ValueListItem12")
        ValueListItem12.ForceApplyResources = ""
        ValueListItem21.DataValue = CType(2, Byte)
        resources.ApplyResources(ValueListItem21, "ValueListItem21")
        ValueListItem21.ForceApplyResources = ""
        ValueListItem22.DataValue = CType(3, Byte)
        resources.ApplyResources(ValueListItem22, "ValueListItem22")
        ValueListItem22.ForceApplyResources = ""
        ValueListItem24.DataValue = CType(4, Byte)
        resources.ApplyResources(ValueListItem24, "ValueListItem24")
        ValueListItem24.ForceApplyResources = ""
        ValueListItem25.DataValue = CType(5, Byte)
        resources.ApplyResources(ValueListItem25, "ValueListItem25")
        ValueListItem25.ForceApplyResources = ""
        Me.txt_EdMera.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem11, ValueListItem12, ValueListItem21, ValueListItem22, ValueListItem24, ValueListItem25})
        resources.ApplyResources(Me.txt_EdMera, "txt_EdMera")
        Me.txt_EdMera.Name = "txt_EdMera"
        '
        'txt_NextSifra
        '
        Appearance19.BackColor = System.Drawing.Color.Transparent
        Me.txt_NextSifra.Appearance = Appearance19
        resources.ApplyResources(Me.txt_NextSifra, "txt_NextSifra")
        Me.txt_NextSifra.Name = "txt_NextSifra"
        '
        'txt_NextSifraText
        '
        Appearance20.BackColor = System.Drawing.Color.Transparent
        Me.txt_NextSifraText.Appearance = Appearance20
        resources.ApplyResources(Me.txt_NextSifraText, "txt_NextSifraText")
        Me.txt_NextSifraText.Name = "txt_NextSifraText"
        '
        'UltraLabel4
        '
        Appearance21.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance21, "Appearance21")
        Me.UltraLabel4.Appearance = Appearance21
        resources.ApplyResources(Me.UltraLabel4, "UltraLabel4")
        Me.UltraLabel4.Name = "UltraLabel4"
        '
        'UltraLabel11
        '
        Appearance22.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance22, "Appearance22")
        Me.UltraLabel11.Appearance = Appearance22
        resources.ApplyResources(Me.UltraLabel11, "UltraLabel11")
        Me.UltraLabel11.Name = "UltraLabel11"
        '
        'lbl_cmimiextra0
        '
        Appearance23.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance23, "Appearance23")
        Me.lbl_cmimiextra0.Appearance = Appearance23
        resources.ApplyResources(Me.lbl_cmimiextra0, "lbl_cmimiextra0")
        Me.lbl_cmimiextra0.Name = "lbl_cmimiextra0"
        '
        'txt_MakProiz
        '
        ValueListItem17.DataValue = "D"c
        resources.ApplyResources(ValueListItem17, "ValueListItem17")
        ValueListItem17.ForceApplyResources = ""
        ValueListItem18.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem18.DataValue = "N"c
        resources.ApplyResources(ValueListItem18, "ValueListItem18")
        ValueListItem18.ForceApplyResources = ""
        Me.txt_MakProiz.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem17, ValueListItem18})
        resources.ApplyResources(Me.txt_MakProiz, "txt_MakProiz")
        Me.txt_MakProiz.Name = "txt_MakProiz"
        '
        'lnaziv
        '
        Appearance24.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance24, "Appearance24")
        Me.lnaziv.Appearance = Appearance24
        resources.ApplyResources(Me.lnaziv, "lnaziv")
        Me.lnaziv.Name = "lnaziv"
        '
        'UltraLabel14
        '
        Appearance25.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance25, "Appearance25")
        Me.UltraLabel14.Appearance = Appearance25
        resources.ApplyResources(Me.UltraLabel14, "UltraLabel14")
        Me.UltraLabel14.Name = "UltraLabel14"
        '
        'Txt_minZaliha
        '
        resources.ApplyResources(Me.Txt_minZaliha, "Txt_minZaliha")
        Me.Txt_minZaliha.MaskInput = "{LOC}n,nnn.nn"
        Me.Txt_minZaliha.Name = "Txt_minZaliha"
        Me.Txt_minZaliha.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.Txt_minZaliha.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_cena_Gar
        '
        resources.ApplyResources(Me.txt_cena_Gar, "txt_cena_Gar")
        Me.txt_cena_Gar.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.txt_cena_Gar.Name = "txt_cena_Gar"
        Me.txt_cena_Gar.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txt_cena_Gar.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_Cena_malo_SoDDV
        '
        resources.ApplyResources(Me.txt_Cena_malo_SoDDV, "txt_Cena_malo_SoDDV")
        Me.txt_Cena_malo_SoDDV.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.txt_Cena_malo_SoDDV.Name = "txt_Cena_malo_SoDDV"
        Me.txt_Cena_malo_SoDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txt_Cena_malo_SoDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'lbl_cmimiexta1
        '
        Appearance26.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance26, "Appearance26")
        Me.lbl_cmimiexta1.Appearance = Appearance26
        resources.ApplyResources(Me.lbl_cmimiexta1, "lbl_cmimiexta1")
        Me.lbl_cmimiexta1.Name = "lbl_cmimiexta1"
        '
        'txt_cena_malo
        '
        resources.ApplyResources(Me.txt_cena_malo, "txt_cena_malo")
        Me.txt_cena_malo.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.txt_cena_malo.Name = "txt_cena_malo"
        Me.txt_cena_malo.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txt_cena_malo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_cena_malo.ReadOnly = True
        Me.txt_cena_malo.TabStop = False
        '
        'UltraLabel38
        '
        Appearance27.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance27, "Appearance27")
        Me.UltraLabel38.Appearance = Appearance27
        resources.ApplyResources(Me.UltraLabel38, "UltraLabel38")
        Me.UltraLabel38.Name = "UltraLabel38"
        '
        'UltraLabel7
        '
        Appearance28.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance28, "Appearance28")
        Me.UltraLabel7.Appearance = Appearance28
        resources.ApplyResources(Me.UltraLabel7, "UltraLabel7")
        Me.UltraLabel7.Name = "UltraLabel7"
        '
        'UltraLabel15
        '
        Appearance29.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance29, "Appearance29")
        Me.UltraLabel15.Appearance = Appearance29
        resources.ApplyResources(Me.UltraLabel15, "UltraLabel15")
        Me.UltraLabel15.Name = "UltraLabel15"
        '
        'txt_CenGolemoSoDDV
        '
        resources.ApplyResources(Me.txt_CenGolemoSoDDV, "txt_CenGolemoSoDDV")
        Me.txt_CenGolemoSoDDV.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.txt_CenGolemoSoDDV.Name = "txt_CenGolemoSoDDV"
        Me.txt_CenGolemoSoDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txt_CenGolemoSoDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_Tarifa
        '
        Appearance30.BackColor = System.Drawing.SystemColors.Window
        Appearance30.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.txt_Tarifa.DisplayLayout.Appearance = Appearance30
        Me.txt_Tarifa.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txt_Tarifa.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance31.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance31.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance31.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance31.BorderColor = System.Drawing.SystemColors.Window
        Me.txt_Tarifa.DisplayLayout.GroupByBox.Appearance = Appearance31
        Appearance32.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txt_Tarifa.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance32
        Me.txt_Tarifa.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance33.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance33.BackColor2 = System.Drawing.SystemColors.Control
        Appearance33.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance33.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txt_Tarifa.DisplayLayout.GroupByBox.PromptAppearance = Appearance33
        Me.txt_Tarifa.DisplayLayout.MaxColScrollRegions = 1
        Me.txt_Tarifa.DisplayLayout.MaxRowScrollRegions = 1
        Appearance34.BackColor = System.Drawing.SystemColors.Window
        Appearance34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txt_Tarifa.DisplayLayout.Override.ActiveCellAppearance = Appearance34
        Appearance35.BackColor = System.Drawing.SystemColors.Highlight
        Appearance35.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.txt_Tarifa.DisplayLayout.Override.ActiveRowAppearance = Appearance35
        Me.txt_Tarifa.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.txt_Tarifa.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance36.BackColor = System.Drawing.SystemColors.Window
        Me.txt_Tarifa.DisplayLayout.Override.CardAreaAppearance = Appearance36
        Appearance37.BorderColor = System.Drawing.Color.Silver
        Appearance37.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.txt_Tarifa.DisplayLayout.Override.CellAppearance = Appearance37
        Me.txt_Tarifa.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.txt_Tarifa.DisplayLayout.Override.CellPadding = 0
        Appearance38.BackColor = System.Drawing.SystemColors.Control
        Appearance38.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance38.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance38.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance38.BorderColor = System.Drawing.SystemColors.Window
        Me.txt_Tarifa.DisplayLayout.Override.GroupByRowAppearance = Appearance38
        resources.ApplyResources(Appearance39, "Appearance39")
        Me.txt_Tarifa.DisplayLayout.Override.HeaderAppearance = Appearance39
        Me.txt_Tarifa.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.txt_Tarifa.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance40.BackColor = System.Drawing.SystemColors.Window
        Appearance40.BorderColor = System.Drawing.Color.Silver
        Me.txt_Tarifa.DisplayLayout.Override.RowAppearance = Appearance40
        Me.txt_Tarifa.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance41.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txt_Tarifa.DisplayLayout.Override.TemplateAddRowAppearance = Appearance41
        Me.txt_Tarifa.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.txt_Tarifa.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.txt_Tarifa.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.txt_Tarifa, "txt_Tarifa")
        Me.txt_Tarifa.Name = "txt_Tarifa"
        '
        'Txt_cenaGolemo
        '
        resources.ApplyResources(Me.Txt_cenaGolemo, "Txt_cenaGolemo")
        Me.Txt_cenaGolemo.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.Txt_cenaGolemo.Name = "Txt_cenaGolemo"
        Me.Txt_cenaGolemo.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.Txt_cenaGolemo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.Txt_cenaGolemo.ReadOnly = True
        Me.Txt_cenaGolemo.TabStop = False
        '
        'UltraLabel16
        '
        Appearance42.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance42, "Appearance42")
        Me.UltraLabel16.Appearance = Appearance42
        resources.ApplyResources(Me.UltraLabel16, "UltraLabel16")
        Me.UltraLabel16.Name = "UltraLabel16"
        '
        'UltraLabel10
        '
        Appearance43.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance43, "Appearance43")
        Me.UltraLabel10.Appearance = Appearance43
        resources.ApplyResources(Me.UltraLabel10, "UltraLabel10")
        Me.UltraLabel10.Name = "UltraLabel10"
        '
        'txt_Grupa
        '
        Appearance44.BackColor = System.Drawing.SystemColors.Window
        Appearance44.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.txt_Grupa.DisplayLayout.Appearance = Appearance44
        Me.txt_Grupa.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txt_Grupa.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance45.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance45.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance45.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance45.BorderColor = System.Drawing.SystemColors.Window
        Me.txt_Grupa.DisplayLayout.GroupByBox.Appearance = Appearance45
        Appearance46.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txt_Grupa.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance46
        Me.txt_Grupa.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance47.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance47.BackColor2 = System.Drawing.SystemColors.Control
        Appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance47.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txt_Grupa.DisplayLayout.GroupByBox.PromptAppearance = Appearance47
        Me.txt_Grupa.DisplayLayout.MaxColScrollRegions = 1
        Me.txt_Grupa.DisplayLayout.MaxRowScrollRegions = 1
        Appearance48.BackColor = System.Drawing.SystemColors.Window
        Appearance48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txt_Grupa.DisplayLayout.Override.ActiveCellAppearance = Appearance48
        Appearance49.BackColor = System.Drawing.SystemColors.Highlight
        Appearance49.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.txt_Grupa.DisplayLayout.Override.ActiveRowAppearance = Appearance49
        Me.txt_Grupa.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.txt_Grupa.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance50.BackColor = System.Drawing.SystemColors.Window
        Me.txt_Grupa.DisplayLayout.Override.CardAreaAppearance = Appearance50
        Appearance51.BorderColor = System.Drawing.Color.Silver
        Appearance51.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.txt_Grupa.DisplayLayout.Override.CellAppearance = Appearance51
        Me.txt_Grupa.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.txt_Grupa.DisplayLayout.Override.CellPadding = 0
        Appearance52.BackColor = System.Drawing.SystemColors.Control
        Appearance52.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance52.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance52.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance52.BorderColor = System.Drawing.SystemColors.Window
        Me.txt_Grupa.DisplayLayout.Override.GroupByRowAppearance = Appearance52
        resources.ApplyResources(Appearance53, "Appearance53")
        Me.txt_Grupa.DisplayLayout.Override.HeaderAppearance = Appearance53
        Me.txt_Grupa.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.txt_Grupa.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance54.BackColor = System.Drawing.SystemColors.Window
        Appearance54.BorderColor = System.Drawing.Color.Silver
        Me.txt_Grupa.DisplayLayout.Override.RowAppearance = Appearance54
        Me.txt_Grupa.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance55.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txt_Grupa.DisplayLayout.Override.TemplateAddRowAppearance = Appearance55
        Me.txt_Grupa.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.txt_Grupa.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.txt_Grupa.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.txt_Grupa, "txt_Grupa")
        Me.txt_Grupa.Name = "txt_Grupa"
        '
        'txt_nabCenaSoDDV
        '
        resources.ApplyResources(Me.txt_nabCenaSoDDV, "txt_nabCenaSoDDV")
        Me.txt_nabCenaSoDDV.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.txt_nabCenaSoDDV.Name = "txt_nabCenaSoDDV"
        Me.txt_nabCenaSoDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txt_nabCenaSoDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel8
        '
        Appearance56.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance56, "Appearance56")
        Me.UltraLabel8.Appearance = Appearance56
        resources.ApplyResources(Me.UltraLabel8, "UltraLabel8")
        Me.UltraLabel8.Name = "UltraLabel8"
        '
        'txt_nabCena
        '
        resources.ApplyResources(Me.txt_nabCena, "txt_nabCena")
        Me.txt_nabCena.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.txt_nabCena.Name = "txt_nabCena"
        Me.txt_nabCena.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txt_nabCena.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_nabCena.ReadOnly = True
        Me.txt_nabCena.TabStop = False
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.opt_Tipcena)
        Me.UltraTabPageControl2.Controls.Add(Me.txt_HSCode)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel39)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel37)
        Me.UltraTabPageControl2.Controls.Add(Me.txt_kolicinaPaket)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel21)
        Me.UltraTabPageControl2.Controls.Add(Me.txt_tezina)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel19)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel6)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox1)
        resources.ApplyResources(Me.UltraTabPageControl2, "UltraTabPageControl2")
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        '
        'opt_Tipcena
        '
        Me.opt_Tipcena.BackColor = System.Drawing.Color.Transparent
        Me.opt_Tipcena.BackColorInternal = System.Drawing.Color.Transparent
        Me.opt_Tipcena.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        ValueListItem7.DataValue = "PROS"
        resources.ApplyResources(ValueListItem7, "ValueListItem7")
        ValueListItem7.ForceApplyResources = ""
        ValueListItem8.DataValue = "LIFO"
        resources.ApplyResources(ValueListItem8, "ValueListItem8")
        ValueListItem8.ForceApplyResources = ""
        ValueListItem9.DataValue = "FIFO"
        resources.ApplyResources(ValueListItem9, "ValueListItem9")
        ValueListItem9.ForceApplyResources = ""
        ValueListItem10.DataValue = "PLAN"
        resources.ApplyResources(ValueListItem10, "ValueListItem10")
        ValueListItem10.ForceApplyResources = ""
        Me.opt_Tipcena.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem7, ValueListItem8, ValueListItem9, ValueListItem10})
        resources.ApplyResources(Me.opt_Tipcena, "opt_Tipcena")
        Me.opt_Tipcena.Name = "opt_Tipcena"
        '
        'txt_HSCode
        '
        Me.txt_HSCode.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.txt_HSCode, "txt_HSCode")
        Me.txt_HSCode.MaxLength = 50
        Me.txt_HSCode.Name = "txt_HSCode"
        '
        'UltraLabel39
        '
        Appearance57.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance57, "Appearance57")
        Me.UltraLabel39.Appearance = Appearance57
        resources.ApplyResources(Me.UltraLabel39, "UltraLabel39")
        Me.UltraLabel39.Name = "UltraLabel39"
        '
        'UltraLabel37
        '
        Appearance58.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance58, "Appearance58")
        Me.UltraLabel37.Appearance = Appearance58
        resources.ApplyResources(Me.UltraLabel37, "UltraLabel37")
        Me.UltraLabel37.Name = "UltraLabel37"
        '
        'txt_kolicinaPaket
        '
        resources.ApplyResources(Me.txt_kolicinaPaket, "txt_kolicinaPaket")
        Me.txt_kolicinaPaket.MaskInput = "nnn,nnn.nnnn"
        Me.txt_kolicinaPaket.Name = "txt_kolicinaPaket"
        Me.txt_kolicinaPaket.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txt_kolicinaPaket.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel21
        '
        Appearance59.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance59, "Appearance59")
        Me.UltraLabel21.Appearance = Appearance59
        resources.ApplyResources(Me.UltraLabel21, "UltraLabel21")
        Me.UltraLabel21.Name = "UltraLabel21"
        '
        'txt_tezina
        '
        resources.ApplyResources(Me.txt_tezina, "txt_tezina")
        Me.txt_tezina.MaskInput = "nnn,nnn.nnnn"
        Me.txt_tezina.Name = "txt_tezina"
        Me.txt_tezina.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.txt_tezina.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel19
        '
        Appearance60.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel19.Appearance = Appearance60
        resources.ApplyResources(Me.UltraLabel19, "UltraLabel19")
        Me.UltraLabel19.Name = "UltraLabel19"
        '
        'UltraLabel6
        '
        Appearance61.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance61, "Appearance61")
        Me.UltraLabel6.Appearance = Appearance61
        resources.ApplyResources(Me.UltraLabel6, "UltraLabel6")
        Me.UltraLabel6.Name = "UltraLabel6"
        '
        'UltraGroupBox1
        '
        Appearance62.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox1.Appearance = Appearance62
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel2)
        Me.UltraGroupBox1.Controls.Add(Me.txt_Pershkrimi)
        resources.ApplyResources(Me.UltraGroupBox1, "UltraGroupBox1")
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        '
        'UltraLabel2
        '
        Appearance63.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance63, "Appearance63")
        Me.UltraLabel2.Appearance = Appearance63
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        'txt_Pershkrimi
        '
        resources.ApplyResources(Me.txt_Pershkrimi, "txt_Pershkrimi")
        Me.txt_Pershkrimi.MaxLength = 149
        Me.txt_Pershkrimi.Name = "txt_Pershkrimi"
        '
        'btn_Otkazi
        '
        Appearance64.Image = My.Resources.Resources.Close_24
        Me.btn_Otkazi.Appearance = Appearance64
        Me.btn_Otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btn_Otkazi.ImageSize = New System.Drawing.Size(32, 32)
        resources.ApplyResources(Me.btn_Otkazi, "btn_Otkazi")
        Me.btn_Otkazi.Name = "btn_Otkazi"
        Me.btn_Otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'BTN_PRODOLZI
        '
        Appearance65.Image = My.Resources.Resources.F9_incizo_24
        Me.BTN_PRODOLZI.Appearance = Appearance65
        Me.BTN_PRODOLZI.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.BTN_PRODOLZI.ImageSize = New System.Drawing.Size(32, 32)
        resources.ApplyResources(Me.BTN_PRODOLZI, "BTN_PRODOLZI")
        Me.BTN_PRODOLZI.Name = "BTN_PRODOLZI"
        Me.BTN_PRODOLZI.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        resources.ApplyResources(Me.OpenFileDialog1, "OpenFileDialog1")
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        resources.ApplyResources(Me.UltraTabControl1, "UltraTabControl1")
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.Office2007
        UltraTab1.TabPage = Me.UltraTabPageControl1
        resources.ApplyResources(UltraTab1, "UltraTab1")
        UltraTab1.ForceApplyResources = ""
        UltraTab2.TabPage = Me.UltraTabPageControl2
        resources.ApplyResources(UltraTab2, "UltraTab2")
        UltraTab2.ForceApplyResources = ""
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        '
        'UltraTabSharedControlsPage1
        '
        resources.ApplyResources(Me.UltraTabSharedControlsPage1, "UltraTabSharedControlsPage1")
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        '
        'DataGridViewTextBoxColumn1
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'Mat_Kat_Art_NewPar
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btn_Otkazi)
        Me.Controls.Add(Me.BTN_PRODOLZI)
        Me.Controls.Add(Me.UltraTabControl1)
        Me.Name = "Mat_Kat_Art_NewPar"
        Me.ShowIcon = False
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.cmb_Prodhimtar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_vaga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Model, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Sifra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Bkode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_naziv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_EdMera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_MakProiz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_minZaliha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_cena_Gar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Cena_malo_SoDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_cena_malo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_CenGolemoSoDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Tarifa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_cenaGolemo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Grupa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_nabCenaSoDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_nabCena, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl2.PerformLayout()
        CType(Me.opt_Tipcena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_HSCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_kolicinaPaket, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_tezina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.txt_Pershkrimi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_Otkazi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents BTN_PRODOLZI As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txt_EdMera As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents txt_MakProiz As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents Txt_minZaliha As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_Cena_malo_SoDDV As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_cena_malo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_CenGolemoSoDDV As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents Txt_cenaGolemo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_nabCenaSoDDV As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_nabCena As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Grupa As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel16 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Tarifa As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel15 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl_cmimiexta1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel14 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lnaziv As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl_cmimiextra0 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl_tatim_vlera As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_naziv As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_Bkode As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_Sifra As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents txt_NextSifra As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_NextSifraText As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTabControl1 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents txt_Pershkrimi As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents txt_tezina As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel19 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_kolicinaPaket As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel21 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Model As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel20 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chk_vaga As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txt_HSCode As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel37 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmb_Prodhimtar As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents txt_cena_Gar As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel38 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel39 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents opt_Tipcena As Infragistics.Win.UltraWinEditors.UltraOptionSet
End Class
