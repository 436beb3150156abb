<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pomos_Par_Prog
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pomos_Par_Prog))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem74 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem56 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem17 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem45 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem46 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem75 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem19 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem20 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem21 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem22 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem23 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem24 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem25 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem26 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem27 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem28 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem29 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem30 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem31 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem32 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem33 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem34 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem35 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem36 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem37 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem38 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem39 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem40 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem41 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem42 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem43 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem44 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem57 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem58 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem59 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem60 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem61 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem16 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem71 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem62 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem63 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem64 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem65 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem66 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem18 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem47 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem15 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem50 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem51 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem52 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem53 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem54 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem55 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem67 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem68 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem69 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem70 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem72 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem73 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem48 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem49 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem76 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem77 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem78 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem79 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_server = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Username = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Password = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txt_Database = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.btn_ok = New Infragistics.Win.Misc.UltraButton()
        Me.btn_exit = New Infragistics.Win.Misc.UltraButton()
        Me.cmb_printPOjo = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_bold = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.txt_Fiskal_Limit = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel32 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.opt_Fiskalna = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.cmb_Speed = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_port = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_lozinka = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.cmb_Jazik = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraComboEditor1 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_beck = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.txt_PrinterEmri = New System.Windows.Forms.ComboBox()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.Opt_Kasa_Zaliha = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_printer_Size = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.chk_Beckup_15 = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.UltraButton2 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel()
        Me.Email_Server = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Email_Password = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel()
        Me.Email_Username = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel()
        Me.Email_Adresa = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.chk_Pos_Kursor_Kol = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraLabel24 = New Infragistics.Win.Misc.UltraLabel()
        Me.chk_Kasa_Art_Model = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraLabel25 = New Infragistics.Win.Misc.UltraLabel()
        Me.chk_kasa_nivelacija = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel()
        Me.chk_Kasa_GrupaArt = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel()
        Me.chk_Kasa_0 = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.opt_Predupred_Zaliha = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel()
        Me.prg_Client_Tablet_Display = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraLabel31 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel()
        Me.Opt_FirmaMultioe = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.opt_kusur = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.UltraLabel33 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_kusur_od = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel34 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_f7_uloga = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel22 = New Infragistics.Win.Misc.UltraLabel()
        Me.Txt_brKasa = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        CType(Me.txt_server, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Username, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Password, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.txt_Database, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_printPOjo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_bold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.txt_Fiskal_Limit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.opt_Fiskalna, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Speed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_port, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_lozinka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Jazik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraComboEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_beck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Opt_Kasa_Zaliha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_printer_Size, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_Beckup_15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Email_Server, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Email_Password, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Email_Username, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Email_Adresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_Pos_Kursor_Kol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_Kasa_Art_Model, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_kasa_nivelacija, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_Kasa_GrupaArt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_Kasa_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.opt_Predupred_Zaliha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.prg_Client_Tablet_Display, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Opt_FirmaMultioe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.opt_kusur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_kusur_od, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_f7_uloga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_brKasa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel1
        '
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'UltraLabel2
        '
        resources.ApplyResources(Me.UltraLabel2, "UltraLabel2")
        Me.UltraLabel2.Name = "UltraLabel2"
        '
        'UltraLabel3
        '
        resources.ApplyResources(Me.UltraLabel3, "UltraLabel3")
        Me.UltraLabel3.Name = "UltraLabel3"
        '
        'txt_server
        '
        resources.ApplyResources(Me.txt_server, "txt_server")
        Me.txt_server.Name = "txt_server"
        '
        'txt_Username
        '
        resources.ApplyResources(Me.txt_Username, "txt_Username")
        Me.txt_Username.Name = "txt_Username"
        '
        'txt_Password
        '
        resources.ApplyResources(Me.txt_Password, "txt_Password")
        Me.txt_Password.Name = "txt_Password"
        Me.txt_Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Txt_brKasa)
        Me.GroupBox1.Controls.Add(Me.UltraLabel1)
        Me.GroupBox1.Controls.Add(Me.txt_Database)
        Me.GroupBox1.Controls.Add(Me.txt_Password)
        Me.GroupBox1.Controls.Add(Me.UltraLabel2)
        Me.GroupBox1.Controls.Add(Me.UltraLabel22)
        Me.GroupBox1.Controls.Add(Me.UltraLabel4)
        Me.GroupBox1.Controls.Add(Me.txt_Username)
        Me.GroupBox1.Controls.Add(Me.UltraLabel3)
        Me.GroupBox1.Controls.Add(Me.txt_server)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'txt_Database
        '
        resources.ApplyResources(Me.txt_Database, "txt_Database")
        Me.txt_Database.Name = "txt_Database"
        '
        'UltraLabel4
        '
        resources.ApplyResources(Me.UltraLabel4, "UltraLabel4")
        Me.UltraLabel4.Name = "UltraLabel4"
        '
        'btn_ok
        '
        Appearance1.Image = My.Resources.Resources.F9_incizo_24
        Me.btn_ok.Appearance = Appearance1
        Me.btn_ok.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.btn_ok.ImageSize = New System.Drawing.Size(24, 24)
        resources.ApplyResources(Me.btn_ok, "btn_ok")
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_exit
        '
        Appearance2.Image = My.Resources.Resources.Close_24
        Me.btn_exit.Appearance = Appearance2
        Me.btn_exit.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.btn_exit.ImageSize = New System.Drawing.Size(24, 24)
        resources.ApplyResources(Me.btn_exit, "btn_exit")
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'cmb_printPOjo
        '
        ValueListItem5.DataValue = "1"
        resources.ApplyResources(ValueListItem5, "ValueListItem5")
        ValueListItem5.ForceApplyResources = ""
        ValueListItem13.DataValue = "0"
        resources.ApplyResources(ValueListItem13, "ValueListItem13")
        ValueListItem13.ForceApplyResources = ""
        Me.cmb_printPOjo.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem5, ValueListItem13})
        resources.ApplyResources(Me.cmb_printPOjo, "cmb_printPOjo")
        Me.cmb_printPOjo.Name = "cmb_printPOjo"
        '
        'UltraLabel5
        '
        resources.ApplyResources(Appearance3, "Appearance3")
        Me.UltraLabel5.Appearance = Appearance3
        resources.ApplyResources(Me.UltraLabel5, "UltraLabel5")
        Me.UltraLabel5.Name = "UltraLabel5"
        '
        'UltraLabel6
        '
        resources.ApplyResources(Appearance4, "Appearance4")
        Me.UltraLabel6.Appearance = Appearance4
        resources.ApplyResources(Me.UltraLabel6, "UltraLabel6")
        Me.UltraLabel6.Name = "UltraLabel6"
        '
        'UltraLabel7
        '
        resources.ApplyResources(Appearance5, "Appearance5")
        Me.UltraLabel7.Appearance = Appearance5
        resources.ApplyResources(Me.UltraLabel7, "UltraLabel7")
        Me.UltraLabel7.Name = "UltraLabel7"
        '
        'cmb_bold
        '
        ValueListItem1.DataValue = "1"
        resources.ApplyResources(ValueListItem1, "ValueListItem1")
        ValueListItem1.ForceApplyResources = ""
        ValueListItem2.DataValue = "0"
        resources.ApplyResources(ValueListItem2, "ValueListItem2")
        ValueListItem2.ForceApplyResources = ""
        Me.cmb_bold.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        resources.ApplyResources(Me.cmb_bold, "cmb_bold")
        Me.cmb_bold.Name = "cmb_bold"
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Controls.Add(Me.txt_Fiskal_Limit)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel32)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel9)
        Me.UltraGroupBox1.Controls.Add(Me.opt_Fiskalna)
        Me.UltraGroupBox1.Controls.Add(Me.cmb_Speed)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel8)
        Me.UltraGroupBox1.Controls.Add(Me.cmb_port)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel10)
        Me.UltraGroupBox1.Controls.Add(Me.txt_lozinka)
        resources.ApplyResources(Me.UltraGroupBox1, "UltraGroupBox1")
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        '
        'txt_Fiskal_Limit
        '
        resources.ApplyResources(Me.txt_Fiskal_Limit, "txt_Fiskal_Limit")
        Me.txt_Fiskal_Limit.MaskInput = "nnn,nnn,nnn"
        Me.txt_Fiskal_Limit.Name = "txt_Fiskal_Limit"
        Me.txt_Fiskal_Limit.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel32
        '
        resources.ApplyResources(Me.UltraLabel32, "UltraLabel32")
        Me.UltraLabel32.Name = "UltraLabel32"
        '
        'UltraLabel9
        '
        resources.ApplyResources(Me.UltraLabel9, "UltraLabel9")
        Me.UltraLabel9.Name = "UltraLabel9"
        '
        'opt_Fiskalna
        '
        ValueListItem11.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem11.DataValue = "0"
        resources.ApplyResources(ValueListItem11, "ValueListItem11")
        ValueListItem11.ForceApplyResources = ""
        ValueListItem74.DataValue = "1"
        resources.ApplyResources(ValueListItem74, "ValueListItem74")
        ValueListItem74.ForceApplyResources = ""
        ValueListItem56.DataValue = "2"
        resources.ApplyResources(ValueListItem56, "ValueListItem56")
        ValueListItem56.ForceApplyResources = ""
        ValueListItem17.DataValue = "3"
        resources.ApplyResources(ValueListItem17, "ValueListItem17")
        ValueListItem17.ForceApplyResources = ""
        ValueListItem12.DataValue = "4"
        resources.ApplyResources(ValueListItem12, "ValueListItem12")
        ValueListItem12.ForceApplyResources = ""
        ValueListItem45.DataValue = "5"
        resources.ApplyResources(ValueListItem45, "ValueListItem45")
        ValueListItem45.ForceApplyResources = ""
        ValueListItem46.DataValue = "6"
        resources.ApplyResources(ValueListItem46, "ValueListItem46")
        ValueListItem46.ForceApplyResources = ""
        ValueListItem75.DataValue = "7"
        resources.ApplyResources(ValueListItem75, "ValueListItem75")
        ValueListItem75.ForceApplyResources = ""
        Me.opt_Fiskalna.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem11, ValueListItem74, ValueListItem56, ValueListItem17, ValueListItem12, ValueListItem45, ValueListItem46, ValueListItem75})
        Me.opt_Fiskalna.ItemSpacingHorizontal = 10
        Me.opt_Fiskalna.ItemSpacingVertical = 10
        resources.ApplyResources(Me.opt_Fiskalna, "opt_Fiskalna")
        Me.opt_Fiskalna.Name = "opt_Fiskalna"
        '
        'cmb_Speed
        '
        ValueListItem19.DataValue = "75"
        ValueListItem20.DataValue = "110"
        ValueListItem21.DataValue = "134"
        ValueListItem22.DataValue = "150"
        ValueListItem23.DataValue = "300"
        ValueListItem24.DataValue = "600"
        ValueListItem25.DataValue = "1200"
        ValueListItem26.DataValue = "1800"
        ValueListItem27.DataValue = "2400"
        ValueListItem28.DataValue = "4800"
        ValueListItem29.DataValue = "7200"
        ValueListItem30.DataValue = "9600"
        ValueListItem31.DataValue = "14400"
        ValueListItem32.DataValue = "19200"
        ValueListItem33.DataValue = "38400"
        ValueListItem34.DataValue = "57600"
        ValueListItem35.DataValue = "115200"
        ValueListItem36.DataValue = "128000"
        Me.cmb_Speed.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem19, ValueListItem20, ValueListItem21, ValueListItem22, ValueListItem23, ValueListItem24, ValueListItem25, ValueListItem26, ValueListItem27, ValueListItem28, ValueListItem29, ValueListItem30, ValueListItem31, ValueListItem32, ValueListItem33, ValueListItem34, ValueListItem35, ValueListItem36})
        resources.ApplyResources(Me.cmb_Speed, "cmb_Speed")
        Me.cmb_Speed.Name = "cmb_Speed"
        '
        'UltraLabel8
        '
        resources.ApplyResources(Me.UltraLabel8, "UltraLabel8")
        Me.UltraLabel8.Name = "UltraLabel8"
        '
        'cmb_port
        '
        ValueListItem37.DataValue = "1"
        ValueListItem38.DataValue = "2"
        ValueListItem39.DataValue = "3"
        ValueListItem40.DataValue = "4"
        ValueListItem41.DataValue = "5"
        ValueListItem42.DataValue = "6"
        ValueListItem43.DataValue = "7"
        ValueListItem44.DataValue = "8"
        ValueListItem57.DataValue = "9"
        ValueListItem58.DataValue = "10"
        ValueListItem59.DataValue = "11"
        ValueListItem60.DataValue = "12"
        ValueListItem61.DataValue = "13"
        Me.cmb_port.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem37, ValueListItem38, ValueListItem39, ValueListItem40, ValueListItem41, ValueListItem42, ValueListItem43, ValueListItem44, ValueListItem57, ValueListItem58, ValueListItem59, ValueListItem60, ValueListItem61})
        resources.ApplyResources(Me.cmb_port, "cmb_port")
        Me.cmb_port.Name = "cmb_port"
        '
        'UltraLabel10
        '
        resources.ApplyResources(Me.UltraLabel10, "UltraLabel10")
        Me.UltraLabel10.Name = "UltraLabel10"
        '
        'txt_lozinka
        '
        resources.ApplyResources(Me.txt_lozinka, "txt_lozinka")
        Me.txt_lozinka.Name = "txt_lozinka"
        '
        'cmb_Jazik
        '
        ValueListItem14.DataValue = "mk"
        resources.ApplyResources(ValueListItem14, "ValueListItem14")
        ValueListItem14.ForceApplyResources = ""
        ValueListItem16.DataValue = "sq"
        resources.ApplyResources(ValueListItem16, "ValueListItem16")
        ValueListItem16.ForceApplyResources = ""
        ValueListItem71.DataValue = "tr"
        resources.ApplyResources(ValueListItem71, "ValueListItem71")
        ValueListItem71.ForceApplyResources = ""
        Me.cmb_Jazik.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem14, ValueListItem16, ValueListItem71})
        resources.ApplyResources(Me.cmb_Jazik, "cmb_Jazik")
        Me.cmb_Jazik.Name = "cmb_Jazik"
        '
        'UltraLabel11
        '
        resources.ApplyResources(Appearance6, "Appearance6")
        Me.UltraLabel11.Appearance = Appearance6
        resources.ApplyResources(Me.UltraLabel11, "UltraLabel11")
        Me.UltraLabel11.Name = "UltraLabel11"
        '
        'UltraComboEditor1
        '
        ValueListItem7.DataValue = CType(7, Byte)
        ValueListItem8.DataValue = CType(8, Byte)
        ValueListItem62.DataValue = CType(9, Byte)
        ValueListItem63.DataValue = CType(10, Byte)
        ValueListItem64.DataValue = CType(11, Byte)
        ValueListItem65.DataValue = CType(12, Byte)
        ValueListItem66.DataValue = CType(13, Byte)
        Me.UltraComboEditor1.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem7, ValueListItem8, ValueListItem62, ValueListItem63, ValueListItem64, ValueListItem65, ValueListItem66})
        resources.ApplyResources(Me.UltraComboEditor1, "UltraComboEditor1")
        Me.UltraComboEditor1.Name = "UltraComboEditor1"
        '
        'UltraLabel13
        '
        resources.ApplyResources(Appearance7, "Appearance7")
        Me.UltraLabel13.Appearance = Appearance7
        resources.ApplyResources(Me.UltraLabel13, "UltraLabel13")
        Me.UltraLabel13.Name = "UltraLabel13"
        '
        't_beck
        '
        resources.ApplyResources(Me.t_beck, "t_beck")
        Me.t_beck.Name = "t_beck"
        '
        'UltraLabel16
        '
        resources.ApplyResources(Appearance8, "Appearance8")
        Me.UltraLabel16.Appearance = Appearance8
        resources.ApplyResources(Me.UltraLabel16, "UltraLabel16")
        Me.UltraLabel16.Name = "UltraLabel16"
        '
        'UltraButton1
        '
        Me.UltraButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        resources.ApplyResources(Me.UltraButton1, "UltraButton1")
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'txt_PrinterEmri
        '
        Me.txt_PrinterEmri.FormattingEnabled = True
        resources.ApplyResources(Me.txt_PrinterEmri, "txt_PrinterEmri")
        Me.txt_PrinterEmri.Name = "txt_PrinterEmri"
        '
        'UltraLabel12
        '
        resources.ApplyResources(Appearance9, "Appearance9")
        Me.UltraLabel12.Appearance = Appearance9
        resources.ApplyResources(Me.UltraLabel12, "UltraLabel12")
        Me.UltraLabel12.Name = "UltraLabel12"
        '
        'Opt_Kasa_Zaliha
        '
        Me.Opt_Kasa_Zaliha.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Opt_Kasa_Zaliha.CheckedIndex = 0
        ValueListItem18.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem18.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem18, "ValueListItem18")
        ValueListItem18.ForceApplyResources = ""
        ValueListItem47.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem47, "ValueListItem47")
        ValueListItem47.ForceApplyResources = ""
        Me.Opt_Kasa_Zaliha.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem18, ValueListItem47})
        resources.ApplyResources(Me.Opt_Kasa_Zaliha, "Opt_Kasa_Zaliha")
        Me.Opt_Kasa_Zaliha.Name = "Opt_Kasa_Zaliha"
        '
        'UltraLabel15
        '
        resources.ApplyResources(Appearance10, "Appearance10")
        Me.UltraLabel15.Appearance = Appearance10
        resources.ApplyResources(Me.UltraLabel15, "UltraLabel15")
        Me.UltraLabel15.Name = "UltraLabel15"
        '
        'cmb_printer_Size
        '
        ValueListItem6.DataValue = CType(60, Byte)
        resources.ApplyResources(ValueListItem6, "ValueListItem6")
        ValueListItem6.ForceApplyResources = ""
        ValueListItem15.DataValue = CType(80, Byte)
        resources.ApplyResources(ValueListItem15, "ValueListItem15")
        ValueListItem15.ForceApplyResources = ""
        Me.cmb_printer_Size.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem6, ValueListItem15})
        resources.ApplyResources(Me.cmb_printer_Size, "cmb_printer_Size")
        Me.cmb_printer_Size.Name = "cmb_printer_Size"
        '
        'chk_Beckup_15
        '
        Me.chk_Beckup_15.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.chk_Beckup_15.CheckedIndex = 0
        ValueListItem3.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem3.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem3, "ValueListItem3")
        ValueListItem3.ForceApplyResources = ""
        ValueListItem4.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem4, "ValueListItem4")
        ValueListItem4.ForceApplyResources = ""
        Me.chk_Beckup_15.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem3, ValueListItem4})
        resources.ApplyResources(Me.chk_Beckup_15, "chk_Beckup_15")
        Me.chk_Beckup_15.Name = "chk_Beckup_15"
        '
        'UltraLabel17
        '
        resources.ApplyResources(Appearance11, "Appearance11")
        Me.UltraLabel17.Appearance = Appearance11
        resources.ApplyResources(Me.UltraLabel17, "UltraLabel17")
        Me.UltraLabel17.Name = "UltraLabel17"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.UltraButton2)
        Me.GroupBox2.Controls.Add(Me.UltraLabel18)
        Me.GroupBox2.Controls.Add(Me.Email_Server)
        Me.GroupBox2.Controls.Add(Me.Email_Password)
        Me.GroupBox2.Controls.Add(Me.UltraLabel19)
        Me.GroupBox2.Controls.Add(Me.UltraLabel20)
        Me.GroupBox2.Controls.Add(Me.Email_Username)
        Me.GroupBox2.Controls.Add(Me.UltraLabel21)
        Me.GroupBox2.Controls.Add(Me.Email_Adresa)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'UltraButton2
        '
        Me.UltraButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        resources.ApplyResources(Me.UltraButton2, "UltraButton2")
        Me.UltraButton2.Name = "UltraButton2"
        Me.UltraButton2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel18
        '
        resources.ApplyResources(Me.UltraLabel18, "UltraLabel18")
        Me.UltraLabel18.Name = "UltraLabel18"
        '
        'Email_Server
        '
        resources.ApplyResources(Me.Email_Server, "Email_Server")
        Me.Email_Server.Name = "Email_Server"
        '
        'Email_Password
        '
        resources.ApplyResources(Me.Email_Password, "Email_Password")
        Me.Email_Password.Name = "Email_Password"
        Me.Email_Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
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
        'Email_Username
        '
        resources.ApplyResources(Me.Email_Username, "Email_Username")
        Me.Email_Username.Name = "Email_Username"
        '
        'UltraLabel21
        '
        resources.ApplyResources(Me.UltraLabel21, "UltraLabel21")
        Me.UltraLabel21.Name = "UltraLabel21"
        '
        'Email_Adresa
        '
        resources.ApplyResources(Me.Email_Adresa, "Email_Adresa")
        Me.Email_Adresa.Name = "Email_Adresa"
        '
        'chk_Pos_Kursor_Kol
        '
        Me.chk_Pos_Kursor_Kol.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        ValueListItem50.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem50.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem50, "ValueListItem50")
        ValueListItem50.ForceApplyResources = ""
        ValueListItem51.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem51, "ValueListItem51")
        ValueListItem51.ForceApplyResources = ""
        Me.chk_Pos_Kursor_Kol.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem50, ValueListItem51})
        resources.ApplyResources(Me.chk_Pos_Kursor_Kol, "chk_Pos_Kursor_Kol")
        Me.chk_Pos_Kursor_Kol.Name = "chk_Pos_Kursor_Kol"
        '
        'UltraLabel24
        '
        resources.ApplyResources(Appearance12, "Appearance12")
        Me.UltraLabel24.Appearance = Appearance12
        resources.ApplyResources(Me.UltraLabel24, "UltraLabel24")
        Me.UltraLabel24.Name = "UltraLabel24"
        '
        'chk_Kasa_Art_Model
        '
        Me.chk_Kasa_Art_Model.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.chk_Kasa_Art_Model.CheckedIndex = 0
        ValueListItem52.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem52.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem52, "ValueListItem52")
        ValueListItem52.ForceApplyResources = ""
        ValueListItem53.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem53, "ValueListItem53")
        ValueListItem53.ForceApplyResources = ""
        Me.chk_Kasa_Art_Model.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem52, ValueListItem53})
        resources.ApplyResources(Me.chk_Kasa_Art_Model, "chk_Kasa_Art_Model")
        Me.chk_Kasa_Art_Model.Name = "chk_Kasa_Art_Model"
        '
        'UltraLabel25
        '
        resources.ApplyResources(Appearance13, "Appearance13")
        Me.UltraLabel25.Appearance = Appearance13
        resources.ApplyResources(Me.UltraLabel25, "UltraLabel25")
        Me.UltraLabel25.Name = "UltraLabel25"
        '
        'chk_kasa_nivelacija
        '
        Me.chk_kasa_nivelacija.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.chk_kasa_nivelacija.CheckedIndex = 0
        ValueListItem54.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem54.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem54, "ValueListItem54")
        ValueListItem54.ForceApplyResources = ""
        ValueListItem55.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem55, "ValueListItem55")
        ValueListItem55.ForceApplyResources = ""
        Me.chk_kasa_nivelacija.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem54, ValueListItem55})
        resources.ApplyResources(Me.chk_kasa_nivelacija, "chk_kasa_nivelacija")
        Me.chk_kasa_nivelacija.Name = "chk_kasa_nivelacija"
        '
        'UltraLabel26
        '
        resources.ApplyResources(Appearance14, "Appearance14")
        Me.UltraLabel26.Appearance = Appearance14
        resources.ApplyResources(Me.UltraLabel26, "UltraLabel26")
        Me.UltraLabel26.Name = "UltraLabel26"
        '
        'chk_Kasa_GrupaArt
        '
        Me.chk_Kasa_GrupaArt.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        ValueListItem67.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem67.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem67, "ValueListItem67")
        ValueListItem67.ForceApplyResources = ""
        ValueListItem68.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem68, "ValueListItem68")
        ValueListItem68.ForceApplyResources = ""
        Me.chk_Kasa_GrupaArt.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem67, ValueListItem68})
        resources.ApplyResources(Me.chk_Kasa_GrupaArt, "chk_Kasa_GrupaArt")
        Me.chk_Kasa_GrupaArt.Name = "chk_Kasa_GrupaArt"
        '
        'UltraLabel27
        '
        resources.ApplyResources(Appearance15, "Appearance15")
        Me.UltraLabel27.Appearance = Appearance15
        resources.ApplyResources(Me.UltraLabel27, "UltraLabel27")
        Me.UltraLabel27.Name = "UltraLabel27"
        '
        'UltraLabel28
        '
        resources.ApplyResources(Appearance16, "Appearance16")
        Me.UltraLabel28.Appearance = Appearance16
        resources.ApplyResources(Me.UltraLabel28, "UltraLabel28")
        Me.UltraLabel28.Name = "UltraLabel28"
        '
        'chk_Kasa_0
        '
        Me.chk_Kasa_0.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        ValueListItem69.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem69.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem69, "ValueListItem69")
        ValueListItem69.ForceApplyResources = ""
        ValueListItem70.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem70, "ValueListItem70")
        ValueListItem70.ForceApplyResources = ""
        Me.chk_Kasa_0.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem69, ValueListItem70})
        resources.ApplyResources(Me.chk_Kasa_0, "chk_Kasa_0")
        Me.chk_Kasa_0.Name = "chk_Kasa_0"
        '
        'opt_Predupred_Zaliha
        '
        Me.opt_Predupred_Zaliha.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        ValueListItem72.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem72.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem72, "ValueListItem72")
        ValueListItem72.ForceApplyResources = ""
        ValueListItem73.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem73, "ValueListItem73")
        ValueListItem73.ForceApplyResources = ""
        Me.opt_Predupred_Zaliha.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem72, ValueListItem73})
        resources.ApplyResources(Me.opt_Predupred_Zaliha, "opt_Predupred_Zaliha")
        Me.opt_Predupred_Zaliha.Name = "opt_Predupred_Zaliha"
        '
        'UltraLabel29
        '
        resources.ApplyResources(Appearance17, "Appearance17")
        Me.UltraLabel29.Appearance = Appearance17
        resources.ApplyResources(Me.UltraLabel29, "UltraLabel29")
        Me.UltraLabel29.Name = "UltraLabel29"
        '
        'prg_Client_Tablet_Display
        '
        Me.prg_Client_Tablet_Display.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        ValueListItem9.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem9.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem9, "ValueListItem9")
        ValueListItem9.ForceApplyResources = ""
        ValueListItem10.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem10, "ValueListItem10")
        ValueListItem10.ForceApplyResources = ""
        Me.prg_Client_Tablet_Display.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem9, ValueListItem10})
        resources.ApplyResources(Me.prg_Client_Tablet_Display, "prg_Client_Tablet_Display")
        Me.prg_Client_Tablet_Display.Name = "prg_Client_Tablet_Display"
        '
        'UltraLabel31
        '
        resources.ApplyResources(Appearance18, "Appearance18")
        Me.UltraLabel31.Appearance = Appearance18
        resources.ApplyResources(Me.UltraLabel31, "UltraLabel31")
        Me.UltraLabel31.Name = "UltraLabel31"
        '
        'UltraLabel14
        '
        resources.ApplyResources(Appearance19, "Appearance19")
        Me.UltraLabel14.Appearance = Appearance19
        resources.ApplyResources(Me.UltraLabel14, "UltraLabel14")
        Me.UltraLabel14.Name = "UltraLabel14"
        '
        'Opt_FirmaMultioe
        '
        Me.Opt_FirmaMultioe.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.Opt_FirmaMultioe.CheckedIndex = 0
        ValueListItem48.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem48.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem48, "ValueListItem48")
        ValueListItem48.ForceApplyResources = ""
        ValueListItem49.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem49, "ValueListItem49")
        ValueListItem49.ForceApplyResources = ""
        Me.Opt_FirmaMultioe.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem48, ValueListItem49})
        resources.ApplyResources(Me.Opt_FirmaMultioe, "Opt_FirmaMultioe")
        Me.Opt_FirmaMultioe.Name = "Opt_FirmaMultioe"
        '
        'opt_kusur
        '
        Me.opt_kusur.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        ValueListItem76.CheckState = System.Windows.Forms.CheckState.Checked
        ValueListItem76.DataValue = CType(0, Byte)
        resources.ApplyResources(ValueListItem76, "ValueListItem76")
        ValueListItem76.ForceApplyResources = ""
        ValueListItem77.DataValue = CType(1, Byte)
        resources.ApplyResources(ValueListItem77, "ValueListItem77")
        ValueListItem77.ForceApplyResources = ""
        Me.opt_kusur.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem76, ValueListItem77})
        resources.ApplyResources(Me.opt_kusur, "opt_kusur")
        Me.opt_kusur.Name = "opt_kusur"
        '
        'UltraLabel33
        '
        resources.ApplyResources(Appearance20, "Appearance20")
        Me.UltraLabel33.Appearance = Appearance20
        resources.ApplyResources(Me.UltraLabel33, "UltraLabel33")
        Me.UltraLabel33.Name = "UltraLabel33"
        '
        't_kusur_od
        '
        resources.ApplyResources(Me.t_kusur_od, "t_kusur_od")
        Me.t_kusur_od.MaskInput = "nnn"
        Me.t_kusur_od.Name = "t_kusur_od"
        Me.t_kusur_od.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel34
        '
        resources.ApplyResources(Appearance21, "Appearance21")
        Me.UltraLabel34.Appearance = Appearance21
        resources.ApplyResources(Me.UltraLabel34, "UltraLabel34")
        Me.UltraLabel34.Name = "UltraLabel34"
        '
        'cmb_f7_uloga
        '
        ValueListItem78.DataValue = "0"
        resources.ApplyResources(ValueListItem78, "ValueListItem78")
        ValueListItem78.ForceApplyResources = ""
        ValueListItem79.DataValue = "1"
        resources.ApplyResources(ValueListItem79, "ValueListItem79")
        ValueListItem79.ForceApplyResources = ""
        Me.cmb_f7_uloga.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem78, ValueListItem79})
        resources.ApplyResources(Me.cmb_f7_uloga, "cmb_f7_uloga")
        Me.cmb_f7_uloga.Name = "cmb_f7_uloga"
        '
        'UltraLabel22
        '
        resources.ApplyResources(Me.UltraLabel22, "UltraLabel22")
        Me.UltraLabel22.Name = "UltraLabel22"
        '
        'Txt_brKasa
        '
        resources.ApplyResources(Me.Txt_brKasa, "Txt_brKasa")
        Me.Txt_brKasa.Name = "Txt_brKasa"
        Me.Txt_brKasa.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'Pomos_Par_Prog
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.cmb_f7_uloga)
        Me.Controls.Add(Me.t_kusur_od)
        Me.Controls.Add(Me.prg_Client_Tablet_Display)
        Me.Controls.Add(Me.UltraLabel34)
        Me.Controls.Add(Me.UltraLabel31)
        Me.Controls.Add(Me.opt_Predupred_Zaliha)
        Me.Controls.Add(Me.UltraLabel29)
        Me.Controls.Add(Me.chk_Kasa_0)
        Me.Controls.Add(Me.UltraLabel28)
        Me.Controls.Add(Me.chk_Kasa_GrupaArt)
        Me.Controls.Add(Me.UltraLabel27)
        Me.Controls.Add(Me.chk_kasa_nivelacija)
        Me.Controls.Add(Me.UltraLabel26)
        Me.Controls.Add(Me.chk_Kasa_Art_Model)
        Me.Controls.Add(Me.UltraLabel25)
        Me.Controls.Add(Me.chk_Pos_Kursor_Kol)
        Me.Controls.Add(Me.UltraLabel24)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Opt_FirmaMultioe)
        Me.Controls.Add(Me.UltraLabel14)
        Me.Controls.Add(Me.chk_Beckup_15)
        Me.Controls.Add(Me.UltraLabel17)
        Me.Controls.Add(Me.opt_kusur)
        Me.Controls.Add(Me.Opt_Kasa_Zaliha)
        Me.Controls.Add(Me.txt_PrinterEmri)
        Me.Controls.Add(Me.t_beck)
        Me.Controls.Add(Me.UltraLabel33)
        Me.Controls.Add(Me.UltraLabel12)
        Me.Controls.Add(Me.UltraLabel16)
        Me.Controls.Add(Me.UltraButton1)
        Me.Controls.Add(Me.UltraComboEditor1)
        Me.Controls.Add(Me.cmb_printer_Size)
        Me.Controls.Add(Me.cmb_Jazik)
        Me.Controls.Add(Me.UltraLabel15)
        Me.Controls.Add(Me.UltraLabel13)
        Me.Controls.Add(Me.UltraLabel11)
        Me.Controls.Add(Me.UltraGroupBox1)
        Me.Controls.Add(Me.cmb_bold)
        Me.Controls.Add(Me.cmb_printPOjo)
        Me.Controls.Add(Me.UltraLabel7)
        Me.Controls.Add(Me.UltraLabel6)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.btn_exit)
        Me.Controls.Add(Me.btn_ok)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Pomos_Par_Prog"
        CType(Me.txt_server, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Username, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Password, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.txt_Database, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_printPOjo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_bold, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.txt_Fiskal_Limit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.opt_Fiskalna, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Speed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_port, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_lozinka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_Jazik, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraComboEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_beck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Opt_Kasa_Zaliha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_printer_Size, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_Beckup_15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Email_Server, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Email_Password, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Email_Username, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Email_Adresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_Pos_Kursor_Kol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_Kasa_Art_Model, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_kasa_nivelacija, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_Kasa_GrupaArt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_Kasa_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.opt_Predupred_Zaliha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.prg_Client_Tablet_Display, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Opt_FirmaMultioe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.opt_kusur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_kusur_od, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb_f7_uloga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_brKasa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_server As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_Username As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_Password As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_ok As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_exit As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txt_Database As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_printPOjo As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_bold As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents opt_Fiskalna As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents cmb_Speed As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_port As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_lozinka As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents cmb_Jazik As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraComboEditor1 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_beck As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel16 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents txt_PrinterEmri As System.Windows.Forms.ComboBox
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Opt_Kasa_Zaliha As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraLabel15 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_printer_Size As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents chk_Beckup_15 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraLabel17 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents UltraButton2 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel18 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Email_Server As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Email_Password As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel19 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel20 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Email_Username As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel21 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Email_Adresa As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents chk_Pos_Kursor_Kol As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraLabel24 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chk_Kasa_Art_Model As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraLabel25 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chk_kasa_nivelacija As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraLabel26 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chk_Kasa_GrupaArt As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraLabel27 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel28 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chk_Kasa_0 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents opt_Predupred_Zaliha As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraLabel29 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents prg_Client_Tablet_Display As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraLabel31 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Fiskal_Limit As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel32 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel14 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Opt_FirmaMultioe As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents opt_kusur As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraLabel33 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_kusur_od As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel34 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_f7_uloga As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents Txt_brKasa As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel22 As Infragistics.Win.Misc.UltraLabel
End Class
