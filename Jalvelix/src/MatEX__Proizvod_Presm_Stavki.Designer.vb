<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MatEX__Proizvod_Presm_Stavki
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MatEX__Proizvod_Presm_Stavki))
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        Me.Btn_Snimi = New Infragistics.Win.Misc.UltraButton()
        Me.V_DDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.btn_Otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.Btn_Print = New Infragistics.Win.Misc.UltraButton()
        Me.V_Vkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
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
        Me.V_Prod_vred = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.V_Vred_BezDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.V_Marza = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_nab_vred = New Infragistics.Win.Misc.UltraLabel()
        Me.t_marza = New Infragistics.Win.Misc.UltraLabel()
        Me.t_ddv = New Infragistics.Win.Misc.UltraLabel()
        Me.t_prod_vred = New Infragistics.Win.Misc.UltraLabel()
        Me.t_vkupno = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraPanel2 = New Infragistics.Win.Misc.UltraPanel()
        Me.txt_Pr1_Emri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_PR1_konto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Br_Kalk = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_Data = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraPanel5 = New Infragistics.Win.Misc.UltraPanel()
        Me.DG = New Jalvelix.EnterAsTabDataGridView()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.art_Barcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DG3 = New Jalvelix.EnterAsTabDataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UltraPanel4 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraPanel3 = New Infragistics.Win.Misc.UltraPanel()
        Me.txt_Nor_Cena = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.DG2 = New Jalvelix.EnterAsTabDataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraPanel7 = New Infragistics.Win.Misc.UltraPanel()
        Me.DG4 = New Jalvelix.EnterAsTabDataGridView()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraPanel9 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraPanel11 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraPanel10 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraPanel12 = New Infragistics.Win.Misc.UltraPanel()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        CType(Me.V_DDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_Vkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GRP_BOX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GRP_BOX.SuspendLayout()
        CType(Me.A_IznosDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a_CenaBezDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_Rabat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_Cena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.A_CenaSoDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_Prod_vred, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_Vred_BezDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_Marza, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraPanel2.ClientArea.SuspendLayout()
        Me.UltraPanel2.SuspendLayout()
        CType(Me.txt_Pr1_Emri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_PR1_konto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Br_Kalk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Data, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraPanel5.ClientArea.SuspendLayout()
        Me.UltraPanel5.SuspendLayout()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraPanel4.ClientArea.SuspendLayout()
        Me.UltraPanel4.SuspendLayout()
        Me.UltraPanel3.ClientArea.SuspendLayout()
        Me.UltraPanel3.SuspendLayout()
        CType(Me.txt_Nor_Cena, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraPanel7.ClientArea.SuspendLayout()
        Me.UltraPanel7.SuspendLayout()
        CType(Me.DG4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraPanel9.ClientArea.SuspendLayout()
        Me.UltraPanel9.SuspendLayout()
        Me.UltraPanel11.ClientArea.SuspendLayout()
        Me.UltraPanel11.SuspendLayout()
        Me.UltraPanel10.ClientArea.SuspendLayout()
        Me.UltraPanel10.SuspendLayout()
        Me.UltraPanel12.ClientArea.SuspendLayout()
        Me.UltraPanel12.SuspendLayout()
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
        Me.UltraPanel1.ClientArea.Controls.Add(Me.V_DDV)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_Otkazi)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Btn_Print)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.V_Vkupno)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.GRP_BOX)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.V_Prod_vred)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.V_Vred_BezDDV)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.V_Marza)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.t_nab_vred)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.t_marza)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.t_ddv)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.t_prod_vred)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.t_vkupno)
        Me.UltraPanel1.Name = "UltraPanel1"
        '
        'Btn_Snimi
        '
        resources.ApplyResources(Me.Btn_Snimi, "Btn_Snimi")
        Appearance22.Image = My.Resources.Resources.F9_incizo_24
        resources.ApplyResources(Appearance22, "Appearance22")
        Me.Btn_Snimi.Appearance = Appearance22
        Me.Btn_Snimi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        Me.Btn_Snimi.ImageSize = New System.Drawing.Size(24, 24)
        Me.Btn_Snimi.Name = "Btn_Snimi"
        Me.Btn_Snimi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'V_DDV
        '
        resources.ApplyResources(Me.V_DDV, "V_DDV")
        Me.V_DDV.MaskInput = "-nnn,nnn,nnn.nn"
        Me.V_DDV.Name = "V_DDV"
        Me.V_DDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.V_DDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.V_DDV.ReadOnly = True
        Me.V_DDV.TabStop = False
        '
        'btn_Otkazi
        '
        resources.ApplyResources(Me.btn_Otkazi, "btn_Otkazi")
        Appearance23.Image = My.Resources.Resources.Close_24
        resources.ApplyResources(Appearance23, "Appearance23")
        Me.btn_Otkazi.Appearance = Appearance23
        Me.btn_Otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        Me.btn_Otkazi.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_Otkazi.Name = "btn_Otkazi"
        Me.btn_Otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Btn_Print
        '
        resources.ApplyResources(Me.Btn_Print, "Btn_Print")
        Appearance24.Image = My.Resources.Resources.F6_print_24
        resources.ApplyResources(Appearance24, "Appearance24")
        Me.Btn_Print.Appearance = Appearance24
        Me.Btn_Print.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        Me.Btn_Print.ImageSize = New System.Drawing.Size(24, 24)
        Me.Btn_Print.Name = "Btn_Print"
        Me.Btn_Print.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'V_Vkupno
        '
        resources.ApplyResources(Me.V_Vkupno, "V_Vkupno")
        Me.V_Vkupno.MaskInput = "-nnn,nnn,nnn.nn"
        Me.V_Vkupno.Name = "V_Vkupno"
        Me.V_Vkupno.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.V_Vkupno.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.V_Vkupno.ReadOnly = True
        Me.V_Vkupno.TabStop = False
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
        resources.ApplyResources(Appearance30, "Appearance30")
        Me.UltraLabel29.Appearance = Appearance30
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
        resources.ApplyResources(Appearance31, "Appearance31")
        Me.UltraLabel20.Appearance = Appearance31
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
        resources.ApplyResources(Appearance32, "Appearance32")
        Me.UltraLabel19.Appearance = Appearance32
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
        resources.ApplyResources(Appearance33, "Appearance33")
        Me.UltraLabel18.Appearance = Appearance33
        Me.UltraLabel18.Name = "UltraLabel18"
        '
        'UltraLabel17
        '
        resources.ApplyResources(Me.UltraLabel17, "UltraLabel17")
        resources.ApplyResources(Appearance34, "Appearance34")
        Me.UltraLabel17.Appearance = Appearance34
        Me.UltraLabel17.Name = "UltraLabel17"
        '
        'UltraLabel16
        '
        resources.ApplyResources(Me.UltraLabel16, "UltraLabel16")
        resources.ApplyResources(Appearance35, "Appearance35")
        Me.UltraLabel16.Appearance = Appearance35
        Me.UltraLabel16.Name = "UltraLabel16"
        '
        'V_Prod_vred
        '
        resources.ApplyResources(Me.V_Prod_vred, "V_Prod_vred")
        Me.V_Prod_vred.MaskInput = "-nnn,nnn,nnn.nn"
        Me.V_Prod_vred.Name = "V_Prod_vred"
        Me.V_Prod_vred.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.V_Prod_vred.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.V_Prod_vred.ReadOnly = True
        Me.V_Prod_vred.TabStop = False
        '
        'V_Vred_BezDDV
        '
        resources.ApplyResources(Me.V_Vred_BezDDV, "V_Vred_BezDDV")
        Me.V_Vred_BezDDV.MaskInput = "-nnn,nnn,nnn.nn"
        Me.V_Vred_BezDDV.Name = "V_Vred_BezDDV"
        Me.V_Vred_BezDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.V_Vred_BezDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.V_Vred_BezDDV.ReadOnly = True
        Me.V_Vred_BezDDV.TabStop = False
        '
        'V_Marza
        '
        resources.ApplyResources(Me.V_Marza, "V_Marza")
        Me.V_Marza.MaskInput = "-nnn,nnn,nnn.nn"
        Me.V_Marza.Name = "V_Marza"
        Me.V_Marza.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.V_Marza.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.V_Marza.ReadOnly = True
        Me.V_Marza.TabStop = False
        '
        't_nab_vred
        '
        resources.ApplyResources(Me.t_nab_vred, "t_nab_vred")
        resources.ApplyResources(Appearance25, "Appearance25")
        Me.t_nab_vred.Appearance = Appearance25
        Me.t_nab_vred.Name = "t_nab_vred"
        '
        't_marza
        '
        resources.ApplyResources(Me.t_marza, "t_marza")
        resources.ApplyResources(Appearance26, "Appearance26")
        Me.t_marza.Appearance = Appearance26
        Me.t_marza.Name = "t_marza"
        '
        't_ddv
        '
        resources.ApplyResources(Me.t_ddv, "t_ddv")
        resources.ApplyResources(Appearance27, "Appearance27")
        Me.t_ddv.Appearance = Appearance27
        Me.t_ddv.Name = "t_ddv"
        '
        't_prod_vred
        '
        resources.ApplyResources(Me.t_prod_vred, "t_prod_vred")
        resources.ApplyResources(Appearance28, "Appearance28")
        Me.t_prod_vred.Appearance = Appearance28
        Me.t_prod_vred.Name = "t_prod_vred"
        '
        't_vkupno
        '
        resources.ApplyResources(Me.t_vkupno, "t_vkupno")
        resources.ApplyResources(Appearance29, "Appearance29")
        Me.t_vkupno.Appearance = Appearance29
        Me.t_vkupno.Name = "t_vkupno"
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
        resources.ApplyResources(Appearance36, "Appearance36")
        Me.UltraLabel2.Appearance = Appearance36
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
        resources.ApplyResources(Appearance37, "Appearance37")
        Me.UltraLabel3.Appearance = Appearance37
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
        resources.ApplyResources(Appearance38, "Appearance38")
        Me.UltraLabel5.Appearance = Appearance38
        Me.UltraLabel5.Name = "UltraLabel5"
        '
        'UltraLabel1
        '
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        resources.ApplyResources(Appearance39, "Appearance39")
        Me.UltraLabel1.Appearance = Appearance39
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'UltraPanel5
        '
        resources.ApplyResources(Me.UltraPanel5, "UltraPanel5")
        '
        'UltraPanel5.ClientArea
        '
        resources.ApplyResources(Me.UltraPanel5.ClientArea, "UltraPanel5.ClientArea")
        Me.UltraPanel5.ClientArea.Controls.Add(Me.DG)
        Me.UltraPanel5.ClientArea.Controls.Add(Me.DG3)
        Me.UltraPanel5.Name = "UltraPanel5"
        '
        'DG
        '
        resources.ApplyResources(Me.DG, "DG")
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DG.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column13, Me.Column1, Me.Column2, Me.Column12, Me.Column3, Me.Column20, Me.Column28, Me.Column24, Me.Column18, Me.Column25, Me.Column7, Me.Column10, Me.Column26, Me.Column14, Me.Column11, Me.Column22, Me.Column8, Me.Column16, Me.Column17, Me.Column27, Me.art_Barcode})
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG.DefaultCellStyle = DataGridViewCellStyle12
        Me.DG.MultiSelect = False
        Me.DG.Name = "DG"
        Me.DG.RowHeadersVisible = False
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DG.RowsDefaultCellStyle = DataGridViewCellStyle13
        Me.DG.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        '
        'Column13
        '
        Me.Column13.FillWeight = 33.3003!
        resources.ApplyResources(Me.Column13, "Column13")
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        '
        'Column1
        '
        Me.Column1.FillWeight = 43.08253!
        resources.ApplyResources(Me.Column1, "Column1")
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.FillWeight = 52.66116!
        resources.ApplyResources(Me.Column2, "Column2")
        Me.Column2.Name = "Column2"
        '
        'Column12
        '
        resources.ApplyResources(Me.Column12, "Column12")
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        '
        'Column3
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column3.FillWeight = 62.04042!
        resources.ApplyResources(Me.Column3, "Column3")
        Me.Column3.Name = "Column3"
        '
        'Column20
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Column20.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column20.FillWeight = 97.64565!
        resources.ApplyResources(Me.Column20, "Column20")
        Me.Column20.Name = "Column20"
        '
        'Column28
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Column28.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.Column28, "Column28")
        Me.Column28.Name = "Column28"
        '
        'Column24
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.Column24.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.Column24, "Column24")
        Me.Column24.Name = "Column24"
        Me.Column24.ReadOnly = True
        '
        'Column18
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Column18.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column18.FillWeight = 106.0887!
        resources.ApplyResources(Me.Column18, "Column18")
        Me.Column18.Name = "Column18"
        Me.Column18.ReadOnly = True
        '
        'Column25
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.Column25.DefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.Column25, "Column25")
        Me.Column25.Name = "Column25"
        Me.Column25.ReadOnly = True
        '
        'Column7
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column7.FillWeight = 114.356!
        resources.ApplyResources(Me.Column7, "Column7")
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        '
        'Column10
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle9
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
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column14.FillWeight = 130.378!
        resources.ApplyResources(Me.Column14, "Column14")
        Me.Column14.Name = "Column14"
        '
        'Column11
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle11
        Me.Column11.FillWeight = 138.1398!
        resources.ApplyResources(Me.Column11, "Column11")
        Me.Column11.Name = "Column11"
        '
        'Column22
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.Column22.DefaultCellStyle = DataGridViewCellStyle14
        resources.ApplyResources(Me.Column22, "Column22")
        Me.Column22.Name = "Column22"
        Me.Column22.ReadOnly = True
        '
        'Column8
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle17.Format = "N2"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle17
        Me.Column8.FillWeight = 145.74!
        resources.ApplyResources(Me.Column8, "Column8")
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        '
        'Column16
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.Column16.DefaultCellStyle = DataGridViewCellStyle18
        resources.ApplyResources(Me.Column16, "Column16")
        Me.Column16.Name = "Column16"
        Me.Column16.ReadOnly = True
        '
        'Column17
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.Column17.DefaultCellStyle = DataGridViewCellStyle15
        resources.ApplyResources(Me.Column17, "Column17")
        Me.Column17.Name = "Column17"
        Me.Column17.ReadOnly = True
        '
        'Column27
        '
        resources.ApplyResources(Me.Column27, "Column27")
        Me.Column27.Name = "Column27"
        '
        'art_Barcode
        '
        resources.ApplyResources(Me.art_Barcode, "art_Barcode")
        Me.art_Barcode.Name = "art_Barcode"
        '
        'DG3
        '
        resources.ApplyResources(Me.DG3, "DG3")
        Me.DG3.AllowUserToAddRows = False
        Me.DG3.AllowUserToDeleteRows = False
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DG3.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle19
        Me.DG3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.Column5, Me.Column9, Me.Column6})
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG3.DefaultCellStyle = DataGridViewCellStyle22
        Me.DG3.MultiSelect = False
        Me.DG3.Name = "DG3"
        Me.DG3.ReadOnly = True
        Me.DG3.RowHeadersVisible = False
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DG3.RowsDefaultCellStyle = DataGridViewCellStyle23
        Me.DG3.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.FillWeight = 43.08253!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.FillWeight = 52.66116!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N2"
        DataGridViewCellStyle20.NullValue = Nothing
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn7.FillWeight = 62.04042!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn7, "DataGridViewTextBoxColumn7")
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        DataGridViewCellStyle21.NullValue = Nothing
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn8.FillWeight = 71.22449!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn8, "DataGridViewTextBoxColumn8")
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn9, "DataGridViewTextBoxColumn9")
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn10, "DataGridViewTextBoxColumn10")
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'Column5
        '
        resources.ApplyResources(Me.Column5, "Column5")
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column9
        '
        resources.ApplyResources(Me.Column9, "Column9")
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        '
        'Column6
        '
        resources.ApplyResources(Me.Column6, "Column6")
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'UltraPanel4
        '
        resources.ApplyResources(Me.UltraPanel4, "UltraPanel4")
        '
        'UltraPanel4.ClientArea
        '
        resources.ApplyResources(Me.UltraPanel4.ClientArea, "UltraPanel4.ClientArea")
        Me.UltraPanel4.ClientArea.Controls.Add(Me.UltraPanel3)
        Me.UltraPanel4.ClientArea.Controls.Add(Me.DG2)
        Me.UltraPanel4.ClientArea.Controls.Add(Me.UltraLabel4)
        Me.UltraPanel4.Name = "UltraPanel4"
        '
        'UltraPanel3
        '
        resources.ApplyResources(Me.UltraPanel3, "UltraPanel3")
        '
        'UltraPanel3.ClientArea
        '
        resources.ApplyResources(Me.UltraPanel3.ClientArea, "UltraPanel3.ClientArea")
        Me.UltraPanel3.ClientArea.Controls.Add(Me.txt_Nor_Cena)
        Me.UltraPanel3.ClientArea.Controls.Add(Me.UltraLabel7)
        Me.UltraPanel3.Name = "UltraPanel3"
        '
        'txt_Nor_Cena
        '
        resources.ApplyResources(Me.txt_Nor_Cena, "txt_Nor_Cena")
        Me.txt_Nor_Cena.MaskInput = "-nnn,nnn,nnn.nn"
        Me.txt_Nor_Cena.Name = "txt_Nor_Cena"
        Me.txt_Nor_Cena.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Nor_Cena.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Nor_Cena.ReadOnly = True
        Me.txt_Nor_Cena.TabStop = False
        '
        'UltraLabel7
        '
        resources.ApplyResources(Me.UltraLabel7, "UltraLabel7")
        resources.ApplyResources(Appearance40, "Appearance40")
        Me.UltraLabel7.Appearance = Appearance40
        Me.UltraLabel7.Name = "UltraLabel7"
        '
        'DG2
        '
        resources.ApplyResources(Me.DG2, "DG2")
        Me.DG2.AllowUserToAddRows = False
        Me.DG2.AllowUserToDeleteRows = False
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DG2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle24
        Me.DG2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn26, Me.Column4})
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG2.DefaultCellStyle = DataGridViewCellStyle27
        Me.DG2.MultiSelect = False
        Me.DG2.Name = "DG2"
        Me.DG2.ReadOnly = True
        Me.DG2.RowHeadersVisible = False
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DG2.RowsDefaultCellStyle = DataGridViewCellStyle28
        Me.DG2.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.FillWeight = 43.08253!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.FillWeight = 52.66116!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N4"
        DataGridViewCellStyle25.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumn5.FillWeight = 62.04042!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "N2"
        DataGridViewCellStyle26.NullValue = Nothing
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewTextBoxColumn6.FillWeight = 71.22449!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn6, "DataGridViewTextBoxColumn6")
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        resources.ApplyResources(Me.DataGridViewTextBoxColumn26, "DataGridViewTextBoxColumn26")
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'Column4
        '
        resources.ApplyResources(Me.Column4, "Column4")
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'UltraLabel4
        '
        resources.ApplyResources(Me.UltraLabel4, "UltraLabel4")
        resources.ApplyResources(Appearance41, "Appearance41")
        Me.UltraLabel4.Appearance = Appearance41
        Me.UltraLabel4.Name = "UltraLabel4"
        '
        'UltraPanel7
        '
        resources.ApplyResources(Me.UltraPanel7, "UltraPanel7")
        '
        'UltraPanel7.ClientArea
        '
        resources.ApplyResources(Me.UltraPanel7.ClientArea, "UltraPanel7.ClientArea")
        Me.UltraPanel7.ClientArea.Controls.Add(Me.DG4)
        Me.UltraPanel7.ClientArea.Controls.Add(Me.UltraLabel8)
        Me.UltraPanel7.Name = "UltraPanel7"
        '
        'DG4
        '
        resources.ApplyResources(Me.DG4, "DG4")
        Me.DG4.AllowUserToAddRows = False
        Me.DG4.AllowUserToDeleteRows = False
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DG4.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle29
        Me.DG4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.Column19, Me.Column15})
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG4.DefaultCellStyle = DataGridViewCellStyle32
        Me.DG4.MultiSelect = False
        Me.DG4.Name = "DG4"
        Me.DG4.ReadOnly = True
        Me.DG4.RowHeadersVisible = False
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DG4.RowsDefaultCellStyle = DataGridViewCellStyle33
        Me.DG4.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        '
        'UltraLabel8
        '
        resources.ApplyResources(Me.UltraLabel8, "UltraLabel8")
        resources.ApplyResources(Appearance42, "Appearance42")
        Me.UltraLabel8.Appearance = Appearance42
        Me.UltraLabel8.Name = "UltraLabel8"
        '
        'UltraPanel9
        '
        resources.ApplyResources(Me.UltraPanel9, "UltraPanel9")
        '
        'UltraPanel9.ClientArea
        '
        resources.ApplyResources(Me.UltraPanel9.ClientArea, "UltraPanel9.ClientArea")
        Me.UltraPanel9.ClientArea.Controls.Add(Me.UltraPanel11)
        Me.UltraPanel9.ClientArea.Controls.Add(Me.UltraPanel10)
        Me.UltraPanel9.Name = "UltraPanel9"
        '
        'UltraPanel11
        '
        resources.ApplyResources(Me.UltraPanel11, "UltraPanel11")
        '
        'UltraPanel11.ClientArea
        '
        resources.ApplyResources(Me.UltraPanel11.ClientArea, "UltraPanel11.ClientArea")
        Me.UltraPanel11.ClientArea.Controls.Add(Me.UltraPanel7)
        Me.UltraPanel11.Name = "UltraPanel11"
        '
        'UltraPanel10
        '
        resources.ApplyResources(Me.UltraPanel10, "UltraPanel10")
        '
        'UltraPanel10.ClientArea
        '
        resources.ApplyResources(Me.UltraPanel10.ClientArea, "UltraPanel10.ClientArea")
        Me.UltraPanel10.ClientArea.Controls.Add(Me.UltraPanel4)
        Me.UltraPanel10.Name = "UltraPanel10"
        '
        'UltraPanel12
        '
        resources.ApplyResources(Me.UltraPanel12, "UltraPanel12")
        '
        'UltraPanel12.ClientArea
        '
        resources.ApplyResources(Me.UltraPanel12.ClientArea, "UltraPanel12.ClientArea")
        Me.UltraPanel12.ClientArea.Controls.Add(Me.UltraPanel5)
        Me.UltraPanel12.ClientArea.Controls.Add(Me.UltraPanel1)
        Me.UltraPanel12.Name = "UltraPanel12"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.FillWeight = 43.08253!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn11, "DataGridViewTextBoxColumn11")
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.FillWeight = 52.66116!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn12, "DataGridViewTextBoxColumn12")
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.Format = "N4"
        DataGridViewCellStyle30.NullValue = Nothing
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn13.FillWeight = 62.04042!
        resources.ApplyResources(Me.DataGridViewTextBoxColumn13, "DataGridViewTextBoxColumn13")
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'Column19
        '
        resources.ApplyResources(Me.Column19, "Column19")
        Me.Column19.Name = "Column19"
        Me.Column19.ReadOnly = True
        '
        'Column15
        '
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Format = "N2"
        DataGridViewCellStyle31.NullValue = Nothing
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle31
        resources.ApplyResources(Me.Column15, "Column15")
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        '
        'MatEX__Proizvod_Presm_Stavki
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.UltraPanel12)
        Me.Controls.Add(Me.UltraPanel9)
        Me.Controls.Add(Me.UltraPanel2)
        Me.Name = "MatEX__Proizvod_Presm_Stavki"
        Me.ShowIcon = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.PerformLayout()
        Me.UltraPanel1.ResumeLayout(False)
        CType(Me.V_DDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_Vkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GRP_BOX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GRP_BOX.ResumeLayout(False)
        Me.GRP_BOX.PerformLayout()
        CType(Me.A_IznosDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.a_CenaBezDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_Rabat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_Cena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.A_CenaSoDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_Prod_vred, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_Vred_BezDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_Marza, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraPanel2.ClientArea.ResumeLayout(False)
        Me.UltraPanel2.ClientArea.PerformLayout()
        Me.UltraPanel2.ResumeLayout(False)
        CType(Me.txt_Pr1_Emri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_PR1_konto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Br_Kalk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Data, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraPanel5.ClientArea.ResumeLayout(False)
        Me.UltraPanel5.ResumeLayout(False)
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraPanel4.ClientArea.ResumeLayout(False)
        Me.UltraPanel4.ResumeLayout(False)
        Me.UltraPanel3.ClientArea.ResumeLayout(False)
        Me.UltraPanel3.ClientArea.PerformLayout()
        Me.UltraPanel3.ResumeLayout(False)
        CType(Me.txt_Nor_Cena, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraPanel7.ClientArea.ResumeLayout(False)
        Me.UltraPanel7.ResumeLayout(False)
        CType(Me.DG4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraPanel9.ClientArea.ResumeLayout(False)
        Me.UltraPanel9.ResumeLayout(False)
        Me.UltraPanel11.ClientArea.ResumeLayout(False)
        Me.UltraPanel11.ResumeLayout(False)
        Me.UltraPanel10.ClientArea.ResumeLayout(False)
        Me.UltraPanel10.ResumeLayout(False)
        Me.UltraPanel12.ClientArea.ResumeLayout(False)
        Me.UltraPanel12.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
