<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mat_Vlezni_Priemnici_Par
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mat_Vlezni_Priemnici_Par))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton1 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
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
        Dim EditorButton2 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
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
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton3 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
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
        Dim EditorButton4 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton5 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton6 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim EditorButton7 As Infragistics.Win.UltraWinEditors.EditorButton = New Infragistics.Win.UltraWinEditors.EditorButton()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.btn_otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Dobavuvac = New Infragistics.Win.Misc.UltraButton()
        Me.btn_Kamata = New Infragistics.Win.Misc.UltraButton()
        Me.txt_kamata = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.btn_prodolzi = New Infragistics.Win.Misc.UltraButton()
        Me.txt_Nab_VredBezDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.cmb_Kamata = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Osn_18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Pren_DDV18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Osn_5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Pren_DDV_5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_rokplacanje = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_IznosFaktura = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.cmb_data = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.txt_fakturabr = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.cmb_Dobavuvac = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.cmb_vrsta_Dok = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.cmb_usluga = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel22 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.btn_stavki = New Infragistics.Win.Misc.UltraButton()
        Me.UltraGroupBox2 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.cmb_transport = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.txt_transport_brdok = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel23 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraButton4 = New Infragistics.Win.Misc.UltraButton()
        Me.txt_Transport_DDV18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel24 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Transport_DDV5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_osig_brfakture = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Osig_Iznos_DDV18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_transport_Iznos = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Osig_Iznos_DDV5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.cmb_osiguruvanje = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.txt_Osig_Iznos = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_drugo_brdok = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_drugo_iznos_DDV18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraButton7 = New Infragistics.Win.Misc.UltraButton()
        Me.txt_drugo_iznos_DDV5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_TrosociVkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_drugo_iznos = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraButton9 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel25 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_Drugo = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_BrDok = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lbl6695 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_6695 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lbl66918 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_66918 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.lbl669vk = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_669vk = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.chk_dob = New System.Windows.Forms.CheckBox()
        Me.cmb_Analitika = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel30 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_datado = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.chk_Plateno_Kesh = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.UltraLabel33 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel34 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Osn_0 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_6690 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel35 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel36 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel37 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel38 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_66910 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Pren_DDV_10 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_Osn_10 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_kontrola = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.cmb_marza = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel31 = New Infragistics.Win.Misc.UltraLabel()
        CType(Me.txt_kamata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Nab_VredBezDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.cmb_Kamata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Osn_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Pren_DDV18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Osn_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Pren_DDV_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_rokplacanje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_IznosFaktura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_fakturabr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Dobavuvac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_vrsta_Dok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_usluga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox2.SuspendLayout()
        CType(Me.cmb_transport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_transport_brdok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Transport_DDV18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Transport_DDV5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_osig_brfakture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Osig_Iznos_DDV18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_transport_Iznos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Osig_Iznos_DDV5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_osiguruvanje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Osig_Iznos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_drugo_brdok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_drugo_iznos_DDV18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_drugo_iznos_DDV5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_TrosociVkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_drugo_iznos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Drugo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_BrDok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_6695, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_66918, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_669vk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Analitika, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_datado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_Plateno_Kesh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Osn_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_6690, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_66910, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Pren_DDV_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Osn_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_kontrola, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_marza, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_otkazi
        '
        Appearance1.Image = Global.Jalvelix.My.Resources.Resources.Close_24
        Me.btn_otkazi.Appearance = Appearance1
        Me.btn_otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        resources.ApplyResources(Me.btn_otkazi, "btn_otkazi")
        Me.btn_otkazi.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_otkazi.Name = "btn_otkazi"
        Me.btn_otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_Dobavuvac
        '
        Me.btn_Dobavuvac.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        resources.ApplyResources(Me.btn_Dobavuvac, "btn_Dobavuvac")
        Me.btn_Dobavuvac.Name = "btn_Dobavuvac"
        Me.btn_Dobavuvac.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_Kamata
        '
        Me.btn_Kamata.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        resources.ApplyResources(Me.btn_Kamata, "btn_Kamata")
        Me.btn_Kamata.Name = "btn_Kamata"
        Me.btn_Kamata.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txt_kamata
        '
        resources.ApplyResources(Me.txt_kamata, "txt_kamata")
        Me.txt_kamata.FormatString = ""
        Me.txt_kamata.MaskInput = "-nnn,nnn,nnn"
        Me.txt_kamata.Name = "txt_kamata"
        Me.txt_kamata.Nullable = True
        Me.txt_kamata.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_kamata.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'btn_prodolzi
        '
        Appearance2.Image = Global.Jalvelix.My.Resources.Resources.F9_incizo_24
        Me.btn_prodolzi.Appearance = Appearance2
        Me.btn_prodolzi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        resources.ApplyResources(Me.btn_prodolzi, "btn_prodolzi")
        Me.btn_prodolzi.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_prodolzi.Name = "btn_prodolzi"
        Me.btn_prodolzi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txt_Nab_VredBezDDV
        '
        Me.txt_Nab_VredBezDDV.FormatString = ""
        resources.ApplyResources(Me.txt_Nab_VredBezDDV, "txt_Nab_VredBezDDV")
        Me.txt_Nab_VredBezDDV.MaskInput = "-nnn,nnn,nnn"
        Me.txt_Nab_VredBezDDV.Name = "txt_Nab_VredBezDDV"
        Me.txt_Nab_VredBezDDV.Nullable = True
        Me.txt_Nab_VredBezDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Nab_VredBezDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Nab_VredBezDDV.ReadOnly = True
        Me.txt_Nab_VredBezDDV.TabStop = False
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Controls.Add(Me.btn_Kamata)
        Me.UltraGroupBox1.Controls.Add(Me.txt_kamata)
        Me.UltraGroupBox1.Controls.Add(Me.cmb_Kamata)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel12)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel2)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel1)
        resources.ApplyResources(Me.UltraGroupBox1, "UltraGroupBox1")
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        '
        'cmb_Kamata
        '
        EditorButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        resources.ApplyResources(EditorButton1, "EditorButton1")
        Me.cmb_Kamata.ButtonsRight.Add(EditorButton1)
        Appearance3.BackColor = System.Drawing.SystemColors.Window
        Appearance3.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_Kamata.DisplayLayout.Appearance = Appearance3
        Me.cmb_Kamata.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_Kamata.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance4.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance4.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Kamata.DisplayLayout.GroupByBox.Appearance = Appearance4
        Appearance5.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Kamata.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance5
        Me.cmb_Kamata.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance6.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance6.BackColor2 = System.Drawing.SystemColors.Control
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance6.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Kamata.DisplayLayout.GroupByBox.PromptAppearance = Appearance6
        Me.cmb_Kamata.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_Kamata.DisplayLayout.MaxRowScrollRegions = 1
        Appearance7.BackColor = System.Drawing.SystemColors.Window
        Appearance7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_Kamata.DisplayLayout.Override.ActiveCellAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.SystemColors.Highlight
        Appearance8.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_Kamata.DisplayLayout.Override.ActiveRowAppearance = Appearance8
        Me.cmb_Kamata.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_Kamata.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_Kamata.DisplayLayout.Override.CardAreaAppearance = Appearance9
        Appearance10.BorderColor = System.Drawing.Color.Silver
        Appearance10.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_Kamata.DisplayLayout.Override.CellAppearance = Appearance10
        Me.cmb_Kamata.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_Kamata.DisplayLayout.Override.CellPadding = 0
        Appearance11.BackColor = System.Drawing.SystemColors.Control
        Appearance11.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance11.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance11.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Kamata.DisplayLayout.Override.GroupByRowAppearance = Appearance11
        resources.ApplyResources(Appearance12, "Appearance12")
        Me.cmb_Kamata.DisplayLayout.Override.HeaderAppearance = Appearance12
        Me.cmb_Kamata.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.cmb_Kamata.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance13.BackColor = System.Drawing.SystemColors.Window
        Appearance13.BorderColor = System.Drawing.Color.Silver
        Me.cmb_Kamata.DisplayLayout.Override.RowAppearance = Appearance13
        Me.cmb_Kamata.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_Kamata.DisplayLayout.Override.TemplateAddRowAppearance = Appearance14
        Me.cmb_Kamata.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_Kamata.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_Kamata.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_Kamata, "cmb_Kamata")
        Me.cmb_Kamata.Name = "cmb_Kamata"
        '
        'UltraLabel12
        '
        resources.ApplyResources(Me.UltraLabel12, "UltraLabel12")
        Me.UltraLabel12.Name = "UltraLabel12"
        '
        'UltraLabel2
        '
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        'UltraLabel1
        '
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'txt_Osn_18
        '
        Me.txt_Osn_18.FormatString = ""
        resources.ApplyResources(Me.txt_Osn_18, "txt_Osn_18")
        Me.txt_Osn_18.MaskInput = "-nnn,nnn,nnn"
        Me.txt_Osn_18.Name = "txt_Osn_18"
        Me.txt_Osn_18.Nullable = True
        Me.txt_Osn_18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Osn_18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_Pren_DDV18
        '
        Me.txt_Pren_DDV18.FormatString = ""
        resources.ApplyResources(Me.txt_Pren_DDV18, "txt_Pren_DDV18")
        Me.txt_Pren_DDV18.MaskInput = "-nnn,nnn,nnn"
        Me.txt_Pren_DDV18.Name = "txt_Pren_DDV18"
        Me.txt_Pren_DDV18.Nullable = True
        Me.txt_Pren_DDV18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Pren_DDV18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_Osn_5
        '
        Me.txt_Osn_5.FormatString = ""
        resources.ApplyResources(Me.txt_Osn_5, "txt_Osn_5")
        Me.txt_Osn_5.MaskInput = "-nnn,nnn,nnn"
        Me.txt_Osn_5.Name = "txt_Osn_5"
        Me.txt_Osn_5.Nullable = True
        Me.txt_Osn_5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Osn_5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_Pren_DDV_5
        '
        Me.txt_Pren_DDV_5.FormatString = ""
        resources.ApplyResources(Me.txt_Pren_DDV_5, "txt_Pren_DDV_5")
        Me.txt_Pren_DDV_5.MaskInput = "-nnn,nnn,nnn"
        Me.txt_Pren_DDV_5.Name = "txt_Pren_DDV_5"
        Me.txt_Pren_DDV_5.Nullable = True
        Me.txt_Pren_DDV_5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Pren_DDV_5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_rokplacanje
        '
        Me.txt_rokplacanje.AlwaysInEditMode = True
        Me.txt_rokplacanje.FormatString = ""
        resources.ApplyResources(Me.txt_rokplacanje, "txt_rokplacanje")
        Me.txt_rokplacanje.MaskInput = "nnn"
        Me.txt_rokplacanje.Name = "txt_rokplacanje"
        Me.txt_rokplacanje.Nullable = True
        Me.txt_rokplacanje.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_rokplacanje.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_IznosFaktura
        '
        Me.txt_IznosFaktura.FormatString = ""
        resources.ApplyResources(Me.txt_IznosFaktura, "txt_IznosFaktura")
        Me.txt_IznosFaktura.MaskInput = "-nnn,nnn,nnn"
        Me.txt_IznosFaktura.Name = "txt_IznosFaktura"
        Me.txt_IznosFaktura.Nullable = True
        Me.txt_IznosFaktura.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_IznosFaktura.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'cmb_data
        '
        Me.cmb_data.DateTime = New Date(2014, 2, 23, 0, 0, 0, 0)
        resources.ApplyResources(Me.cmb_data, "cmb_data")
        Me.cmb_data.MaskInput = "{date}"
        Me.cmb_data.Name = "cmb_data"
        Me.cmb_data.Value = New Date(2014, 2, 23, 0, 0, 0, 0)
        '
        'txt_fakturabr
        '
        resources.ApplyResources(Me.txt_fakturabr, "txt_fakturabr")
        Me.txt_fakturabr.Name = "txt_fakturabr"
        '
        'cmb_Dobavuvac
        '
        EditorButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        resources.ApplyResources(EditorButton2, "EditorButton2")
        Me.cmb_Dobavuvac.ButtonsRight.Add(EditorButton2)
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Appearance15.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_Dobavuvac.DisplayLayout.Appearance = Appearance15
        Me.cmb_Dobavuvac.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_Dobavuvac.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance16.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance16.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance16.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Dobavuvac.DisplayLayout.GroupByBox.Appearance = Appearance16
        Appearance17.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Dobavuvac.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance17
        Me.cmb_Dobavuvac.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance18.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance18.BackColor2 = System.Drawing.SystemColors.Control
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance18.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Dobavuvac.DisplayLayout.GroupByBox.PromptAppearance = Appearance18
        Me.cmb_Dobavuvac.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_Dobavuvac.DisplayLayout.MaxRowScrollRegions = 1
        Appearance19.BackColor = System.Drawing.SystemColors.Window
        Appearance19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_Dobavuvac.DisplayLayout.Override.ActiveCellAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.SystemColors.Highlight
        Appearance20.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_Dobavuvac.DisplayLayout.Override.ActiveRowAppearance = Appearance20
        Me.cmb_Dobavuvac.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_Dobavuvac.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance21.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_Dobavuvac.DisplayLayout.Override.CardAreaAppearance = Appearance21
        Appearance22.BorderColor = System.Drawing.Color.Silver
        Appearance22.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_Dobavuvac.DisplayLayout.Override.CellAppearance = Appearance22
        Me.cmb_Dobavuvac.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_Dobavuvac.DisplayLayout.Override.CellPadding = 0
        Appearance23.BackColor = System.Drawing.SystemColors.Control
        Appearance23.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance23.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance23.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance23.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Dobavuvac.DisplayLayout.Override.GroupByRowAppearance = Appearance23
        resources.ApplyResources(Appearance24, "Appearance24")
        Me.cmb_Dobavuvac.DisplayLayout.Override.HeaderAppearance = Appearance24
        Me.cmb_Dobavuvac.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.cmb_Dobavuvac.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance25.BackColor = System.Drawing.SystemColors.Window
        Appearance25.BorderColor = System.Drawing.Color.Silver
        Me.cmb_Dobavuvac.DisplayLayout.Override.RowAppearance = Appearance25
        Me.cmb_Dobavuvac.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance26.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_Dobavuvac.DisplayLayout.Override.TemplateAddRowAppearance = Appearance26
        Me.cmb_Dobavuvac.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_Dobavuvac.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_Dobavuvac.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_Dobavuvac, "cmb_Dobavuvac")
        Me.cmb_Dobavuvac.Name = "cmb_Dobavuvac"
        '
        'cmb_vrsta_Dok
        '
        Appearance27.BackColor = System.Drawing.SystemColors.Window
        Appearance27.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_vrsta_Dok.DisplayLayout.Appearance = Appearance27
        Me.cmb_vrsta_Dok.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_vrsta_Dok.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance28.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance28.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance28.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_vrsta_Dok.DisplayLayout.GroupByBox.Appearance = Appearance28
        Appearance29.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_vrsta_Dok.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance29
        Me.cmb_vrsta_Dok.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance30.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance30.BackColor2 = System.Drawing.SystemColors.Control
        Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance30.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_vrsta_Dok.DisplayLayout.GroupByBox.PromptAppearance = Appearance30
        Me.cmb_vrsta_Dok.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_vrsta_Dok.DisplayLayout.MaxRowScrollRegions = 1
        Appearance31.BackColor = System.Drawing.SystemColors.Window
        Appearance31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_vrsta_Dok.DisplayLayout.Override.ActiveCellAppearance = Appearance31
        Appearance32.BackColor = System.Drawing.SystemColors.Highlight
        Appearance32.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_vrsta_Dok.DisplayLayout.Override.ActiveRowAppearance = Appearance32
        Me.cmb_vrsta_Dok.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_vrsta_Dok.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance33.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_vrsta_Dok.DisplayLayout.Override.CardAreaAppearance = Appearance33
        Appearance34.BorderColor = System.Drawing.Color.Silver
        Appearance34.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_vrsta_Dok.DisplayLayout.Override.CellAppearance = Appearance34
        Me.cmb_vrsta_Dok.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_vrsta_Dok.DisplayLayout.Override.CellPadding = 0
        Appearance35.BackColor = System.Drawing.SystemColors.Control
        Appearance35.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance35.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance35.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance35.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_vrsta_Dok.DisplayLayout.Override.GroupByRowAppearance = Appearance35
        resources.ApplyResources(Appearance36, "Appearance36")
        Me.cmb_vrsta_Dok.DisplayLayout.Override.HeaderAppearance = Appearance36
        Me.cmb_vrsta_Dok.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.cmb_vrsta_Dok.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance37.BackColor = System.Drawing.SystemColors.Window
        Appearance37.BorderColor = System.Drawing.Color.Silver
        Me.cmb_vrsta_Dok.DisplayLayout.Override.RowAppearance = Appearance37
        Me.cmb_vrsta_Dok.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance38.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_vrsta_Dok.DisplayLayout.Override.TemplateAddRowAppearance = Appearance38
        Me.cmb_vrsta_Dok.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_vrsta_Dok.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_vrsta_Dok.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_vrsta_Dok, "cmb_vrsta_Dok")
        Me.cmb_vrsta_Dok.Name = "cmb_vrsta_Dok"
        '
        'cmb_usluga
        '
        EditorButton3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        resources.ApplyResources(EditorButton3, "EditorButton3")
        Me.cmb_usluga.ButtonsRight.Add(EditorButton3)
        Appearance39.BackColor = System.Drawing.SystemColors.Window
        Appearance39.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_usluga.DisplayLayout.Appearance = Appearance39
        Me.cmb_usluga.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_usluga.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance40.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance40.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance40.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance40.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_usluga.DisplayLayout.GroupByBox.Appearance = Appearance40
        Appearance41.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_usluga.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance41
        Me.cmb_usluga.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance42.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance42.BackColor2 = System.Drawing.SystemColors.Control
        Appearance42.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance42.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_usluga.DisplayLayout.GroupByBox.PromptAppearance = Appearance42
        Me.cmb_usluga.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_usluga.DisplayLayout.MaxRowScrollRegions = 1
        Appearance43.BackColor = System.Drawing.SystemColors.Window
        Appearance43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_usluga.DisplayLayout.Override.ActiveCellAppearance = Appearance43
        Appearance44.BackColor = System.Drawing.SystemColors.Highlight
        Appearance44.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_usluga.DisplayLayout.Override.ActiveRowAppearance = Appearance44
        Me.cmb_usluga.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_usluga.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance45.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_usluga.DisplayLayout.Override.CardAreaAppearance = Appearance45
        Appearance46.BorderColor = System.Drawing.Color.Silver
        Appearance46.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_usluga.DisplayLayout.Override.CellAppearance = Appearance46
        Me.cmb_usluga.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_usluga.DisplayLayout.Override.CellPadding = 0
        Appearance47.BackColor = System.Drawing.SystemColors.Control
        Appearance47.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance47.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance47.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_usluga.DisplayLayout.Override.GroupByRowAppearance = Appearance47
        resources.ApplyResources(Appearance48, "Appearance48")
        Me.cmb_usluga.DisplayLayout.Override.HeaderAppearance = Appearance48
        Me.cmb_usluga.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.cmb_usluga.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance49.BackColor = System.Drawing.SystemColors.Window
        Appearance49.BorderColor = System.Drawing.Color.Silver
        Me.cmb_usluga.DisplayLayout.Override.RowAppearance = Appearance49
        Me.cmb_usluga.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance50.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_usluga.DisplayLayout.Override.TemplateAddRowAppearance = Appearance50
        Me.cmb_usluga.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_usluga.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_usluga.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_usluga, "cmb_usluga")
        Me.cmb_usluga.Name = "cmb_usluga"
        '
        'UltraLabel11
        '
        resources.ApplyResources(Me.UltraLabel11, "UltraLabel11")
        Me.UltraLabel11.Name = "UltraLabel11"
        '
        'UltraLabel17
        '
        resources.ApplyResources(Me.UltraLabel17, "UltraLabel17")
        Me.UltraLabel17.Name = "UltraLabel17"
        '
        'UltraLabel10
        '
        resources.ApplyResources(Me.UltraLabel10, "UltraLabel10")
        Me.UltraLabel10.Name = "UltraLabel10"
        '
        'UltraLabel16
        '
        resources.ApplyResources(Me.UltraLabel16, "UltraLabel16")
        Me.UltraLabel16.Name = "UltraLabel16"
        '
        'UltraLabel13
        '
        resources.ApplyResources(Me.UltraLabel13, "UltraLabel13")
        Me.UltraLabel13.Name = "UltraLabel13"
        '
        'UltraLabel21
        '
        resources.ApplyResources(Me.UltraLabel21, "UltraLabel21")
        Me.UltraLabel21.Name = "UltraLabel21"
        '
        'UltraLabel15
        '
        resources.ApplyResources(Me.UltraLabel15, "UltraLabel15")
        Me.UltraLabel15.Name = "UltraLabel15"
        '
        'UltraLabel9
        '
        resources.ApplyResources(Me.UltraLabel9, "UltraLabel9")
        Me.UltraLabel9.Name = "UltraLabel9"
        '
        'UltraLabel8
        '
        resources.ApplyResources(Me.UltraLabel8, "UltraLabel8")
        Me.UltraLabel8.Name = "UltraLabel8"
        '
        'UltraLabel14
        '
        resources.ApplyResources(Me.UltraLabel14, "UltraLabel14")
        Me.UltraLabel14.Name = "UltraLabel14"
        '
        'UltraLabel7
        '
        resources.ApplyResources(Me.UltraLabel7, "UltraLabel7")
        Me.UltraLabel7.Name = "UltraLabel7"
        '
        'UltraLabel5
        '
        resources.ApplyResources(Me.UltraLabel5, "UltraLabel5")
        Me.UltraLabel5.Name = "UltraLabel5"
        '
        'UltraLabel6
        '
        resources.ApplyResources(Me.UltraLabel6, "UltraLabel6")
        Me.UltraLabel6.Name = "UltraLabel6"
        '
        'UltraLabel4
        '
        resources.ApplyResources(Me.UltraLabel4, "UltraLabel4")
        Me.UltraLabel4.Name = "UltraLabel4"
        '
        'UltraLabel22
        '
        resources.ApplyResources(Me.UltraLabel22, "UltraLabel22")
        Me.UltraLabel22.Name = "UltraLabel22"
        '
        'UltraLabel3
        '
        resources.ApplyResources(Me.UltraLabel3, "UltraLabel3")
        Me.UltraLabel3.Name = "UltraLabel3"
        '
        'btn_stavki
        '
        Appearance51.Image = Global.Jalvelix.My.Resources.Resources._32_invoice
        Me.btn_stavki.Appearance = Appearance51
        Me.btn_stavki.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        resources.ApplyResources(Me.btn_stavki, "btn_stavki")
        Me.btn_stavki.ImageSize = New System.Drawing.Size(24, 24)
        Me.btn_stavki.Name = "btn_stavki"
        Me.btn_stavki.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraGroupBox2
        '
        Me.UltraGroupBox2.Controls.Add(Me.cmb_transport)
        Me.UltraGroupBox2.Controls.Add(Me.txt_transport_brdok)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel28)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel27)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel18)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel19)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel20)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel23)
        Me.UltraGroupBox2.Controls.Add(Me.UltraButton4)
        Me.UltraGroupBox2.Controls.Add(Me.txt_Transport_DDV18)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel24)
        Me.UltraGroupBox2.Controls.Add(Me.txt_Transport_DDV5)
        Me.UltraGroupBox2.Controls.Add(Me.txt_osig_brfakture)
        Me.UltraGroupBox2.Controls.Add(Me.txt_Osig_Iznos_DDV18)
        Me.UltraGroupBox2.Controls.Add(Me.txt_transport_Iznos)
        Me.UltraGroupBox2.Controls.Add(Me.txt_Osig_Iznos_DDV5)
        Me.UltraGroupBox2.Controls.Add(Me.cmb_osiguruvanje)
        Me.UltraGroupBox2.Controls.Add(Me.txt_Osig_Iznos)
        Me.UltraGroupBox2.Controls.Add(Me.txt_drugo_brdok)
        Me.UltraGroupBox2.Controls.Add(Me.txt_drugo_iznos_DDV18)
        Me.UltraGroupBox2.Controls.Add(Me.UltraButton7)
        Me.UltraGroupBox2.Controls.Add(Me.txt_drugo_iznos_DDV5)
        Me.UltraGroupBox2.Controls.Add(Me.txt_TrosociVkupno)
        Me.UltraGroupBox2.Controls.Add(Me.txt_drugo_iznos)
        Me.UltraGroupBox2.Controls.Add(Me.UltraButton9)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel25)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel26)
        Me.UltraGroupBox2.Controls.Add(Me.cmb_Drugo)
        resources.ApplyResources(Me.UltraGroupBox2, "UltraGroupBox2")
        Me.UltraGroupBox2.Name = "UltraGroupBox2"
        '
        'cmb_transport
        '
        EditorButton4.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        resources.ApplyResources(EditorButton4, "EditorButton4")
        Me.cmb_transport.ButtonsRight.Add(EditorButton4)
        Appearance52.BackColor = System.Drawing.SystemColors.Window
        Appearance52.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_transport.DisplayLayout.Appearance = Appearance52
        Me.cmb_transport.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_transport.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance53.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance53.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance53.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance53.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_transport.DisplayLayout.GroupByBox.Appearance = Appearance53
        Appearance54.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_transport.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance54
        Me.cmb_transport.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance55.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance55.BackColor2 = System.Drawing.SystemColors.Control
        Appearance55.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance55.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_transport.DisplayLayout.GroupByBox.PromptAppearance = Appearance55
        Me.cmb_transport.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_transport.DisplayLayout.MaxRowScrollRegions = 1
        Appearance56.BackColor = System.Drawing.SystemColors.Window
        Appearance56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_transport.DisplayLayout.Override.ActiveCellAppearance = Appearance56
        Appearance57.BackColor = System.Drawing.SystemColors.Highlight
        Appearance57.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_transport.DisplayLayout.Override.ActiveRowAppearance = Appearance57
        Me.cmb_transport.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_transport.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance58.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_transport.DisplayLayout.Override.CardAreaAppearance = Appearance58
        Appearance59.BorderColor = System.Drawing.Color.Silver
        Appearance59.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_transport.DisplayLayout.Override.CellAppearance = Appearance59
        Me.cmb_transport.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_transport.DisplayLayout.Override.CellPadding = 0
        Appearance60.BackColor = System.Drawing.SystemColors.Control
        Appearance60.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance60.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance60.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance60.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance60, "Appearance60")
        Me.cmb_transport.DisplayLayout.Override.GroupByRowAppearance = Appearance60
        Me.cmb_transport.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.cmb_transport.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance61.BackColor = System.Drawing.SystemColors.Window
        Appearance61.BorderColor = System.Drawing.Color.Silver
        Me.cmb_transport.DisplayLayout.Override.RowAppearance = Appearance61
        Me.cmb_transport.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance62.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_transport.DisplayLayout.Override.TemplateAddRowAppearance = Appearance62
        Me.cmb_transport.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_transport.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_transport.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_transport, "cmb_transport")
        Me.cmb_transport.Name = "cmb_transport"
        '
        'txt_transport_brdok
        '
        resources.ApplyResources(Me.txt_transport_brdok, "txt_transport_brdok")
        Me.txt_transport_brdok.Name = "txt_transport_brdok"
        '
        'UltraLabel28
        '
        resources.ApplyResources(Me.UltraLabel28, "UltraLabel28")
        Me.UltraLabel28.Name = "UltraLabel28"
        '
        'UltraLabel27
        '
        resources.ApplyResources(Me.UltraLabel27, "UltraLabel27")
        Me.UltraLabel27.Name = "UltraLabel27"
        '
        'UltraLabel18
        '
        resources.ApplyResources(Me.UltraLabel18, "UltraLabel18")
        Me.UltraLabel18.Name = "UltraLabel18"
        '
        'UltraLabel19
        '
        resources.ApplyResources(Me.UltraLabel19, "UltraLabel19")
        Me.UltraLabel19.Name = "UltraLabel19"
        '
        'UltraLabel20
        '
        resources.ApplyResources(Me.UltraLabel20, "UltraLabel20")
        Me.UltraLabel20.Name = "UltraLabel20"
        '
        'UltraLabel23
        '
        resources.ApplyResources(Me.UltraLabel23, "UltraLabel23")
        Me.UltraLabel23.Name = "UltraLabel23"
        '
        'UltraButton4
        '
        Me.UltraButton4.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        resources.ApplyResources(Me.UltraButton4, "UltraButton4")
        Me.UltraButton4.Name = "UltraButton4"
        Me.UltraButton4.TabStop = False
        Me.UltraButton4.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txt_Transport_DDV18
        '
        resources.ApplyResources(Me.txt_Transport_DDV18, "txt_Transport_DDV18")
        Me.txt_Transport_DDV18.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.txt_Transport_DDV18.Name = "txt_Transport_DDV18"
        Me.txt_Transport_DDV18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Transport_DDV18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel24
        '
        resources.ApplyResources(Me.UltraLabel24, "UltraLabel24")
        Me.UltraLabel24.Name = "UltraLabel24"
        '
        'txt_Transport_DDV5
        '
        resources.ApplyResources(Me.txt_Transport_DDV5, "txt_Transport_DDV5")
        Me.txt_Transport_DDV5.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.txt_Transport_DDV5.Name = "txt_Transport_DDV5"
        Me.txt_Transport_DDV5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Transport_DDV5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_osig_brfakture
        '
        resources.ApplyResources(Me.txt_osig_brfakture, "txt_osig_brfakture")
        Me.txt_osig_brfakture.Name = "txt_osig_brfakture"
        '
        'txt_Osig_Iznos_DDV18
        '
        resources.ApplyResources(Me.txt_Osig_Iznos_DDV18, "txt_Osig_Iznos_DDV18")
        Me.txt_Osig_Iznos_DDV18.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.txt_Osig_Iznos_DDV18.Name = "txt_Osig_Iznos_DDV18"
        Me.txt_Osig_Iznos_DDV18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Osig_Iznos_DDV18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_transport_Iznos
        '
        resources.ApplyResources(Me.txt_transport_Iznos, "txt_transport_Iznos")
        Me.txt_transport_Iznos.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.txt_transport_Iznos.Name = "txt_transport_Iznos"
        Me.txt_transport_Iznos.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_transport_Iznos.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_Osig_Iznos_DDV5
        '
        resources.ApplyResources(Me.txt_Osig_Iznos_DDV5, "txt_Osig_Iznos_DDV5")
        Me.txt_Osig_Iznos_DDV5.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.txt_Osig_Iznos_DDV5.Name = "txt_Osig_Iznos_DDV5"
        Me.txt_Osig_Iznos_DDV5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Osig_Iznos_DDV5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'cmb_osiguruvanje
        '
        EditorButton5.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        resources.ApplyResources(EditorButton5, "EditorButton5")
        Me.cmb_osiguruvanje.ButtonsRight.Add(EditorButton5)
        Appearance63.BackColor = System.Drawing.SystemColors.Window
        Appearance63.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_osiguruvanje.DisplayLayout.Appearance = Appearance63
        Me.cmb_osiguruvanje.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_osiguruvanje.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance64.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance64.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance64.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance64.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_osiguruvanje.DisplayLayout.GroupByBox.Appearance = Appearance64
        Appearance65.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_osiguruvanje.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance65
        Me.cmb_osiguruvanje.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance66.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance66.BackColor2 = System.Drawing.SystemColors.Control
        Appearance66.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance66.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_osiguruvanje.DisplayLayout.GroupByBox.PromptAppearance = Appearance66
        Me.cmb_osiguruvanje.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_osiguruvanje.DisplayLayout.MaxRowScrollRegions = 1
        Appearance67.BackColor = System.Drawing.SystemColors.Window
        Appearance67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_osiguruvanje.DisplayLayout.Override.ActiveCellAppearance = Appearance67
        Appearance68.BackColor = System.Drawing.SystemColors.Highlight
        Appearance68.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_osiguruvanje.DisplayLayout.Override.ActiveRowAppearance = Appearance68
        Me.cmb_osiguruvanje.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_osiguruvanje.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance69.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_osiguruvanje.DisplayLayout.Override.CardAreaAppearance = Appearance69
        Appearance70.BorderColor = System.Drawing.Color.Silver
        Appearance70.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_osiguruvanje.DisplayLayout.Override.CellAppearance = Appearance70
        Me.cmb_osiguruvanje.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_osiguruvanje.DisplayLayout.Override.CellPadding = 0
        Appearance71.BackColor = System.Drawing.SystemColors.Control
        Appearance71.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance71.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance71.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance71.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance71, "Appearance71")
        Me.cmb_osiguruvanje.DisplayLayout.Override.GroupByRowAppearance = Appearance71
        Me.cmb_osiguruvanje.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.cmb_osiguruvanje.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance72.BackColor = System.Drawing.SystemColors.Window
        Appearance72.BorderColor = System.Drawing.Color.Silver
        Me.cmb_osiguruvanje.DisplayLayout.Override.RowAppearance = Appearance72
        Me.cmb_osiguruvanje.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance73.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_osiguruvanje.DisplayLayout.Override.TemplateAddRowAppearance = Appearance73
        Me.cmb_osiguruvanje.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_osiguruvanje.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_osiguruvanje.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_osiguruvanje, "cmb_osiguruvanje")
        Me.cmb_osiguruvanje.Name = "cmb_osiguruvanje"
        '
        'txt_Osig_Iznos
        '
        resources.ApplyResources(Me.txt_Osig_Iznos, "txt_Osig_Iznos")
        Me.txt_Osig_Iznos.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.txt_Osig_Iznos.Name = "txt_Osig_Iznos"
        Me.txt_Osig_Iznos.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Osig_Iznos.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_drugo_brdok
        '
        resources.ApplyResources(Me.txt_drugo_brdok, "txt_drugo_brdok")
        Me.txt_drugo_brdok.Name = "txt_drugo_brdok"
        '
        'txt_drugo_iznos_DDV18
        '
        resources.ApplyResources(Me.txt_drugo_iznos_DDV18, "txt_drugo_iznos_DDV18")
        Me.txt_drugo_iznos_DDV18.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.txt_drugo_iznos_DDV18.Name = "txt_drugo_iznos_DDV18"
        Me.txt_drugo_iznos_DDV18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_drugo_iznos_DDV18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraButton7
        '
        Me.UltraButton7.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        resources.ApplyResources(Me.UltraButton7, "UltraButton7")
        Me.UltraButton7.Name = "UltraButton7"
        Me.UltraButton7.TabStop = False
        Me.UltraButton7.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txt_drugo_iznos_DDV5
        '
        resources.ApplyResources(Me.txt_drugo_iznos_DDV5, "txt_drugo_iznos_DDV5")
        Me.txt_drugo_iznos_DDV5.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.txt_drugo_iznos_DDV5.Name = "txt_drugo_iznos_DDV5"
        Me.txt_drugo_iznos_DDV5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_drugo_iznos_DDV5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_TrosociVkupno
        '
        resources.ApplyResources(Me.txt_TrosociVkupno, "txt_TrosociVkupno")
        Me.txt_TrosociVkupno.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.txt_TrosociVkupno.Name = "txt_TrosociVkupno"
        Me.txt_TrosociVkupno.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_TrosociVkupno.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_drugo_iznos
        '
        resources.ApplyResources(Me.txt_drugo_iznos, "txt_drugo_iznos")
        Me.txt_drugo_iznos.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.txt_drugo_iznos.Name = "txt_drugo_iznos"
        Me.txt_drugo_iznos.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_drugo_iznos.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraButton9
        '
        Me.UltraButton9.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        resources.ApplyResources(Me.UltraButton9, "UltraButton9")
        Me.UltraButton9.Name = "UltraButton9"
        Me.UltraButton9.TabStop = False
        Me.UltraButton9.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel25
        '
        resources.ApplyResources(Me.UltraLabel25, "UltraLabel25")
        Me.UltraLabel25.Name = "UltraLabel25"
        '
        'UltraLabel26
        '
        resources.ApplyResources(Me.UltraLabel26, "UltraLabel26")
        Me.UltraLabel26.Name = "UltraLabel26"
        '
        'cmb_Drugo
        '
        EditorButton6.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        resources.ApplyResources(EditorButton6, "EditorButton6")
        Me.cmb_Drugo.ButtonsRight.Add(EditorButton6)
        Appearance74.BackColor = System.Drawing.SystemColors.Window
        Appearance74.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_Drugo.DisplayLayout.Appearance = Appearance74
        Me.cmb_Drugo.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_Drugo.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance75.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance75.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance75.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance75.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Drugo.DisplayLayout.GroupByBox.Appearance = Appearance75
        Appearance76.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Drugo.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance76
        Me.cmb_Drugo.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance77.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance77.BackColor2 = System.Drawing.SystemColors.Control
        Appearance77.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance77.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Drugo.DisplayLayout.GroupByBox.PromptAppearance = Appearance77
        Me.cmb_Drugo.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_Drugo.DisplayLayout.MaxRowScrollRegions = 1
        Appearance78.BackColor = System.Drawing.SystemColors.Window
        Appearance78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_Drugo.DisplayLayout.Override.ActiveCellAppearance = Appearance78
        Appearance79.BackColor = System.Drawing.SystemColors.Highlight
        Appearance79.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_Drugo.DisplayLayout.Override.ActiveRowAppearance = Appearance79
        Me.cmb_Drugo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_Drugo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance80.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_Drugo.DisplayLayout.Override.CardAreaAppearance = Appearance80
        Appearance81.BorderColor = System.Drawing.Color.Silver
        Appearance81.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_Drugo.DisplayLayout.Override.CellAppearance = Appearance81
        Me.cmb_Drugo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_Drugo.DisplayLayout.Override.CellPadding = 0
        Appearance82.BackColor = System.Drawing.SystemColors.Control
        Appearance82.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance82.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance82.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance82.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance82, "Appearance82")
        Me.cmb_Drugo.DisplayLayout.Override.GroupByRowAppearance = Appearance82
        Me.cmb_Drugo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.cmb_Drugo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance83.BackColor = System.Drawing.SystemColors.Window
        Appearance83.BorderColor = System.Drawing.Color.Silver
        Me.cmb_Drugo.DisplayLayout.Override.RowAppearance = Appearance83
        Me.cmb_Drugo.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance84.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_Drugo.DisplayLayout.Override.TemplateAddRowAppearance = Appearance84
        Me.cmb_Drugo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_Drugo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_Drugo.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_Drugo, "cmb_Drugo")
        Me.cmb_Drugo.Name = "cmb_Drugo"
        '
        'UltraLabel29
        '
        resources.ApplyResources(Me.UltraLabel29, "UltraLabel29")
        Me.UltraLabel29.Name = "UltraLabel29"
        '
        'txt_BrDok
        '
        Me.txt_BrDok.AlwaysInEditMode = True
        Me.txt_BrDok.FormatString = ""
        resources.ApplyResources(Me.txt_BrDok, "txt_BrDok")
        Me.txt_BrDok.MaskInput = "nnn"
        Me.txt_BrDok.Name = "txt_BrDok"
        Me.txt_BrDok.Nullable = True
        Me.txt_BrDok.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_BrDok.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_BrDok.ReadOnly = True
        Me.txt_BrDok.TabStop = False
        '
        'lbl6695
        '
        resources.ApplyResources(Me.lbl6695, "lbl6695")
        Me.lbl6695.Name = "lbl6695"
        '
        'txt_6695
        '
        Me.txt_6695.FormatString = ""
        resources.ApplyResources(Me.txt_6695, "txt_6695")
        Me.txt_6695.MaskInput = "-nnn,nnn,nnn"
        Me.txt_6695.Name = "txt_6695"
        Me.txt_6695.Nullable = True
        Me.txt_6695.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_6695.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'lbl66918
        '
        resources.ApplyResources(Me.lbl66918, "lbl66918")
        Me.lbl66918.Name = "lbl66918"
        '
        'txt_66918
        '
        Me.txt_66918.FormatString = ""
        resources.ApplyResources(Me.txt_66918, "txt_66918")
        Me.txt_66918.MaskInput = "-nnn,nnn,nnn"
        Me.txt_66918.Name = "txt_66918"
        Me.txt_66918.Nullable = True
        Me.txt_66918.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_66918.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'lbl669vk
        '
        resources.ApplyResources(Me.lbl669vk, "lbl669vk")
        Me.lbl669vk.Name = "lbl669vk"
        '
        'txt_669vk
        '
        Me.txt_669vk.FormatString = ""
        resources.ApplyResources(Me.txt_669vk, "txt_669vk")
        Me.txt_669vk.MaskInput = "-nnn,nnn,nnn"
        Me.txt_669vk.Name = "txt_669vk"
        Me.txt_669vk.Nullable = True
        Me.txt_669vk.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_669vk.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_669vk.ReadOnly = True
        Me.txt_669vk.TabStop = False
        '
        'chk_dob
        '
        resources.ApplyResources(Me.chk_dob, "chk_dob")
        Me.chk_dob.Name = "chk_dob"
        Me.chk_dob.UseVisualStyleBackColor = True
        '
        'cmb_Analitika
        '
        EditorButton7.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        resources.ApplyResources(EditorButton7, "EditorButton7")
        Me.cmb_Analitika.ButtonsRight.Add(EditorButton7)
        Appearance85.BackColor = System.Drawing.SystemColors.Window
        Appearance85.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_Analitika.DisplayLayout.Appearance = Appearance85
        Me.cmb_Analitika.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_Analitika.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance86.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance86.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance86.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance86.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_Analitika.DisplayLayout.GroupByBox.Appearance = Appearance86
        Appearance87.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Analitika.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance87
        Me.cmb_Analitika.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance88.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance88.BackColor2 = System.Drawing.SystemColors.Control
        Appearance88.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance88.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_Analitika.DisplayLayout.GroupByBox.PromptAppearance = Appearance88
        Me.cmb_Analitika.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_Analitika.DisplayLayout.MaxRowScrollRegions = 1
        Appearance89.BackColor = System.Drawing.SystemColors.Window
        Appearance89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_Analitika.DisplayLayout.Override.ActiveCellAppearance = Appearance89
        Appearance90.BackColor = System.Drawing.SystemColors.Highlight
        Appearance90.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_Analitika.DisplayLayout.Override.ActiveRowAppearance = Appearance90
        Me.cmb_Analitika.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_Analitika.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance91.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_Analitika.DisplayLayout.Override.CardAreaAppearance = Appearance91
        Appearance92.BorderColor = System.Drawing.Color.Silver
        Appearance92.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_Analitika.DisplayLayout.Override.CellAppearance = Appearance92
        Me.cmb_Analitika.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_Analitika.DisplayLayout.Override.CellPadding = 0
        Appearance93.BackColor = System.Drawing.SystemColors.Control
        Appearance93.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance93.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance93.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance93.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance93, "Appearance93")
        Me.cmb_Analitika.DisplayLayout.Override.GroupByRowAppearance = Appearance93
        Me.cmb_Analitika.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.cmb_Analitika.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance94.BackColor = System.Drawing.SystemColors.Window
        Appearance94.BorderColor = System.Drawing.Color.Silver
        Me.cmb_Analitika.DisplayLayout.Override.RowAppearance = Appearance94
        Me.cmb_Analitika.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance95.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_Analitika.DisplayLayout.Override.TemplateAddRowAppearance = Appearance95
        Me.cmb_Analitika.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_Analitika.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_Analitika.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_Analitika, "cmb_Analitika")
        Me.cmb_Analitika.Name = "cmb_Analitika"
        '
        'UltraLabel30
        '
        resources.ApplyResources(Me.UltraLabel30, "UltraLabel30")
        Me.UltraLabel30.Name = "UltraLabel30"
        '
        'cmb_datado
        '
        Me.cmb_datado.DateTime = New Date(2014, 2, 23, 0, 0, 0, 0)
        resources.ApplyResources(Me.cmb_datado, "cmb_datado")
        Me.cmb_datado.MaskInput = "{date}"
        Me.cmb_datado.Name = "cmb_datado"
        Me.cmb_datado.Value = New Date(2014, 2, 23, 0, 0, 0, 0)
        '
        'chk_Plateno_Kesh
        '
        resources.ApplyResources(Me.chk_Plateno_Kesh, "chk_Plateno_Kesh")
        Me.chk_Plateno_Kesh.Name = "chk_Plateno_Kesh"
        '
        'UltraLabel33
        '
        resources.ApplyResources(Me.UltraLabel33, "UltraLabel33")
        Me.UltraLabel33.Name = "UltraLabel33"
        '
        'UltraLabel34
        '
        resources.ApplyResources(Me.UltraLabel34, "UltraLabel34")
        Me.UltraLabel34.Name = "UltraLabel34"
        '
        'txt_Osn_0
        '
        Me.txt_Osn_0.FormatString = ""
        resources.ApplyResources(Me.txt_Osn_0, "txt_Osn_0")
        Me.txt_Osn_0.MaskInput = "-nnn,nnn,nnn"
        Me.txt_Osn_0.Name = "txt_Osn_0"
        Me.txt_Osn_0.Nullable = True
        Me.txt_Osn_0.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Osn_0.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_6690
        '
        Me.txt_6690.FormatString = ""
        resources.ApplyResources(Me.txt_6690, "txt_6690")
        Me.txt_6690.MaskInput = "-nnn,nnn,nnn"
        Me.txt_6690.Name = "txt_6690"
        Me.txt_6690.Nullable = True
        Me.txt_6690.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_6690.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel35
        '
        resources.ApplyResources(Me.UltraLabel35, "UltraLabel35")
        Me.UltraLabel35.Name = "UltraLabel35"
        '
        'UltraLabel36
        '
        resources.ApplyResources(Me.UltraLabel36, "UltraLabel36")
        Me.UltraLabel36.Name = "UltraLabel36"
        '
        'UltraLabel37
        '
        resources.ApplyResources(Me.UltraLabel37, "UltraLabel37")
        Me.UltraLabel37.Name = "UltraLabel37"
        '
        'UltraLabel38
        '
        resources.ApplyResources(Me.UltraLabel38, "UltraLabel38")
        Me.UltraLabel38.Name = "UltraLabel38"
        '
        'txt_66910
        '
        Me.txt_66910.FormatString = ""
        resources.ApplyResources(Me.txt_66910, "txt_66910")
        Me.txt_66910.MaskInput = "-nnn,nnn,nnn"
        Me.txt_66910.Name = "txt_66910"
        Me.txt_66910.Nullable = True
        Me.txt_66910.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_66910.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_Pren_DDV_10
        '
        Me.txt_Pren_DDV_10.FormatString = ""
        resources.ApplyResources(Me.txt_Pren_DDV_10, "txt_Pren_DDV_10")
        Me.txt_Pren_DDV_10.MaskInput = "-nnn,nnn,nnn"
        Me.txt_Pren_DDV_10.Name = "txt_Pren_DDV_10"
        Me.txt_Pren_DDV_10.Nullable = True
        Me.txt_Pren_DDV_10.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Pren_DDV_10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_Osn_10
        '
        Me.txt_Osn_10.FormatString = ""
        resources.ApplyResources(Me.txt_Osn_10, "txt_Osn_10")
        Me.txt_Osn_10.MaskInput = "-nnn,nnn,nnn"
        Me.txt_Osn_10.Name = "txt_Osn_10"
        Me.txt_Osn_10.Nullable = True
        Me.txt_Osn_10.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Osn_10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_kontrola
        '
        Me.txt_kontrola.FormatString = ""
        resources.ApplyResources(Me.txt_kontrola, "txt_kontrola")
        Me.txt_kontrola.MaskInput = "-nnn,nnn,nnn"
        Me.txt_kontrola.Name = "txt_kontrola"
        Me.txt_kontrola.Nullable = True
        Me.txt_kontrola.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_kontrola.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_kontrola.ReadOnly = True
        Me.txt_kontrola.TabStop = False
        '
        'cmb_marza
        '
        Appearance96.BackColor = System.Drawing.SystemColors.Window
        Appearance96.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmb_marza.DisplayLayout.Appearance = Appearance96
        Me.cmb_marza.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmb_marza.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance97.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance97.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance97.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance97.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb_marza.DisplayLayout.GroupByBox.Appearance = Appearance97
        Appearance98.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_marza.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance98
        Me.cmb_marza.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance99.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance99.BackColor2 = System.Drawing.SystemColors.Control
        Appearance99.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance99.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb_marza.DisplayLayout.GroupByBox.PromptAppearance = Appearance99
        Me.cmb_marza.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb_marza.DisplayLayout.MaxRowScrollRegions = 1
        Appearance100.BackColor = System.Drawing.SystemColors.Window
        Appearance100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb_marza.DisplayLayout.Override.ActiveCellAppearance = Appearance100
        Appearance101.BackColor = System.Drawing.SystemColors.Highlight
        Appearance101.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb_marza.DisplayLayout.Override.ActiveRowAppearance = Appearance101
        Me.cmb_marza.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmb_marza.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance102.BackColor = System.Drawing.SystemColors.Window
        Me.cmb_marza.DisplayLayout.Override.CardAreaAppearance = Appearance102
        Appearance103.BorderColor = System.Drawing.Color.Silver
        Appearance103.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmb_marza.DisplayLayout.Override.CellAppearance = Appearance103
        Me.cmb_marza.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmb_marza.DisplayLayout.Override.CellPadding = 0
        Appearance104.BackColor = System.Drawing.SystemColors.Control
        Appearance104.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance104.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance104.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance104.BorderColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Appearance104, "Appearance104")
        Me.cmb_marza.DisplayLayout.Override.GroupByRowAppearance = Appearance104
        Me.cmb_marza.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.cmb_marza.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance105.BackColor = System.Drawing.SystemColors.Window
        Appearance105.BorderColor = System.Drawing.Color.Silver
        Me.cmb_marza.DisplayLayout.Override.RowAppearance = Appearance105
        Me.cmb_marza.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance106.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb_marza.DisplayLayout.Override.TemplateAddRowAppearance = Appearance106
        Me.cmb_marza.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmb_marza.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb_marza.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.cmb_marza, "cmb_marza")
        Me.cmb_marza.Name = "cmb_marza"
        Me.cmb_marza.ReadOnly = True
        '
        'UltraLabel31
        '
        resources.ApplyResources(Me.UltraLabel31, "UltraLabel31")
        Me.UltraLabel31.Name = "UltraLabel31"
        '
        'Mat_Vlezni_Priemnici_Par
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.cmb_marza)
        Me.Controls.Add(Me.chk_Plateno_Kesh)
        Me.Controls.Add(Me.cmb_datado)
        Me.Controls.Add(Me.cmb_Analitika)
        Me.Controls.Add(Me.UltraLabel30)
        Me.Controls.Add(Me.chk_dob)
        Me.Controls.Add(Me.UltraGroupBox2)
        Me.Controls.Add(Me.btn_stavki)
        Me.Controls.Add(Me.btn_otkazi)
        Me.Controls.Add(Me.btn_Dobavuvac)
        Me.Controls.Add(Me.btn_prodolzi)
        Me.Controls.Add(Me.txt_669vk)
        Me.Controls.Add(Me.txt_kontrola)
        Me.Controls.Add(Me.txt_Nab_VredBezDDV)
        Me.Controls.Add(Me.UltraGroupBox1)
        Me.Controls.Add(Me.txt_Osn_10)
        Me.Controls.Add(Me.txt_Osn_18)
        Me.Controls.Add(Me.txt_Pren_DDV_10)
        Me.Controls.Add(Me.txt_Pren_DDV18)
        Me.Controls.Add(Me.txt_66910)
        Me.Controls.Add(Me.txt_66918)
        Me.Controls.Add(Me.txt_6690)
        Me.Controls.Add(Me.txt_Osn_0)
        Me.Controls.Add(Me.txt_6695)
        Me.Controls.Add(Me.txt_Osn_5)
        Me.Controls.Add(Me.txt_Pren_DDV_5)
        Me.Controls.Add(Me.txt_BrDok)
        Me.Controls.Add(Me.txt_rokplacanje)
        Me.Controls.Add(Me.txt_IznosFaktura)
        Me.Controls.Add(Me.cmb_data)
        Me.Controls.Add(Me.txt_fakturabr)
        Me.Controls.Add(Me.cmb_Dobavuvac)
        Me.Controls.Add(Me.cmb_vrsta_Dok)
        Me.Controls.Add(Me.lbl669vk)
        Me.Controls.Add(Me.cmb_usluga)
        Me.Controls.Add(Me.UltraLabel38)
        Me.Controls.Add(Me.UltraLabel11)
        Me.Controls.Add(Me.UltraLabel37)
        Me.Controls.Add(Me.UltraLabel17)
        Me.Controls.Add(Me.lbl66918)
        Me.Controls.Add(Me.UltraLabel36)
        Me.Controls.Add(Me.UltraLabel34)
        Me.Controls.Add(Me.UltraLabel10)
        Me.Controls.Add(Me.lbl6695)
        Me.Controls.Add(Me.UltraLabel35)
        Me.Controls.Add(Me.UltraLabel33)
        Me.Controls.Add(Me.UltraLabel31)
        Me.Controls.Add(Me.UltraLabel16)
        Me.Controls.Add(Me.UltraLabel13)
        Me.Controls.Add(Me.UltraLabel21)
        Me.Controls.Add(Me.UltraLabel15)
        Me.Controls.Add(Me.UltraLabel9)
        Me.Controls.Add(Me.UltraLabel8)
        Me.Controls.Add(Me.UltraLabel29)
        Me.Controls.Add(Me.UltraLabel14)
        Me.Controls.Add(Me.UltraLabel7)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.UltraLabel6)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.UltraLabel22)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Name = "Mat_Vlezni_Priemnici_Par"
        CType(Me.txt_kamata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Nab_VredBezDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.cmb_Kamata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Osn_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Pren_DDV18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Osn_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Pren_DDV_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_rokplacanje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_IznosFaktura, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_data, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_fakturabr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Dobavuvac, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_vrsta_Dok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_usluga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox2.ResumeLayout(False)
        Me.UltraGroupBox2.PerformLayout()
        CType(Me.cmb_transport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_transport_brdok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Transport_DDV18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Transport_DDV5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_osig_brfakture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Osig_Iznos_DDV18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_transport_Iznos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Osig_Iznos_DDV5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_osiguruvanje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Osig_Iznos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_drugo_brdok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_drugo_iznos_DDV18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_drugo_iznos_DDV5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_TrosociVkupno, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_drugo_iznos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Drugo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_BrDok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_6695, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_66918, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_669vk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Analitika, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_datado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_Plateno_Kesh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Osn_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_6690, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_66910, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Pren_DDV_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Osn_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_kontrola, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_marza, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
