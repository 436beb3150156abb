<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX__Proizvod_Presm_Stavki_Kolicina
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MatEX__Proizvod_Presm_Stavki_Kolicina))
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
        Dim DataGridViewCellStyle107 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle108 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle109 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        Me.Btn_Snimi = New Infragistics.Win.Misc.UltraButton()
        Me.VV_Proiz_Vkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.VV_Vkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.btn_Otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.Btn_Print = New Infragistics.Win.Misc.UltraButton()
        Me.GRP_BOX = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel()
        Me.A_IznosDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a_CenaBezDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel()
        Me.A_Rabat = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel()
        Me.A_Cena = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.A_CenaSoDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel()
        Me.VV_Troshoci = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.VV_DDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.VV_Proiz = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.VV_Kalo = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.VV_Marza = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.VV_Pro_Vkup_Bez_DDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_osn5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraPanel2 = New Infragistics.Win.Misc.UltraPanel()
        Me.txt_Pr1_Emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_PR1_konto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Br_Kalk = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_Data = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraPanel3 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraPanel5 = New Infragistics.Win.Misc.UltraPanel()
        Me.DG2 = New Jalvelix.EnterAsTabDataGridView()
        Me.DG = New Jalvelix.EnterAsTabDataGridView()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        CType(Me.VV_Proiz_Vkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VV_Vkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GRP_BOX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GRP_BOX.SuspendLayout()
        CType(Me.A_IznosDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a_CenaBezDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_Rabat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_Cena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_CenaSoDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VV_Troshoci, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VV_DDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VV_Proiz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VV_Kalo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VV_Marza, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VV_Pro_Vkup_Bez_DDV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraPanel2.ClientArea.SuspendLayout()
        Me.UltraPanel2.SuspendLayout()
        CType(Me.txt_Pr1_Emri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_PR1_konto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Br_Kalk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Data, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraPanel3.ClientArea.SuspendLayout()
        Me.UltraPanel3.SuspendLayout()
        Me.UltraPanel5.ClientArea.SuspendLayout()
        Me.UltraPanel5.SuspendLayout()
        CType(Me.DG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraPanel1
        '
        resources.ApplyResources(Me.UltraPanel1, "UltraPanel1")
        '
        'UltraPanel1.ClientArea
        '
        resources.ApplyResources(Me.UltraPanel1.ClientArea, "UltraPanel1.ClientArea")
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Btn_Snimi)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_Proiz_Vkupno)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_Vkupno)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_Otkazi)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Btn_Print)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.GRP_BOX)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_Troshoci)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_DDV)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_Proiz)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_Kalo)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_Marza)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel10)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.VV_Pro_Vkup_Bez_DDV)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel8)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel9)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel7)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel12)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel6)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.lbl_osn5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel15)
        Me.UltraPanel1.Name = "UltraPanel1"
        '
        'Btn_Snimi
        '
        resources.ApplyResources(Me.Btn_Snimi, "Btn_Snimi")
        Appearance1.Image = My.Resources.Resources.F9_incizo_24
        resources.ApplyResources(Appearance1, "Appearance1")
        Me.Btn_Snimi.Appearance = Appearance1
        Me.Btn_Snimi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Windows7Button
        Me.Btn_Snimi.ImageSize = New System.Drawing.Size(24, 24)
        Me.Btn_Snimi.Name = "Btn_Snimi"
        Me.Btn_Snimi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'VV_Proiz_Vkupno
        '
        resources.ApplyResources(Me.VV_Proiz_Vkupno, "VV_Proiz_Vkupno")
        Me.VV_Proiz_Vkupno.MaskInput = "-nnn,nnn,nnn.nn"
        Me.VV_Proiz_Vkupno.Name = "VV_Proiz_Vkupno"
        Me.VV_Proiz_Vkupno.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.VV_Proiz_Vkupno.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.VV_Proiz_Vkupno.ReadOnly = True
        Me.VV_Proiz_Vkupno.TabStop = False
        '
        'VV_Vkupno
        '
        resources.ApplyResources(Me.VV_Vkupno, "VV_Vkupno")
        Me.VV_Vkupno.MaskInput = "-nnn,nnn,nnn.nn"
        Me.VV_Vkupno.Name = "VV_Vkupno"
        Me.VV_Vkupno.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.VV_Vkupno.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.VV_Vkupno.ReadOnly = True
        Me.VV_Vkupno.TabStop = False
        '
        'btn_Otkazi
        '
        resources.ApplyResources(Me.btn_Otkazi, "btn_Otkazi")
        Appearance2.Image = My.Resources.Resources.Close_24
        resources.ApplyResources(Appearance2, "Appearance2")
        Me.btn_Otkazi.Appearance = Appearance2
        Me.btn_Otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Windows7Button
        Me.btn_Otkazi.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_Otkazi.Name = "btn_Otkazi"
        Me.btn_Otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Btn_Print
        '
        resources.ApplyResources(Me.Btn_Print, "Btn_Print")
        Appearance3.Image = My.Resources.Resources.F6_print_24
        resources.ApplyResources(Appearance3, "Appearance3")
        Me.Btn_Print.Appearance = Appearance3
        Me.Btn_Print.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Windows7Button
        Me.Btn_Print.ImageSize = New System.Drawing.Size(24, 24)
        Me.Btn_Print.Name = "Btn_Print"
        Me.Btn_Print.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'GRP_BOX
        '
        resources.ApplyResources(Me.GRP_BOX, "GRP_BOX")
        Me.GRP_BOX.Controls.Add(Me.UltraLabel29)
        Me.GRP_BOX.Controls.Add(Me.A_IznosDDV)
        Me.GRP_BOX.Controls.Add(Me.a_CenaBezDDV)
        Me.GRP_BOX.Controls.Add(Me.UltraLabel20)
        Me.GRP_BOX.Controls.Add(Me.A_Rabat)
        Me.GRP_BOX.Controls.Add(Me.UltraLabel19)
        Me.GRP_BOX.Controls.Add(Me.A_Cena)
        Me.GRP_BOX.Controls.Add(Me.A_CenaSoDDV)
        Me.GRP_BOX.Controls.Add(Me.UltraLabel18)
        Me.GRP_BOX.Controls.Add(Me.UltraLabel17)
        Me.GRP_BOX.Controls.Add(Me.UltraLabel16)
        Me.GRP_BOX.Name = "GRP_BOX"
        '
        'UltraLabel29
        '
        resources.ApplyResources(Me.UltraLabel29, "UltraLabel29")
        resources.ApplyResources(Appearance4, "Appearance4")
        Me.UltraLabel29.Appearance = Appearance4
        Me.UltraLabel29.Name = "UltraLabel29"
        '
        'A_IznosDDV
        '
        resources.ApplyResources(Me.A_IznosDDV, "A_IznosDDV")
        Me.A_IznosDDV.MaskInput = "-nnn,nnn.nn"
        Me.A_IznosDDV.Name = "A_IznosDDV"
        Me.A_IznosDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.A_IznosDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.A_IznosDDV.ReadOnly = True
        Me.A_IznosDDV.TabStop = False
        '
        'a_CenaBezDDV
        '
        resources.ApplyResources(Me.a_CenaBezDDV, "a_CenaBezDDV")
        Me.a_CenaBezDDV.MaskInput = "-nnn,nnn.nn"
        Me.a_CenaBezDDV.Name = "a_CenaBezDDV"
        Me.a_CenaBezDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.a_CenaBezDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a_CenaBezDDV.ReadOnly = True
        Me.a_CenaBezDDV.TabStop = False
        '
        'UltraLabel20
        '
        resources.ApplyResources(Me.UltraLabel20, "UltraLabel20")
        resources.ApplyResources(Appearance5, "Appearance5")
        Me.UltraLabel20.Appearance = Appearance5
        Me.UltraLabel20.Name = "UltraLabel20"
        '
        'A_Rabat
        '
        resources.ApplyResources(Me.A_Rabat, "A_Rabat")
        Me.A_Rabat.MaskInput = "-nnn,nnn.nn"
        Me.A_Rabat.Name = "A_Rabat"
        Me.A_Rabat.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.A_Rabat.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.A_Rabat.ReadOnly = True
        Me.A_Rabat.TabStop = False
        '
        'UltraLabel19
        '
        resources.ApplyResources(Me.UltraLabel19, "UltraLabel19")
        resources.ApplyResources(Appearance6, "Appearance6")
        Me.UltraLabel19.Appearance = Appearance6
        Me.UltraLabel19.Name = "UltraLabel19"
        '
        'A_Cena
        '
        resources.ApplyResources(Me.A_Cena, "A_Cena")
        Me.A_Cena.MaskInput = "-nnn,nnn.nn"
        Me.A_Cena.Name = "A_Cena"
        Me.A_Cena.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.A_Cena.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.A_Cena.ReadOnly = True
        Me.A_Cena.TabStop = False
        '
        'A_CenaSoDDV
        '
        resources.ApplyResources(Me.A_CenaSoDDV, "A_CenaSoDDV")
        Me.A_CenaSoDDV.MaskInput = "-nnn,nnn.nn"
        Me.A_CenaSoDDV.Name = "A_CenaSoDDV"
        Me.A_CenaSoDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.A_CenaSoDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.A_CenaSoDDV.ReadOnly = True
        Me.A_CenaSoDDV.TabStop = False
        '
        'UltraLabel18
        '
        resources.ApplyResources(Me.UltraLabel18, "UltraLabel18")
        resources.ApplyResources(Appearance7, "Appearance7")
        Me.UltraLabel18.Appearance = Appearance7
        Me.UltraLabel18.Name = "UltraLabel18"
        '
        'UltraLabel17
        '
        resources.ApplyResources(Me.UltraLabel17, "UltraLabel17")
        resources.ApplyResources(Appearance8, "Appearance8")
        Me.UltraLabel17.Appearance = Appearance8
        Me.UltraLabel17.Name = "UltraLabel17"
        '
        'UltraLabel16
        '
        resources.ApplyResources(Me.UltraLabel16, "UltraLabel16")
        resources.ApplyResources(Appearance9, "Appearance9")
        Me.UltraLabel16.Appearance = Appearance9
        Me.UltraLabel16.Name = "UltraLabel16"
        '
        'VV_Troshoci
        '
        resources.ApplyResources(Me.VV_Troshoci, "VV_Troshoci")
        Me.VV_Troshoci.MaskInput = "-nnn,nnn,nnn.nn"
        Me.VV_Troshoci.Name = "VV_Troshoci"
        Me.VV_Troshoci.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.VV_Troshoci.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.VV_Troshoci.ReadOnly = True
        Me.VV_Troshoci.TabStop = False
        '
        'VV_DDV
        '
        resources.ApplyResources(Me.VV_DDV, "VV_DDV")
        Me.VV_DDV.MaskInput = "-nnn,nnn,nnn.nn"
        Me.VV_DDV.Name = "VV_DDV"
        Me.VV_DDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.VV_DDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.VV_DDV.ReadOnly = True
        Me.VV_DDV.TabStop = False
        '
        'VV_Proiz
        '
        resources.ApplyResources(Me.VV_Proiz, "VV_Proiz")
        Me.VV_Proiz.MaskInput = "-nnn,nnn,nnn.nn"
        Me.VV_Proiz.Name = "VV_Proiz"
        Me.VV_Proiz.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.VV_Proiz.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.VV_Proiz.ReadOnly = True
        Me.VV_Proiz.TabStop = False
        '
        'VV_Kalo
        '
        resources.ApplyResources(Me.VV_Kalo, "VV_Kalo")
        Me.VV_Kalo.MaskInput = "-nnn,nnn,nnn.nn"
        Me.VV_Kalo.Name = "VV_Kalo"
        Me.VV_Kalo.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.VV_Kalo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.VV_Kalo.ReadOnly = True
        Me.VV_Kalo.TabStop = False
        '
        'VV_Marza
        '
        resources.ApplyResources(Me.VV_Marza, "VV_Marza")
        Me.VV_Marza.MaskInput = "-nnn,nnn,nnn.nn"
        Me.VV_Marza.Name = "VV_Marza"
        Me.VV_Marza.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.VV_Marza.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.VV_Marza.ReadOnly = True
        Me.VV_Marza.TabStop = False
        '
        'UltraLabel10
        '
        resources.ApplyResources(Me.UltraLabel10, "UltraLabel10")
        resources.ApplyResources(Appearance10, "Appearance10")
        Me.UltraLabel10.Appearance = Appearance10
        Me.UltraLabel10.Name = "UltraLabel10"
        '
        'VV_Pro_Vkup_Bez_DDV
        '
        resources.ApplyResources(Me.VV_Pro_Vkup_Bez_DDV, "VV_Pro_Vkup_Bez_DDV")
        Me.VV_Pro_Vkup_Bez_DDV.MaskInput = "-nnn,nnn,nnn.nn"
        Me.VV_Pro_Vkup_Bez_DDV.Name = "VV_Pro_Vkup_Bez_DDV"
        Me.VV_Pro_Vkup_Bez_DDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.VV_Pro_Vkup_Bez_DDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.VV_Pro_Vkup_Bez_DDV.ReadOnly = True
        Me.VV_Pro_Vkup_Bez_DDV.TabStop = False
        '
        'UltraLabel8
        '
        resources.ApplyResources(Me.UltraLabel8, "UltraLabel8")
        resources.ApplyResources(Appearance11, "Appearance11")
        Me.UltraLabel8.Appearance = Appearance11
        Me.UltraLabel8.Name = "UltraLabel8"
        '
        'UltraLabel9
        '
        resources.ApplyResources(Me.UltraLabel9, "UltraLabel9")
        resources.ApplyResources(Appearance12, "Appearance12")
        Me.UltraLabel9.Appearance = Appearance12
        Me.UltraLabel9.Name = "UltraLabel9"
        '
        'UltraLabel7
        '
        resources.ApplyResources(Me.UltraLabel7, "UltraLabel7")
        resources.ApplyResources(Appearance13, "Appearance13")
        Me.UltraLabel7.Appearance = Appearance13
        Me.UltraLabel7.Name = "UltraLabel7"
        '
        'UltraLabel12
        '
        resources.ApplyResources(Me.UltraLabel12, "UltraLabel12")
        resources.ApplyResources(Appearance14, "Appearance14")
        Me.UltraLabel12.Appearance = Appearance14
        Me.UltraLabel12.Name = "UltraLabel12"
        '
        'UltraLabel6
        '
        resources.ApplyResources(Me.UltraLabel6, "UltraLabel6")
        resources.ApplyResources(Appearance15, "Appearance15")
        Me.UltraLabel6.Appearance = Appearance15
        Me.UltraLabel6.Name = "UltraLabel6"
        '
        'lbl_osn5
        '
        resources.ApplyResources(Me.lbl_osn5, "lbl_osn5")
        resources.ApplyResources(Appearance16, "Appearance16")
        Me.lbl_osn5.Appearance = Appearance16
        Me.lbl_osn5.Name = "lbl_osn5"
        '
        'UltraLabel15
        '
        resources.ApplyResources(Me.UltraLabel15, "UltraLabel15")
        resources.ApplyResources(Appearance17, "Appearance17")
        Me.UltraLabel15.Appearance = Appearance17
        Me.UltraLabel15.Name = "UltraLabel15"
        '
        'UltraPanel2
        '
        resources.ApplyResources(Me.UltraPanel2, "UltraPanel2")
        '
        'UltraPanel2.ClientArea
        '
        resources.ApplyResources(Me.UltraPanel2.ClientArea, "UltraPanel2.ClientArea")
        Me.UltraPanel2.ClientArea.Controls.Add(Me.txt_Pr1_Emri)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.txt_PR1_konto)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel2)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.txt_Br_Kalk)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel3)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.cmb_Data)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel5)
        Me.UltraPanel2.ClientArea.Controls.Add(Me.UltraLabel1)
        Me.UltraPanel2.Name = "UltraPanel2"
        '
        'txt_Pr1_Emri
        '
        resources.ApplyResources(Me.txt_Pr1_Emri, "txt_Pr1_Emri")
        Me.txt_Pr1_Emri.Name = "txt_Pr1_Emri"
        Me.txt_Pr1_Emri.ReadOnly = True
        Me.txt_Pr1_Emri.TabStop = False
        '
        'txt_PR1_konto
        '
        resources.ApplyResources(Me.txt_PR1_konto, "txt_PR1_konto")
        Me.txt_PR1_konto.Name = "txt_PR1_konto"
        Me.txt_PR1_konto.ReadOnly = True
        Me.txt_PR1_konto.TabStop = False
        '
        'UltraLabel2
        '
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        resources.ApplyResources(Appearance18, "Appearance18")
        Me.UltraLabel2.Appearance = Appearance18
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        'txt_Br_Kalk
        '
        resources.ApplyResources(Me.txt_Br_Kalk, "txt_Br_Kalk")
        Me.txt_Br_Kalk.MaskInput = "nnnn"
        Me.txt_Br_Kalk.Name = "txt_Br_Kalk"
        Me.txt_Br_Kalk.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Br_Kalk.ReadOnly = True
        Me.txt_Br_Kalk.TabStop = False
        '
        'UltraLabel3
        '
        resources.ApplyResources(Me.UltraLabel3, "UltraLabel3")
        resources.ApplyResources(Appearance19, "Appearance19")
        Me.UltraLabel3.Appearance = Appearance19
        Me.UltraLabel3.Name = "UltraLabel3"
        '
        'cmb_Data
        '
        resources.ApplyResources(Me.cmb_Data, "cmb_Data")
        Me.cmb_Data.DateTime = New Date(2014, 3, 10, 0, 0, 0, 0)
        Me.cmb_Data.Name = "cmb_Data"
        Me.cmb_Data.Value = New Date(2014, 3, 10, 0, 0, 0, 0)
        '
        'UltraLabel5
        '
        resources.ApplyResources(Me.UltraLabel5, "UltraLabel5")
        resources.ApplyResources(Appearance20, "Appearance20")
        Me.UltraLabel5.Appearance = Appearance20
        Me.UltraLabel5.Name = "UltraLabel5"
        '
        'UltraLabel1
        '
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        resources.ApplyResources(Appearance21, "Appearance21")
        Me.UltraLabel1.Appearance = Appearance21
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'UltraPanel3
        '
        resources.ApplyResources(Me.UltraPanel3, "UltraPanel3")
        '
        'UltraPanel3.ClientArea
        '
        resources.ApplyResources(Me.UltraPanel3.ClientArea, "UltraPanel3.ClientArea")
        Me.UltraPanel3.ClientArea.Controls.Add(Me.UltraPanel5)
        Me.UltraPanel3.Name = "UltraPanel3"
        '
        'UltraPanel5
        '
        resources.ApplyResources(Me.UltraPanel5, "UltraPanel5")
        '
        'UltraPanel5.ClientArea
        '
        resources.ApplyResources(Me.UltraPanel5.ClientArea, "UltraPanel5.ClientArea")
        Me.UltraPanel5.ClientArea.Controls.Add(Me.DG2)
        Me.UltraPanel5.ClientArea.Controls.Add(Me.DG)
        Me.UltraPanel5.Name = "UltraPanel5"
        '
        'DG2
        '
        resources.ApplyResources(Me.DG2, "DG2")
        DataGridViewCellStyle107.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DG2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle107
        Me.DG2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.Column32, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn28, Me.Column33, Me.Column1})
        DataGridViewCellStyle108.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle108.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle108.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle108.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle108.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle108.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle108.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG2.DefaultCellStyle = DataGridViewCellStyle108
        Me.DG2.MultiSelect = False
        Me.DG2.Name = "DG2"
        Me.DG2.RowHeadersVisible = False
        DataGridViewCellStyle109.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DG2.RowsDefaultCellStyle = DataGridViewCellStyle109
        Me.DG2.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        '
        'DG
        '
        resources.ApplyResources(Me.DG, "DG")
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DG.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column4, Me.Column15, Me.Column19, Me.Column21, Me.Column29, Me.Column20, Me.Column30, Me.Column28, Me.Column24, Me.Column18, Me.Column25, Me.Column7, Me.Column10, Me.Column26, Me.Column14, Me.Column11, Me.Column22, Me.Column8, Me.Column16, Me.Column17, Me.Column27, Me.Column6, Me.Column9, Me.Column31})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle2
        Me.DG.MultiSelect = False
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DG.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DG.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        '
        'Column4
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.Column4, "Column4")
        Me.Column4.Name = "Column4"
        '
        'Column15
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.Column15, "Column15")
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        '
        'Column19
        '
        resources.ApplyResources(Me.Column19, "Column19")
        Me.Column19.Name = "Column19"
        '
        'Column21
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N3"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Column21.DefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(Me.Column21, "Column21")
        Me.Column21.Name = "Column21"
        '
        'Column29
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N3"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.Column29.DefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.Column29, "Column29")
        Me.Column29.Name = "Column29"
        '
        'Column20
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.Column20.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column20.FillWeight = 97.64565!
        resources.ApplyResources(Me.Column20, "Column20")
        Me.Column20.Name = "Column20"
        Me.Column20.ReadOnly = True
        '
        'Column30
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N3"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.Column30.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.Column30, "Column30")
        Me.Column30.Name = "Column30"
        Me.Column30.ReadOnly = True
        '
        'Column28
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.Column28.DefaultCellStyle = DataGridViewCellStyle10
        resources.ApplyResources(Me.Column28, "Column28")
        Me.Column28.Name = "Column28"
        '
        'Column24
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.Column24.DefaultCellStyle = DataGridViewCellStyle11
        resources.ApplyResources(Me.Column24, "Column24")
        Me.Column24.Name = "Column24"
        Me.Column24.ReadOnly = True
        '
        'Column18
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.Column18.DefaultCellStyle = DataGridViewCellStyle12
        Me.Column18.FillWeight = 106.0887!
        resources.ApplyResources(Me.Column18, "Column18")
        Me.Column18.Name = "Column18"
        Me.Column18.ReadOnly = True
        '
        'Column25
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.Column25.DefaultCellStyle = DataGridViewCellStyle13
        resources.ApplyResources(Me.Column25, "Column25")
        Me.Column25.Name = "Column25"
        Me.Column25.ReadOnly = True
        '
        'Column7
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column7.FillWeight = 114.356!
        resources.ApplyResources(Me.Column7, "Column7")
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        '
        'Column10
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column10.FillWeight = 122.4512!
        resources.ApplyResources(Me.Column10, "Column10")
        Me.Column10.Name = "Column10"
        '
        'Column26
        '
        resources.ApplyResources(Me.Column26, "Column26")
        Me.Column26.Name = "Column26"
        '
        'Column14
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle16.Format = "N2"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle16
        Me.Column14.FillWeight = 130.378!
        resources.ApplyResources(Me.Column14, "Column14")
        Me.Column14.Name = "Column14"
        '
        'Column11
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle17.Format = "N2"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle17
        Me.Column11.FillWeight = 138.1398!
        resources.ApplyResources(Me.Column11, "Column11")
        Me.Column11.Name = "Column11"
        '
        'Column22
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.Column22.DefaultCellStyle = DataGridViewCellStyle18
        resources.ApplyResources(Me.Column22, "Column22")
        Me.Column22.Name = "Column22"
        Me.Column22.ReadOnly = True
        '
        'Column8
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle19.Format = "N2"
        DataGridViewCellStyle19.NullValue = Nothing
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle19
        Me.Column8.FillWeight = 145.74!
        resources.ApplyResources(Me.Column8, "Column8")
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        '
        'Column16
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle20.Format = "N2"
        DataGridViewCellStyle20.NullValue = Nothing
        Me.Column16.DefaultCellStyle = DataGridViewCellStyle20
        resources.ApplyResources(Me.Column16, "Column16")
        Me.Column16.Name = "Column16"
        Me.Column16.ReadOnly = True
        '
        'Column17
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle21.Format = "N2"
        DataGridViewCellStyle21.NullValue = Nothing
        Me.Column17.DefaultCellStyle = DataGridViewCellStyle21
        resources.ApplyResources(Me.Column17, "Column17")
        Me.Column17.Name = "Column17"
        Me.Column17.ReadOnly = True
        '
        'Column27
        '
        resources.ApplyResources(Me.Column27, "Column27")
        Me.Column27.Name = "Column27"
        '
        'Column6
        '
        resources.ApplyResources(Me.Column6, "Column6")
        Me.Column6.Name = "Column6"
        '
        'Column9
        '
        resources.ApplyResources(Me.Column9, "Column9")
        Me.Column9.Name = "Column9"
        '
        'Column31
        '
        resources.ApplyResources(Me.Column31, "Column31")
        Me.Column31.Name = "Column31"
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn1.FillWeight = 33.3003!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'Column32
        '
        resources.ApplyResources(Me.Column32, "Column32")
        Me.Column32.Name = "Column32"
        Me.Column32.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.FillWeight = 43.08253!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.FillWeight = 52.66116!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.Format = "N3"
        DataGridViewCellStyle23.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle23
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N3"
        DataGridViewCellStyle24.NullValue = Nothing
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewTextBoxColumn6.FillWeight = 62.04042!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn6, "DataGridViewTextBoxColumn6")
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N2"
        DataGridViewCellStyle25.NullValue = Nothing
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn13.FillWeight = 97.64565!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn13, "DataGridViewTextBoxColumn13")
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "N2"
        DataGridViewCellStyle26.NullValue = Nothing
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle26
        resources.ApplyResources(Me.DataGridViewTextBoxColumn14, "DataGridViewTextBoxColumn14")
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn28, "DataGridViewTextBoxColumn28")
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'Column33
        '
        resources.ApplyResources(Me.Column33, "Column33")
        Me.Column33.Name = "Column33"
        Me.Column33.ReadOnly = True
        '
        'Column1
        '
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Format = "N2"
        DataGridViewCellStyle27.NullValue = Nothing
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle27
        resources.ApplyResources(Me.Column1, "Column1")
        Me.Column1.Name = "Column1"
        '
        'MatEX__Proizvod_Presm_Stavki_Kolicina
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.UltraPanel3)
        Me.Controls.Add(Me.UltraPanel2)
        Me.Controls.Add(Me.UltraPanel1)
        Me.Name = "MatEX__Proizvod_Presm_Stavki_Kolicina"
        Me.ShowIcon = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.PerformLayout()
        Me.UltraPanel1.ResumeLayout(False)
        CType(Me.VV_Proiz_Vkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VV_Vkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GRP_BOX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GRP_BOX.ResumeLayout(False)
        Me.GRP_BOX.PerformLayout()
        CType(Me.A_IznosDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a_CenaBezDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_Rabat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_Cena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_CenaSoDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VV_Troshoci, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VV_DDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VV_Proiz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VV_Kalo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VV_Marza, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VV_Pro_Vkup_Bez_DDV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraPanel2.ClientArea.ResumeLayout(False)
        Me.UltraPanel2.ClientArea.PerformLayout()
        Me.UltraPanel2.ResumeLayout(False)
        CType(Me.txt_Pr1_Emri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_PR1_konto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Br_Kalk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Data, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraPanel3.ClientArea.ResumeLayout(False)
        Me.UltraPanel3.ResumeLayout(False)
        Me.UltraPanel5.ClientArea.ResumeLayout(False)
        Me.UltraPanel5.ResumeLayout(False)
        CType(Me.DG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
