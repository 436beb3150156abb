<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mat_Kat_Art_NewPar_Butik
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mat_Kat_Art_NewPar_Butik))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem12 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem21 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem22 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem24 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem25 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1001 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem17 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem18 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3001 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4001 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5001 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5011 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5021 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4017 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5041 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5051 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5071 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35001 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35011 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35071 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20021 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        UltraTab1 = New Infragistics.Win.UltraWinTabControl.UltraTab()
        UltraTab2 = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.t_do = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_od = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.t_kon_golemina = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_Sifra = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.t_kon_Sifra = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Pic_Box = New System.Windows.Forms.PictureBox()
        Me.txt_Bkode = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_naziv = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.btn_Brish = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.btn_Odberi = New Infragistics.Win.Misc.UltraButton()
        Me.t_shkronja = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_tatim_vlera = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_EdMera = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.lbl_PicSelect = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_cmimiextra0 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_MakProiz = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.lnaziv = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Cena_malo_SoDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_cena_malo = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_Kon_Boja = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.txt_Tarifa = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.t_kon_grupa = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.txt_nabCenaSoDDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_nabCena = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.txt_tezina = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraGroupBox2 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Pershkrimi = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.btn_Otkazi = New Infragistics.Win.Misc.UltraButton()
        Me.BTN_PRODOLZI = New Infragistics.Win.Misc.UltraButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.t_do, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_od, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_kon_golemina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Sifra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_kon_Sifra, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Box, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Bkode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_naziv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_EdMera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_MakProiz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Cena_malo_SoDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_cena_malo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_Kon_Boja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Tarifa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t_kon_grupa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_nabCenaSoDDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_nabCena, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.txt_tezina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox2.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.txt_Pershkrimi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.t_do)
        Me.UltraTabPageControl1.Controls.Add(Me.t_od)
        Me.UltraTabPageControl1.Controls.Add(Me.t_kon_golemina)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_Sifra)
        Me.UltraTabPageControl1.Controls.Add(Me.t_kon_Sifra)
        Me.UltraTabPageControl1.Controls.Add(Me.Pic_Box)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_Bkode)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_naziv)
        Me.UltraTabPageControl1.Controls.Add(Me.btn_Brish)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel1)
        Me.UltraTabPageControl1.Controls.Add(Me.btn_Odberi)
        Me.UltraTabPageControl1.Controls.Add(Me.t_shkronja)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel13)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel3)
        Me.UltraTabPageControl1.Controls.Add(Me.lbl_tatim_vlera)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_EdMera)
        Me.UltraTabPageControl1.Controls.Add(Me.lbl_PicSelect)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel4)
        Me.UltraTabPageControl1.Controls.Add(Me.lbl_cmimiextra0)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_MakProiz)
        Me.UltraTabPageControl1.Controls.Add(Me.lnaziv)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel14)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_Cena_malo_SoDDV)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_cena_malo)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel7)
        Me.UltraTabPageControl1.Controls.Add(Me.t_Kon_Boja)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_Tarifa)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel15)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel11)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel12)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel9)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel8)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel16)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel10)
        Me.UltraTabPageControl1.Controls.Add(Me.t_kon_grupa)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_nabCenaSoDDV)
        Me.UltraTabPageControl1.Controls.Add(Me.txt_nabCena)
        resources.ApplyResources(Me.UltraTabPageControl1, "UltraTabPageControl1")
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        '
        't_do
        '
        resources.ApplyResources(Me.t_do, "t_do")
        Me.t_do.MaskInput = "nnn"
        Me.t_do.Name = "t_do"
        Me.t_do.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_do.ReadOnly = True
        Me.t_do.TabStop = False
        '
        't_od
        '
        resources.ApplyResources(Me.t_od, "t_od")
        Me.t_od.MaskInput = "nnn"
        Me.t_od.Name = "t_od"
        Me.t_od.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_od.ReadOnly = True
        Me.t_od.TabStop = False
        '
        't_kon_golemina
        '
        resources.ApplyResources(Me.t_kon_golemina, "t_kon_golemina")
        Me.t_kon_golemina.MaxLength = 6
        Me.t_kon_golemina.Name = "t_kon_golemina"
        '
        'txt_Sifra
        '
        resources.ApplyResources(Me.txt_Sifra, "txt_Sifra")
        Me.txt_Sifra.MaxLength = 6
        Me.txt_Sifra.Name = "txt_Sifra"
        '
        't_kon_Sifra
        '
        resources.ApplyResources(Me.t_kon_Sifra, "t_kon_Sifra")
        Me.t_kon_Sifra.MaxLength = 5
        Me.t_kon_Sifra.Name = "t_kon_Sifra"
        '
        'Pic_Box
        '
        Me.Pic_Box.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Pic_Box, "Pic_Box")
        Me.Pic_Box.Name = "Pic_Box"
        Me.Pic_Box.TabStop = False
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
        'btn_Brish
        '
        Me.btn_Brish.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        resources.ApplyResources(Me.btn_Brish, "btn_Brish")
        Me.btn_Brish.Name = "btn_Brish"
        Me.btn_Brish.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel1
        '
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel1.Appearance = Appearance1
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'btn_Odberi
        '
        Me.btn_Odberi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        resources.ApplyResources(Me.btn_Odberi, "btn_Odberi")
        Me.btn_Odberi.Name = "btn_Odberi"
        Me.btn_Odberi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        't_shkronja
        '
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Me.t_shkronja.Appearance = Appearance2
        resources.ApplyResources(Me.t_shkronja, "t_shkronja")
        Me.t_shkronja.Name = "t_shkronja"
        '
        'UltraLabel13
        '
        Appearance3.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel13.Appearance = Appearance3
        resources.ApplyResources(Me.UltraLabel13, "UltraLabel13")
        Me.UltraLabel13.Name = "UltraLabel13"
        '
        'UltraLabel3
        '
        Appearance4.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel3.Appearance = Appearance4
        resources.ApplyResources(Me.UltraLabel3, "UltraLabel3")
        Me.UltraLabel3.Name = "UltraLabel3"
        '
        'lbl_tatim_vlera
        '
        Appearance5.BackColor = System.Drawing.Color.Transparent
        Me.lbl_tatim_vlera.Appearance = Appearance5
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
        'lbl_PicSelect
        '
        Appearance6.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PicSelect.Appearance = Appearance6
        resources.ApplyResources(Me.lbl_PicSelect, "lbl_PicSelect")
        Me.lbl_PicSelect.Name = "lbl_PicSelect"
        '
        'UltraLabel4
        '
        Appearance17.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel4.Appearance = Appearance17
        resources.ApplyResources(Me.UltraLabel4, "UltraLabel4")
        Me.UltraLabel4.Name = "UltraLabel4"
        '
        'lbl_cmimiextra0
        '
        Appearance1001.BackColor = System.Drawing.Color.Transparent
        Me.lbl_cmimiextra0.Appearance = Appearance1001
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
        Appearance15.BackColor = System.Drawing.Color.Transparent
        Me.lnaziv.Appearance = Appearance15
        resources.ApplyResources(Me.lnaziv, "lnaziv")
        Me.lnaziv.Name = "lnaziv"
        '
        'UltraLabel14
        '
        Appearance24.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel14.Appearance = Appearance24
        resources.ApplyResources(Me.UltraLabel14, "UltraLabel14")
        Me.UltraLabel14.Name = "UltraLabel14"
        '
        'txt_Cena_malo_SoDDV
        '
        resources.ApplyResources(Me.txt_Cena_malo_SoDDV, "txt_Cena_malo_SoDDV")
        Me.txt_Cena_malo_SoDDV.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.txt_Cena_malo_SoDDV.Name = "txt_Cena_malo_SoDDV"
        Me.txt_Cena_malo_SoDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_Cena_malo_SoDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_cena_malo
        '
        resources.ApplyResources(Me.txt_cena_malo, "txt_cena_malo")
        Me.txt_cena_malo.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.txt_cena_malo.Name = "txt_cena_malo"
        Me.txt_cena_malo.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_cena_malo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_cena_malo.ReadOnly = True
        Me.txt_cena_malo.TabStop = False
        '
        'UltraLabel7
        '
        Appearance25.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel7.Appearance = Appearance25
        resources.ApplyResources(Me.UltraLabel7, "UltraLabel7")
        Me.UltraLabel7.Name = "UltraLabel7"
        '
        't_Kon_Boja
        '
        Appearance88.BackColor = System.Drawing.SystemColors.Window
        Appearance88.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.t_Kon_Boja.DisplayLayout.Appearance = Appearance88
        Me.t_Kon_Boja.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.t_Kon_Boja.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance87.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance87.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance87.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance87.BorderColor = System.Drawing.SystemColors.Window
        Me.t_Kon_Boja.DisplayLayout.GroupByBox.Appearance = Appearance87
        Appearance3001.ForeColor = System.Drawing.SystemColors.GrayText
        Me.t_Kon_Boja.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance3001
        Me.t_Kon_Boja.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance4001.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance4001.BackColor2 = System.Drawing.SystemColors.Control
        Appearance4001.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance4001.ForeColor = System.Drawing.SystemColors.GrayText
        Me.t_Kon_Boja.DisplayLayout.GroupByBox.PromptAppearance = Appearance4001
        Me.t_Kon_Boja.DisplayLayout.MaxColScrollRegions = 1
        Me.t_Kon_Boja.DisplayLayout.MaxRowScrollRegions = 1
        Appearance5001.BackColor = System.Drawing.SystemColors.Window
        Appearance5001.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t_Kon_Boja.DisplayLayout.Override.ActiveCellAppearance = Appearance5001
        Appearance5011.BackColor = System.Drawing.SystemColors.Highlight
        Appearance5011.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.t_Kon_Boja.DisplayLayout.Override.ActiveRowAppearance = Appearance5011
        Me.t_Kon_Boja.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.t_Kon_Boja.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance5021.BackColor = System.Drawing.SystemColors.Window
        Me.t_Kon_Boja.DisplayLayout.Override.CardAreaAppearance = Appearance5021
        Appearance4017.BorderColor = System.Drawing.Color.Silver
        Appearance4017.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.t_Kon_Boja.DisplayLayout.Override.CellAppearance = Appearance4017
        Me.t_Kon_Boja.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.t_Kon_Boja.DisplayLayout.Override.CellPadding = 0
        Appearance5041.BackColor = System.Drawing.SystemColors.Control
        Appearance5041.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance5041.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance5041.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5041.BorderColor = System.Drawing.SystemColors.Window
        Me.t_Kon_Boja.DisplayLayout.Override.GroupByRowAppearance = Appearance5041
        resources.ApplyResources(Appearance5051, "Appearance21")
        Me.t_Kon_Boja.DisplayLayout.Override.HeaderAppearance = Appearance5051
        Me.t_Kon_Boja.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.t_Kon_Boja.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance10.BackColor = System.Drawing.SystemColors.Window
        Appearance10.BorderColor = System.Drawing.Color.Silver
        Me.t_Kon_Boja.DisplayLayout.Override.RowAppearance = Appearance10
        Me.t_Kon_Boja.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance5071.BackColor = System.Drawing.SystemColors.ControlLight
        Me.t_Kon_Boja.DisplayLayout.Override.TemplateAddRowAppearance = Appearance5071
        Me.t_Kon_Boja.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.t_Kon_Boja.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.t_Kon_Boja.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.t_Kon_Boja, "t_Kon_Boja")
        Me.t_Kon_Boja.Name = "t_Kon_Boja"
        '
        'txt_Tarifa
        '
        Appearance21.BackColor = System.Drawing.SystemColors.Window
        Appearance21.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.txt_Tarifa.DisplayLayout.Appearance = Appearance21
        Me.txt_Tarifa.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txt_Tarifa.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance26.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance26.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance26.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance26.BorderColor = System.Drawing.SystemColors.Window
        Me.txt_Tarifa.DisplayLayout.GroupByBox.Appearance = Appearance26
        Appearance27.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txt_Tarifa.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance27
        Me.txt_Tarifa.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance28.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance28.BackColor2 = System.Drawing.SystemColors.Control
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance28.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txt_Tarifa.DisplayLayout.GroupByBox.PromptAppearance = Appearance28
        Me.txt_Tarifa.DisplayLayout.MaxColScrollRegions = 1
        Me.txt_Tarifa.DisplayLayout.MaxRowScrollRegions = 1
        Appearance29.BackColor = System.Drawing.SystemColors.Window
        Appearance29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txt_Tarifa.DisplayLayout.Override.ActiveCellAppearance = Appearance29
        Appearance33.BackColor = System.Drawing.SystemColors.Highlight
        Appearance33.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.txt_Tarifa.DisplayLayout.Override.ActiveRowAppearance = Appearance33
        Me.txt_Tarifa.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.txt_Tarifa.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance34.BackColor = System.Drawing.SystemColors.Window
        Me.txt_Tarifa.DisplayLayout.Override.CardAreaAppearance = Appearance34
        Appearance31.BorderColor = System.Drawing.Color.Silver
        Appearance31.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.txt_Tarifa.DisplayLayout.Override.CellAppearance = Appearance31
        Me.txt_Tarifa.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.txt_Tarifa.DisplayLayout.Override.CellPadding = 0
        Appearance35001.BackColor = System.Drawing.SystemColors.Control
        Appearance35001.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance35001.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance35001.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance35001.BorderColor = System.Drawing.SystemColors.Window
        Me.txt_Tarifa.DisplayLayout.Override.GroupByRowAppearance = Appearance35001
        resources.ApplyResources(Appearance35011, "Appearance33")
        Me.txt_Tarifa.DisplayLayout.Override.HeaderAppearance = Appearance35011
        Me.txt_Tarifa.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.txt_Tarifa.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance38.BackColor = System.Drawing.SystemColors.Window
        Appearance38.BorderColor = System.Drawing.Color.Silver
        Me.txt_Tarifa.DisplayLayout.Override.RowAppearance = Appearance38
        Me.txt_Tarifa.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance35071.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txt_Tarifa.DisplayLayout.Override.TemplateAddRowAppearance = Appearance35071
        Me.txt_Tarifa.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.txt_Tarifa.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.txt_Tarifa.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.txt_Tarifa, "txt_Tarifa")
        Me.txt_Tarifa.Name = "txt_Tarifa"
        '
        'UltraLabel15
        '
        Appearance41.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel15.Appearance = Appearance41
        resources.ApplyResources(Me.UltraLabel15, "UltraLabel15")
        Me.UltraLabel15.Name = "UltraLabel15"
        '
        'UltraLabel11
        '
        Appearance42.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel11.Appearance = Appearance42
        resources.ApplyResources(Me.UltraLabel11, "UltraLabel11")
        Me.UltraLabel11.Name = "UltraLabel11"
        '
        'UltraLabel12
        '
        Appearance43.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel12.Appearance = Appearance43
        resources.ApplyResources(Me.UltraLabel12, "UltraLabel12")
        Me.UltraLabel12.Name = "UltraLabel12"
        '
        'UltraLabel9
        '
        Appearance44.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel9.Appearance = Appearance44
        resources.ApplyResources(Me.UltraLabel9, "UltraLabel9")
        Me.UltraLabel9.Name = "UltraLabel9"
        '
        'UltraLabel8
        '
        Appearance45.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel8.Appearance = Appearance45
        resources.ApplyResources(Me.UltraLabel8, "UltraLabel8")
        Me.UltraLabel8.Name = "UltraLabel8"
        '
        'UltraLabel16
        '
        Appearance46.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel16.Appearance = Appearance46
        resources.ApplyResources(Me.UltraLabel16, "UltraLabel16")
        Me.UltraLabel16.Name = "UltraLabel16"
        '
        'UltraLabel10
        '
        Appearance62.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel10.Appearance = Appearance62
        resources.ApplyResources(Me.UltraLabel10, "UltraLabel10")
        Me.UltraLabel10.Name = "UltraLabel10"
        '
        't_kon_grupa
        '
        Appearance74.BackColor = System.Drawing.SystemColors.Window
        Appearance74.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.t_kon_grupa.DisplayLayout.Appearance = Appearance74
        Me.t_kon_grupa.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.t_kon_grupa.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance30.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance30.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance30.BorderColor = System.Drawing.SystemColors.Window
        Me.t_kon_grupa.DisplayLayout.GroupByBox.Appearance = Appearance30
        Appearance23.ForeColor = System.Drawing.SystemColors.GrayText
        Me.t_kon_grupa.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance23
        Me.t_kon_grupa.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance18.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance18.BackColor2 = System.Drawing.SystemColors.Control
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance18.ForeColor = System.Drawing.SystemColors.GrayText
        Me.t_kon_grupa.DisplayLayout.GroupByBox.PromptAppearance = Appearance18
        Me.t_kon_grupa.DisplayLayout.MaxColScrollRegions = 1
        Me.t_kon_grupa.DisplayLayout.MaxRowScrollRegions = 1
        Appearance61.BackColor = System.Drawing.SystemColors.Window
        Appearance61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.t_kon_grupa.DisplayLayout.Override.ActiveCellAppearance = Appearance61
        Appearance69.BackColor = System.Drawing.SystemColors.Highlight
        Appearance69.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.t_kon_grupa.DisplayLayout.Override.ActiveRowAppearance = Appearance69
        Me.t_kon_grupa.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.t_kon_grupa.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance79.BackColor = System.Drawing.SystemColors.Window
        Me.t_kon_grupa.DisplayLayout.Override.CardAreaAppearance = Appearance79
        Appearance85.BorderColor = System.Drawing.Color.Silver
        Appearance85.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.t_kon_grupa.DisplayLayout.Override.CellAppearance = Appearance85
        Me.t_kon_grupa.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.t_kon_grupa.DisplayLayout.Override.CellPadding = 0
        Appearance58.BackColor = System.Drawing.SystemColors.Control
        Appearance58.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance58.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance58.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance58.BorderColor = System.Drawing.SystemColors.Window
        Me.t_kon_grupa.DisplayLayout.Override.GroupByRowAppearance = Appearance58
        resources.ApplyResources(Appearance52, "Appearance52")
        Me.t_kon_grupa.DisplayLayout.Override.HeaderAppearance = Appearance52
        Me.t_kon_grupa.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.t_kon_grupa.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance20101.BackColor = System.Drawing.SystemColors.Window
        Appearance20101.BorderColor = System.Drawing.Color.Silver
        Me.t_kon_grupa.DisplayLayout.Override.RowAppearance = Appearance20101
        Me.t_kon_grupa.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance20021.BackColor = System.Drawing.SystemColors.ControlLight
        Me.t_kon_grupa.DisplayLayout.Override.TemplateAddRowAppearance = Appearance20021
        Me.t_kon_grupa.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.t_kon_grupa.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.t_kon_grupa.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        resources.ApplyResources(Me.t_kon_grupa, "t_kon_grupa")
        Me.t_kon_grupa.Name = "t_kon_grupa"
        '
        'txt_nabCenaSoDDV
        '
        resources.ApplyResources(Me.txt_nabCenaSoDDV, "txt_nabCenaSoDDV")
        Me.txt_nabCenaSoDDV.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.txt_nabCenaSoDDV.Name = "txt_nabCenaSoDDV"
        Me.txt_nabCenaSoDDV.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_nabCenaSoDDV.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'txt_nabCena
        '
        resources.ApplyResources(Me.txt_nabCena, "txt_nabCena")
        Me.txt_nabCena.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.txt_nabCena.Name = "txt_nabCena"
        Me.txt_nabCena.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_nabCena.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_nabCena.ReadOnly = True
        Me.txt_nabCena.TabStop = False
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.txt_tezina)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel19)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel6)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox2)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox1)
        resources.ApplyResources(Me.UltraTabPageControl2, "UltraTabPageControl2")
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        '
        'txt_tezina
        '
        resources.ApplyResources(Me.txt_tezina, "txt_tezina")
        Me.txt_tezina.MaskInput = "nnn,nnn.nnnn"
        Me.txt_tezina.Name = "txt_tezina"
        Me.txt_tezina.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_tezina.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        '
        'UltraLabel19
        '
        Appearance19.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel19.Appearance = Appearance19
        resources.ApplyResources(Me.UltraLabel19, "UltraLabel19")
        Me.UltraLabel19.Name = "UltraLabel19"
        '
        'UltraLabel6
        '
        Appearance20.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel6.Appearance = Appearance20
        resources.ApplyResources(Me.UltraLabel6, "UltraLabel6")
        Me.UltraLabel6.Name = "UltraLabel6"
        '
        'UltraGroupBox2
        '
        Appearance22.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox2.Appearance = Appearance22
        Me.UltraGroupBox2.Controls.Add(Me.PictureBox4)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel5)
        Me.UltraGroupBox2.Controls.Add(Me.Button4)
        Me.UltraGroupBox2.Controls.Add(Me.PictureBox1)
        Me.UltraGroupBox2.Controls.Add(Me.Button1)
        Me.UltraGroupBox2.Controls.Add(Me.Button3)
        Me.UltraGroupBox2.Controls.Add(Me.PictureBox2)
        Me.UltraGroupBox2.Controls.Add(Me.Button2)
        Me.UltraGroupBox2.Controls.Add(Me.PictureBox3)
        resources.ApplyResources(Me.UltraGroupBox2, "UltraGroupBox2")
        Me.UltraGroupBox2.Name = "UltraGroupBox2"
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        '
        'UltraLabel5
        '
        Appearance32.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel5.Appearance = Appearance32
        resources.ApplyResources(Me.UltraLabel5, "UltraLabel5")
        Me.UltraLabel5.Name = "UltraLabel5"
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        '
        'UltraGroupBox1
        '
        Appearance35.BackColor = System.Drawing.Color.Transparent
        Me.UltraGroupBox1.Appearance = Appearance35
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel2)
        Me.UltraGroupBox1.Controls.Add(Me.txt_Pershkrimi)
        resources.ApplyResources(Me.UltraGroupBox1, "UltraGroupBox1")
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        '
        'UltraLabel2
        '
        Appearance53.BackColor = System.Drawing.Color.Transparent
        Me.UltraLabel2.Appearance = Appearance53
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
        Me.btn_Otkazi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        resources.ApplyResources(Me.btn_Otkazi, "btn_Otkazi")
        Me.btn_Otkazi.Name = "btn_Otkazi"
        Me.btn_Otkazi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'BTN_PRODOLZI
        '
        Me.BTN_PRODOLZI.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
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
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        resources.ApplyResources(Me.UltraTabControl1, "UltraTabControl1")
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.VisualStudio2005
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
        'Mat_Kat_Art_NewPar_Butik
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btn_Otkazi)
        Me.Controls.Add(Me.BTN_PRODOLZI)
        Me.Controls.Add(Me.UltraTabControl1)
        Me.Name = "Mat_Kat_Art_NewPar_Butik"
        Me.ShowIcon = False
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.t_do, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_od, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_kon_golemina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Sifra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_kon_Sifra, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Box, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Bkode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_naziv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_EdMera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_MakProiz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Cena_malo_SoDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_cena_malo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_Kon_Boja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Tarifa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t_kon_grupa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_nabCenaSoDDV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_nabCena, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl2.PerformLayout()
        CType(Me.txt_tezina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox2.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraGroupBox1.PerformLayout()
        CType(Me.txt_Pershkrimi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
