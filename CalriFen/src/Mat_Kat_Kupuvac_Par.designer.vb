Partial Class Mat_Kat_Kupuvac_Par
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mat_Kat_Kupuvac_Par))
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance1 As Infragistics.Win.Appearance
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance2 As Infragistics.Win.Appearance
        Dim ValueListItem3 As Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem
        Dim ValueListItem5 As Infragistics.Win.ValueListItem
        Dim ValueListItem13 As Infragistics.Win.ValueListItem
        Dim Appearance3 As Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance
        Dim ValueListItem7 As Infragistics.Win.ValueListItem
        Dim ValueListItem8 As Infragistics.Win.ValueListItem
        Dim Appearance20 As Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem
        Dim Appearance24 As Infragistics.Win.Appearance
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle
        Dim Appearance25 As Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle
        Dim Appearance28 As Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle
        Appearance1 = New Infragistics.Win.Appearance
        Appearance2 = New Infragistics.Win.Appearance
        ValueListItem3 = New Infragistics.Win.ValueListItem
        ValueListItem4 = New Infragistics.Win.ValueListItem
        ValueListItem6 = New Infragistics.Win.ValueListItem
        ValueListItem5 = New Infragistics.Win.ValueListItem
        ValueListItem13 = New Infragistics.Win.ValueListItem
        Appearance3 = New Infragistics.Win.Appearance
        Appearance4 = New Infragistics.Win.Appearance
        Appearance5 = New Infragistics.Win.Appearance
        Appearance6 = New Infragistics.Win.Appearance
        Appearance7 = New Infragistics.Win.Appearance
        Appearance8 = New Infragistics.Win.Appearance
        Appearance9 = New Infragistics.Win.Appearance
        Appearance10 = New Infragistics.Win.Appearance
        Appearance11 = New Infragistics.Win.Appearance
        Appearance12 = New Infragistics.Win.Appearance
        Appearance13 = New Infragistics.Win.Appearance
        Appearance14 = New Infragistics.Win.Appearance
        Appearance15 = New Infragistics.Win.Appearance
        Appearance16 = New Infragistics.Win.Appearance
        Appearance17 = New Infragistics.Win.Appearance
        Appearance18 = New Infragistics.Win.Appearance
        Appearance19 = New Infragistics.Win.Appearance
        ValueListItem7 = New Infragistics.Win.ValueListItem
        ValueListItem8 = New Infragistics.Win.ValueListItem
        Appearance20 = New Infragistics.Win.Appearance
        Appearance21 = New Infragistics.Win.Appearance
        Appearance22 = New Infragistics.Win.Appearance
        Appearance23 = New Infragistics.Win.Appearance
        ValueListItem1 = New Infragistics.Win.ValueListItem
        ValueListItem2 = New Infragistics.Win.ValueListItem
        Appearance24 = New Infragistics.Win.Appearance
        DataGridViewCellStyle1 = New System.Windows.Forms.DataGridViewCellStyle
        Appearance25 = New Infragistics.Win.Appearance
        Appearance26 = New Infragistics.Win.Appearance
        Appearance27 = New Infragistics.Win.Appearance
        DataGridViewCellStyle2 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle4 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle5 = New System.Windows.Forms.DataGridViewCellStyle
        Appearance28 = New Infragistics.Win.Appearance
        Appearance29 = New Infragistics.Win.Appearance
        UltraTab1 = New Infragistics.Win.UltraWinTabControl.UltraTab
        UltraTab2 = New Infragistics.Win.UltraWinTabControl.UltraTab
        UltraTab3 = New Infragistics.Win.UltraWinTabControl.UltraTab
        DataGridViewCellStyle6 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle7 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle8 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle9 = New System.Windows.Forms.DataGridViewCellStyle
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.t_rok = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.opt_finance = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.opt_tip = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel
        Me.t_emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.t_id = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.t_zemja = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.t_Id_SubAnal = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel
        Me.t_Vendi = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel
        Me.t_adresa = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel
        Me.t_tel = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
        Me.t_lice = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel
        Me.t_email = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.t_liceTel = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel24 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel23 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel
        Me.t_Ziro = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel
        Me.t_deponent = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.t_edb = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.t_embs = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.t_konto = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.lbl_Next_Sub = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.txt_Max_Zaosta_Dolg = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.opt_newsletter = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.UltraLabel22 = New Infragistics.Win.Misc.UltraLabel
        Me.cmb_Datumracanje = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel
        Me.txt_klubkardPosto = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.Opt_Mes_Fakt = New Infragistics.Win.UltraWinEditors.UltraOptionSet
        Me.grp_IDCard = New Infragistics.Win.Misc.UltraGroupBox
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton
        Me.b_vcitaj_grupi = New Infragistics.Win.Misc.UltraButton
        Me.DG_popust = New EnterAsTabDataGridView
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel
        Me.txt_KlubKardID = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.DG = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btn_Otkazi = New Infragistics.Win.Misc.UltraButton
        Me.BTN_PRODOLZI = New Infragistics.Win.Misc.UltraButton
        Me.Tabi = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.t_rok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.opt_finance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.opt_tip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_emri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_id, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_zemja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Id_SubAnal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Vendi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_adresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_tel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_lice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_email, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_liceTel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Ziro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_deponent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_edb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_embs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_konto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.txt_Max_Zaosta_Dolg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.opt_newsletter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Datumracanje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_klubkardPosto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Opt_Mes_Fakt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp_IDCard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp_IDCard.SuspendLayout()
        CType(Me.DG_popust, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_KlubKardID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tabi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tabi.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.t_rok)
        Me.UltraTabPageControl1.Controls.Add(Me.opt_finance)
        Me.UltraTabPageControl1.Controls.Add(Me.opt_tip)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel13)
        Me.UltraTabPageControl1.Controls.Add(Me.t_emri)
        Me.UltraTabPageControl1.Controls.Add(Me.t_id)
        Me.UltraTabPageControl1.Controls.Add(Me.t_zemja)
        Me.UltraTabPageControl1.Controls.Add(Me.t_Id_SubAnal)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel12)
        Me.UltraTabPageControl1.Controls.Add(Me.t_Vendi)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel10)
        Me.UltraTabPageControl1.Controls.Add(Me.t_adresa)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel9)
        Me.UltraTabPageControl1.Controls.Add(Me.t_tel)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel8)
        Me.UltraTabPageControl1.Controls.Add(Me.t_lice)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel11)
        Me.UltraTabPageControl1.Controls.Add(Me.t_email)
        Me.UltraTabPageControl1.Controls.Add(Me.t_liceTel)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel7)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel24)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel23)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel18)
        Me.UltraTabPageControl1.Controls.Add(Me.t_Ziro)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel6)
        Me.UltraTabPageControl1.Controls.Add(Me.t_deponent)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel5)
        Me.UltraTabPageControl1.Controls.Add(Me.t_edb)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel4)
        Me.UltraTabPageControl1.Controls.Add(Me.t_embs)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel3)
        Me.UltraTabPageControl1.Controls.Add(Me.t_konto)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel2)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel1)
        Me.UltraTabPageControl1.Controls.Add(Me.lbl_Next_Sub)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel14)
        resources.ApplyResources(Me.UltraTabPageControl1, "UltraTabPageControl1")
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        '
        't_rok
        '
        resources.ApplyResources(Me.t_rok, "t_rok")
        Me.t_rok.MaskInput = "nnn"
        Me.t_rok.Name = "t_rok"
        Me.t_rok.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'opt_finance
        '
        Me.opt_finance.BackColor = System.Drawing.Color.Transparent
        Me.opt_finance.BackColorInternal = System.Drawing.Color.Transparent
        Me.opt_finance.Checked = True
        Me.opt_finance.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.opt_finance, "opt_finance")
        Me.opt_finance.Name = "opt_finance"
        '
        'opt_tip
        '
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Appearance1.BackColor2 = System.Drawing.Color.Transparent
        Me.opt_tip.Appearance = Appearance1
        Me.opt_tip.BackColor = System.Drawing.Color.Transparent
        Me.opt_tip.BackColorInternal = System.Drawing.Color.Transparent
        Me.opt_tip.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.opt_tip.CheckedIndex = 0
        ValueListItem9.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem9, "ValueListItem9")
        ValueListItem9.ForceApplyResources = ""
        ValueListItem10.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem10, "ValueListItem10")
        ValueListItem10.ForceApplyResources = ""
        Me.opt_tip.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem9, ValueListItem10})
        Me.opt_tip.ItemSpacingVertical = 10
        resources.ApplyResources(Me.opt_tip, "opt_tip")
        Me.opt_tip.Name = "opt_tip"
        '
        'UltraLabel13
        '
        Appearance2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance2, "Appearance2")
        Me.UltraLabel13.Appearance = Appearance2
        resources.ApplyResources(Me.UltraLabel13, "UltraLabel13")
        Me.UltraLabel13.Name = "UltraLabel13"
        '
        't_emri
        '
        resources.ApplyResources(Me.t_emri, "t_emri")
        Me.t_emri.MaxLength = 150
        Me.t_emri.Name = "t_emri"
        '
        't_id
        '
        resources.ApplyResources(Me.t_id, "t_id")
        Me.t_id.MaxLength = 13
        Me.t_id.Name = "t_id"
        Me.t_id.ReadOnly = True
        Me.t_id.TabStop = False
        '
        't_zemja
        '
        ValueListItem3.DataValue = CType("D"c, Char)
        resources.ApplyResources(ValueListItem3, "ValueListItem3")
        ValueListItem3.ForceApplyResources = ""
        ValueListItem4.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem4.DataValue = CType("N"c, Char)
        resources.ApplyResources(ValueListItem4, "ValueListItem4")
        ValueListItem4.ForceApplyResources = ""
        ValueListItem6.DataValue = "DZ"
        resources.ApplyResources(ValueListItem6, "ValueListItem6")
        ValueListItem6.ForceApplyResources = ""
        ValueListItem5.DataValue = "DS"
        resources.ApplyResources(ValueListItem5, "ValueListItem5")
        ValueListItem5.ForceApplyResources = ""
        ValueListItem13.DataValue = "R"
        resources.ApplyResources(ValueListItem13, "ValueListItem13")
        ValueListItem13.ForceApplyResources = ""
        Me.t_zemja.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem3, ValueListItem4, ValueListItem6, ValueListItem5, ValueListItem13})
        resources.ApplyResources(Me.t_zemja, "t_zemja")
        Me.t_zemja.Name = "t_zemja"
        '
        't_Id_SubAnal
        '
        resources.ApplyResources(Me.t_Id_SubAnal, "t_Id_SubAnal")
        Me.t_Id_SubAnal.MaxLength = 13
        Me.t_Id_SubAnal.Name = "t_Id_SubAnal"
        '
        'UltraLabel12
        '
        Appearance3.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance3, "Appearance3")
        Me.UltraLabel12.Appearance = Appearance3
        resources.ApplyResources(Me.UltraLabel12, "UltraLabel12")
        Me.UltraLabel12.Name = "UltraLabel12"
        '
        't_Vendi
        '
        resources.ApplyResources(Me.t_Vendi, "t_Vendi")
        Me.t_Vendi.MaxLength = 50
        Me.t_Vendi.Name = "t_Vendi"
        '
        'UltraLabel10
        '
        Appearance4.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance4, "Appearance4")
        Me.UltraLabel10.Appearance = Appearance4
        resources.ApplyResources(Me.UltraLabel10, "UltraLabel10")
        Me.UltraLabel10.Name = "UltraLabel10"
        '
        't_adresa
        '
        resources.ApplyResources(Me.t_adresa, "t_adresa")
        Me.t_adresa.MaxLength = 50
        Me.t_adresa.Name = "t_adresa"
        '
        'UltraLabel9
        '
        Appearance5.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance5, "Appearance5")
        Me.UltraLabel9.Appearance = Appearance5
        resources.ApplyResources(Me.UltraLabel9, "UltraLabel9")
        Me.UltraLabel9.Name = "UltraLabel9"
        '
        't_tel
        '
        resources.ApplyResources(Me.t_tel, "t_tel")
        Me.t_tel.MaxLength = 50
        Me.t_tel.Name = "t_tel"
        '
        'UltraLabel8
        '
        Appearance6.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance6, "Appearance6")
        Me.UltraLabel8.Appearance = Appearance6
        resources.ApplyResources(Me.UltraLabel8, "UltraLabel8")
        Me.UltraLabel8.Name = "UltraLabel8"
        '
        't_lice
        '
        resources.ApplyResources(Me.t_lice, "t_lice")
        Me.t_lice.MaxLength = 50
        Me.t_lice.Name = "t_lice"
        '
        'UltraLabel11
        '
        Appearance7.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance7, "Appearance7")
        Me.UltraLabel11.Appearance = Appearance7
        resources.ApplyResources(Me.UltraLabel11, "UltraLabel11")
        Me.UltraLabel11.Name = "UltraLabel11"
        '
        't_email
        '
        resources.ApplyResources(Me.t_email, "t_email")
        Me.t_email.MaxLength = 50
        Me.t_email.Name = "t_email"
        '
        't_liceTel
        '
        resources.ApplyResources(Me.t_liceTel, "t_liceTel")
        Me.t_liceTel.MaxLength = 50
        Me.t_liceTel.Name = "t_liceTel"
        '
        'UltraLabel7
        '
        Appearance8.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance8, "Appearance8")
        Me.UltraLabel7.Appearance = Appearance8
        resources.ApplyResources(Me.UltraLabel7, "UltraLabel7")
        Me.UltraLabel7.Name = "UltraLabel7"
        '
        'UltraLabel24
        '
        Appearance9.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance9, "Appearance9")
        Me.UltraLabel24.Appearance = Appearance9
        resources.ApplyResources(Me.UltraLabel24, "UltraLabel24")
        Me.UltraLabel24.Name = "UltraLabel24"
        '
        'UltraLabel23
        '
        Appearance10.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance10, "Appearance10")
        Me.UltraLabel23.Appearance = Appearance10
        resources.ApplyResources(Me.UltraLabel23, "UltraLabel23")
        Me.UltraLabel23.Name = "UltraLabel23"
        '
        'UltraLabel18
        '
        Appearance11.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance11, "Appearance11")
        Me.UltraLabel18.Appearance = Appearance11
        resources.ApplyResources(Me.UltraLabel18, "UltraLabel18")
        Me.UltraLabel18.Name = "UltraLabel18"
        '
        't_Ziro
        '
        resources.ApplyResources(Me.t_Ziro, "t_Ziro")
        Me.t_Ziro.MaxLength = 50
        Me.t_Ziro.Name = "t_Ziro"
        '
        'UltraLabel6
        '
        Appearance12.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance12, "Appearance12")
        Me.UltraLabel6.Appearance = Appearance12
        resources.ApplyResources(Me.UltraLabel6, "UltraLabel6")
        Me.UltraLabel6.Name = "UltraLabel6"
        '
        't_deponent
        '
        resources.ApplyResources(Me.t_deponent, "t_deponent")
        Me.t_deponent.MaxLength = 50
        Me.t_deponent.Name = "t_deponent"
        '
        'UltraLabel5
        '
        Appearance13.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance13, "Appearance13")
        Me.UltraLabel5.Appearance = Appearance13
        resources.ApplyResources(Me.UltraLabel5, "UltraLabel5")
        Me.UltraLabel5.Name = "UltraLabel5"
        '
        't_edb
        '
        resources.ApplyResources(Me.t_edb, "t_edb")
        Me.t_edb.MaxLength = 50
        Me.t_edb.Name = "t_edb"
        '
        'UltraLabel4
        '
        Appearance14.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance14, "Appearance14")
        Me.UltraLabel4.Appearance = Appearance14
        resources.ApplyResources(Me.UltraLabel4, "UltraLabel4")
        Me.UltraLabel4.Name = "UltraLabel4"
        '
        't_embs
        '
        resources.ApplyResources(Me.t_embs, "t_embs")
        Me.t_embs.MaxLength = 50
        Me.t_embs.Name = "t_embs"
        '
        'UltraLabel3
        '
        Appearance15.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance15, "Appearance15")
        Me.UltraLabel3.Appearance = Appearance15
        resources.ApplyResources(Me.UltraLabel3, "UltraLabel3")
        Me.UltraLabel3.Name = "UltraLabel3"
        '
        't_konto
        '
        resources.ApplyResources(Me.t_konto, "t_konto")
        Me.t_konto.MaxLength = 50
        Me.t_konto.Name = "t_konto"
        Me.t_konto.ReadOnly = True
        Me.t_konto.TabStop = False
        '
        'UltraLabel2
        '
        Appearance16.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance16, "Appearance16")
        Me.UltraLabel2.Appearance = Appearance16
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        'UltraLabel1
        '
        Appearance17.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance17, "Appearance17")
        Me.UltraLabel1.Appearance = Appearance17
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'lbl_Next_Sub
        '
        Appearance18.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance18, "Appearance18")
        Me.lbl_Next_Sub.Appearance = Appearance18
        resources.ApplyResources(Me.lbl_Next_Sub, "lbl_Next_Sub")
        Me.lbl_Next_Sub.Name = "lbl_Next_Sub"
        '
        'UltraLabel14
        '
        Appearance19.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance19, "Appearance19")
        Me.UltraLabel14.Appearance = Appearance19
        resources.ApplyResources(Me.UltraLabel14, "UltraLabel14")
        Me.UltraLabel14.Name = "UltraLabel14"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.txt_Max_Zaosta_Dolg)
        Me.UltraTabPageControl2.Controls.Add(Me.opt_newsletter)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel22)
        Me.UltraTabPageControl2.Controls.Add(Me.cmb_Datumracanje)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel21)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel17)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel20)
        Me.UltraTabPageControl2.Controls.Add(Me.txt_klubkardPosto)
        Me.UltraTabPageControl2.Controls.Add(Me.Opt_Mes_Fakt)
        Me.UltraTabPageControl2.Controls.Add(Me.grp_IDCard)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel16)
        resources.ApplyResources(Me.UltraTabPageControl2, "UltraTabPageControl2")
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        '
        'txt_Max_Zaosta_Dolg
        '
        resources.ApplyResources(Me.txt_Max_Zaosta_Dolg, "txt_Max_Zaosta_Dolg")
        Me.txt_Max_Zaosta_Dolg.MaskInput = "nnn,nnn,nnn,nnn"
        Me.txt_Max_Zaosta_Dolg.Name = "txt_Max_Zaosta_Dolg"
        Me.txt_Max_Zaosta_Dolg.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Max_Zaosta_Dolg.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'opt_newsletter
        '
        Me.opt_newsletter.BackColor = System.Drawing.Color.Transparent
        Me.opt_newsletter.BackColorInternal = System.Drawing.Color.Transparent
        Me.opt_newsletter.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.opt_newsletter.CheckedIndex = 0
        ValueListItem7.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem7, "ValueListItem7")
        ValueListItem7.ForceApplyResources = ""
        ValueListItem8.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem8, "ValueListItem8")
        ValueListItem8.ForceApplyResources = ""
        Me.opt_newsletter.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem7, ValueListItem8})
        resources.ApplyResources(Me.opt_newsletter, "opt_newsletter")
        Me.opt_newsletter.Name = "opt_newsletter"
        '
        'UltraLabel22
        '
        Appearance20.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance20, "Appearance20")
        Me.UltraLabel22.Appearance = Appearance20
        resources.ApplyResources(Me.UltraLabel22, "UltraLabel22")
        Me.UltraLabel22.Name = "UltraLabel22"
        '
        'cmb_Datumracanje
        '
        Me.cmb_Datumracanje.DateTime = New Date(2021, 6, 7, 0, 0, 0, 0)
        resources.ApplyResources(Me.cmb_Datumracanje, "cmb_Datumracanje")
        Me.cmb_Datumracanje.Name = "cmb_Datumracanje"
        Me.cmb_Datumracanje.Value = New Date(2021, 6, 7, 0, 0, 0, 0)
        '
        'UltraLabel21
        '
        Appearance21.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance21, "Appearance21")
        Me.UltraLabel21.Appearance = Appearance21
        resources.ApplyResources(Me.UltraLabel21, "UltraLabel21")
        Me.UltraLabel21.Name = "UltraLabel21"
        '
        'UltraLabel17
        '
        Appearance22.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance22, "Appearance22")
        Me.UltraLabel17.Appearance = Appearance22
        resources.ApplyResources(Me.UltraLabel17, "UltraLabel17")
        Me.UltraLabel17.Name = "UltraLabel17"
        '
        'UltraLabel20
        '
        Appearance23.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance23, "Appearance23")
        Me.UltraLabel20.Appearance = Appearance23
        resources.ApplyResources(Me.UltraLabel20, "UltraLabel20")
        Me.UltraLabel20.Name = "UltraLabel20"
        '
        'txt_klubkardPosto
        '
        resources.ApplyResources(Me.txt_klubkardPosto, "txt_klubkardPosto")
        Me.txt_klubkardPosto.MaskInput = "nnn.nn"
        Me.txt_klubkardPosto.Name = "txt_klubkardPosto"
        Me.txt_klubkardPosto.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_klubkardPosto.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'Opt_Mes_Fakt
        '
        Me.Opt_Mes_Fakt.BackColor = System.Drawing.Color.Transparent
        Me.Opt_Mes_Fakt.BackColorInternal = System.Drawing.Color.Transparent
        Me.Opt_Mes_Fakt.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.Opt_Mes_Fakt.CheckedIndex = 0
        ValueListItem1.DataValue = "0"
        resources.ApplyResources(ValueListItem1, "ValueListItem1")
        ValueListItem1.ForceApplyResources = ""
        ValueListItem2.DataValue = "1"
        resources.ApplyResources(ValueListItem2, "ValueListItem2")
        ValueListItem2.ForceApplyResources = ""
        Me.Opt_Mes_Fakt.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.Opt_Mes_Fakt.ItemSpacingVertical = 10
        resources.ApplyResources(Me.Opt_Mes_Fakt, "Opt_Mes_Fakt")
        Me.Opt_Mes_Fakt.Name = "Opt_Mes_Fakt"
        '
        'grp_IDCard
        '
        Appearance24.BackColor = System.Drawing.Color.Transparent
        Me.grp_IDCard.Appearance = Appearance24
        Me.grp_IDCard.Controls.Add(Me.UltraButton1)
        Me.grp_IDCard.Controls.Add(Me.b_vcitaj_grupi)
        Me.grp_IDCard.Controls.Add(Me.DG_popust)
        Me.grp_IDCard.Controls.Add(Me.UltraLabel19)
        Me.grp_IDCard.Controls.Add(Me.txt_KlubKardID)
        Me.grp_IDCard.Controls.Add(Me.UltraLabel15)
        resources.ApplyResources(Me.grp_IDCard, "grp_IDCard")
        Me.grp_IDCard.Name = "grp_IDCard"
        '
        'UltraButton1
        '
        resources.ApplyResources(Me.UltraButton1, "UltraButton1")
        Me.UltraButton1.Name = "UltraButton1"
        '
        'b_vcitaj_grupi
        '
        resources.ApplyResources(Me.b_vcitaj_grupi, "b_vcitaj_grupi")
        Me.b_vcitaj_grupi.Name = "b_vcitaj_grupi"
        '
        'DG_popust
        '
        Me.DG_popust.AllowUserToAddRows = False
        Me.DG_popust.AllowUserToDeleteRows = False
        Me.DG_popust.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_popust.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn8, Me.Column8, Me.DataGridViewTextBoxColumn9})
        resources.ApplyResources(Me.DG_popust, "DG_popust")
        Me.DG_popust.Name = "DG_popust"
        Me.DG_popust.RowHeadersVisible = False
        '
        'DataGridViewCheckBoxColumn1
        '
        resources.ApplyResources(Me.DataGridViewCheckBoxColumn1, "DataGridViewCheckBoxColumn1")
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridViewTextBoxColumn8
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn8, "DataGridViewTextBoxColumn8")
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'Column8
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.Column8, "Column8")
        Me.Column8.Name = "Column8"
        '
        'DataGridViewTextBoxColumn9
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn9, "DataGridViewTextBoxColumn9")
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'UltraLabel19
        '
        Appearance25.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance25, "Appearance25")
        Me.UltraLabel19.Appearance = Appearance25
        resources.ApplyResources(Me.UltraLabel19, "UltraLabel19")
        Me.UltraLabel19.Name = "UltraLabel19"
        '
        'txt_KlubKardID
        '
        resources.ApplyResources(Me.txt_KlubKardID, "txt_KlubKardID")
        Me.txt_KlubKardID.MaxLength = 50
        Me.txt_KlubKardID.Name = "txt_KlubKardID"
        '
        'UltraLabel15
        '
        Appearance26.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance26, "Appearance26")
        Me.UltraLabel15.Appearance = Appearance26
        resources.ApplyResources(Me.UltraLabel15, "UltraLabel15")
        Me.UltraLabel15.Name = "UltraLabel15"
        '
        'UltraLabel16
        '
        Appearance27.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance27, "Appearance27")
        Me.UltraLabel16.Appearance = Appearance27
        resources.ApplyResources(Me.UltraLabel16, "UltraLabel16")
        Me.UltraLabel16.Name = "UltraLabel16"
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.DG)
        resources.ApplyResources(Me.UltraTabPageControl3, "UltraTabPageControl3")
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        '
        'DG
        '
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column6, Me.Column5, Me.Column7})
        resources.ApplyResources(Me.DG, "DG")
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        '
        'Column1
        '
        resources.ApplyResources(Me.Column1, "Column1")
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        resources.ApplyResources(Me.Column2, "Column2")
        Me.Column2.Name = "Column2"
        '
        'Column3
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.Column3, "Column3")
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.Column4, "Column4")
        Me.Column4.Name = "Column4"
        '
        'Column6
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.Column6, "Column6")
        Me.Column6.Name = "Column6"
        '
        'Column5
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.Column5, "Column5")
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column7
        '
        resources.ApplyResources(Me.Column7, "Column7")
        Me.Column7.MaxInputLength = 250
        Me.Column7.Name = "Column7"
        '
        'btn_Otkazi
        '
        Appearance28.Image = Global.Jalvelix.My.Resources.Resources.Close_24
        Me.btn_Otkazi.Appearance = Appearance28
        Me.btn_Otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.AutoCompleteEditor
        Me.btn_Otkazi.ImageSize = New System.Drawing.Size(24, 24)
        resources.ApplyResources(Me.btn_Otkazi, "btn_Otkazi")
        Me.btn_Otkazi.Name = "btn_Otkazi"
        Me.btn_Otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'BTN_PRODOLZI
        '
        Appearance29.Image = Global.Jalvelix.My.Resources.Resources.F9_incizo_24
        Me.BTN_PRODOLZI.Appearance = Appearance29
        Me.BTN_PRODOLZI.ButtonStyle = Infragistics.Win.UIElementButtonStyle.AutoCompleteEditor
        Me.BTN_PRODOLZI.ImageSize = New System.Drawing.Size(24, 24)
        resources.ApplyResources(Me.BTN_PRODOLZI, "BTN_PRODOLZI")
        Me.BTN_PRODOLZI.Name = "BTN_PRODOLZI"
        Me.BTN_PRODOLZI.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Tabi
        '
        Me.Tabi.Controls.Add(Me.UltraTabPageControl1)
        Me.Tabi.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.Tabi.Controls.Add(Me.UltraTabPageControl2)
        Me.Tabi.Controls.Add(Me.UltraTabPageControl3)
        resources.ApplyResources(Me.Tabi, "Tabi")
        Me.Tabi.Name = "Tabi"
        Me.Tabi.SharedControlsPage = Me.UltraTabSharedControlsPage1
        UltraTab1.Key = "t0"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        resources.ApplyResources(UltraTab1, "UltraTab1")
        UltraTab1.ForceApplyResources = ""
        UltraTab2.Key = "t1"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        resources.ApplyResources(UltraTab2, "UltraTab2")
        UltraTab2.ForceApplyResources = ""
        UltraTab3.Key = "t2"
        UltraTab3.TabPage = Me.UltraTabPageControl3
        resources.ApplyResources(UltraTab3, "UltraTab3")
        UltraTab3.ForceApplyResources = ""
        Me.Tabi.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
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
        '
        'DataGridViewTextBoxColumn2
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle8
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.DataGridViewTextBoxColumn6, "DataGridViewTextBoxColumn6")
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn7, "DataGridViewTextBoxColumn7")
        Me.DataGridViewTextBoxColumn7.MaxInputLength = 250
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'Mat_Kat_Kupuvac_Par
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.Tabi)
        Me.Controls.Add(Me.btn_Otkazi)
        Me.Controls.Add(Me.BTN_PRODOLZI)
        Me.Name = "Mat_Kat_Kupuvac_Par"
        Me.ShowIcon = False
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.t_rok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.opt_finance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.opt_tip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_emri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_id, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_zemja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Id_SubAnal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Vendi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_adresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_tel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_lice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_email, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_liceTel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Ziro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_deponent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_edb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_embs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_konto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl2.PerformLayout()
        CType(Me.txt_Max_Zaosta_Dolg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.opt_newsletter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Datumracanje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_klubkardPosto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Opt_Mes_Fakt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp_IDCard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp_IDCard.ResumeLayout(False)
        Me.grp_IDCard.PerformLayout()
        CType(Me.DG_popust, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_KlubKardID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tabi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tabi.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
