<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mat_Kat_Kupuvac_Par_ZALSATEC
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mat_Kat_Kupuvac_Par_ZALSATEC))
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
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
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.opt_finance = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.opt_tip = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_id = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_zemja = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.t_Id_SubAnal = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_Vendi = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_adresa = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_tel = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_lice = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_email = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_liceTel = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_Ziro = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_deponent = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_edb = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_embs = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_konto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_Next_Sub = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel()
        Me.btn_Otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.BTN_PRODOLZI = New Infragistics.Win.Misc.UltraButton()
        Me.Tabi = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UltraTabPageControl1.SuspendLayout()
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
        CType(Me.Tabi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tabi.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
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
        Appearance30.BackColor = System.Drawing.Color.Transparent
        Appearance30.BackColor2 = System.Drawing.Color.Transparent
        Me.opt_tip.Appearance = Appearance30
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
        ValueListItem3.DataValue = "D"c
        resources.ApplyResources(ValueListItem3, "ValueListItem3")
        ValueListItem3.ForceApplyResources = ""
        ValueListItem4.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem4.DataValue = "N"c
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
        'UltraLabel18
        '
        Appearance9.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance9, "Appearance9")
        Me.UltraLabel18.Appearance = Appearance9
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
        Appearance10.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance10, "Appearance10")
        Me.UltraLabel6.Appearance = Appearance10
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
        Appearance11.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance11, "Appearance11")
        Me.UltraLabel5.Appearance = Appearance11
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
        Appearance12.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance12, "Appearance12")
        Me.UltraLabel4.Appearance = Appearance12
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
        Appearance13.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance13, "Appearance13")
        Me.UltraLabel3.Appearance = Appearance13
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
        Appearance14.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance14, "Appearance14")
        Me.UltraLabel2.Appearance = Appearance14
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        'UltraLabel1
        '
        Appearance15.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance15, "Appearance15")
        Me.UltraLabel1.Appearance = Appearance15
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'lbl_Next_Sub
        '
        Appearance16.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance16, "Appearance16")
        Me.lbl_Next_Sub.Appearance = Appearance16
        resources.ApplyResources(Me.lbl_Next_Sub, "lbl_Next_Sub")
        Me.lbl_Next_Sub.Name = "lbl_Next_Sub"
        '
        'UltraLabel14
        '
        Appearance17.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Appearance17, "Appearance17")
        Me.UltraLabel14.Appearance = Appearance17
        resources.ApplyResources(Me.UltraLabel14, "UltraLabel14")
        Me.UltraLabel14.Name = "UltraLabel14"
        '
        'btn_Otkazi
        '
        Appearance18.Image = Global.Jalvelix.My.Resources.Resources.Close_24
        Me.btn_Otkazi.Appearance = Appearance18
        Me.btn_Otkazi.ButtonStyle = CType(20, Infragistics.Win.UIElementButtonStyle)
        Me.btn_Otkazi.ImageSize = New System.Drawing.Size(24, 24)
        resources.ApplyResources(Me.btn_Otkazi, "btn_Otkazi")
        Me.btn_Otkazi.Name = "btn_Otkazi"
        Me.btn_Otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'BTN_PRODOLZI
        '
        Appearance20.Image = Global.Jalvelix.My.Resources.Resources.F9_incizo_24
        Me.BTN_PRODOLZI.Appearance = Appearance20
        Me.BTN_PRODOLZI.ButtonStyle = CType(20, Infragistics.Win.UIElementButtonStyle)
        Me.BTN_PRODOLZI.ImageSize = New System.Drawing.Size(24, 24)
        resources.ApplyResources(Me.BTN_PRODOLZI, "BTN_PRODOLZI")
        Me.BTN_PRODOLZI.Name = "BTN_PRODOLZI"
        Me.BTN_PRODOLZI.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Tabi
        '
        Me.Tabi.Controls.Add(Me.UltraTabPageControl1)
        Me.Tabi.Controls.Add(Me.UltraTabSharedControlsPage1)
        resources.ApplyResources(Me.Tabi, "Tabi")
        Me.Tabi.Name = "Tabi"
        Me.Tabi.SharedControlsPage = Me.UltraTabSharedControlsPage1
        UltraTab1.Key = "t0"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        resources.ApplyResources(UltraTab1, "UltraTab1")
        UltraTab1.ForceApplyResources = ""
        Me.Tabi.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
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
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle15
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
        'Mat_Kat_Kupuvac_Par_ZALSATEC
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.Tabi)
        Me.Controls.Add(Me.btn_Otkazi)
        Me.Controls.Add(Me.BTN_PRODOLZI)
        Me.Name = "Mat_Kat_Kupuvac_Par_ZALSATEC"
        Me.ShowIcon = False
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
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
        CType(Me.Tabi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tabi.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_Otkazi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents BTN_PRODOLZI As Infragistics.Win.Misc.UltraButton
    Friend WithEvents t_zemja As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_Vendi As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_id As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_emri As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_adresa As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_tel As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_lice As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_liceTel As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_Ziro As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_deponent As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_edb As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_embs As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_konto As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_Id_SubAnal As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel14 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl_Next_Sub As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Tabi As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents t_email As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel18 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents opt_tip As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents opt_finance As Infragistics.Win.UltraWinEditors.UltraCheckEditor

End Class
