<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fin_NewLook_Stavki
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fin_NewLook_Stavki))
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraButton7 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton2 = New Infragistics.Win.Misc.UltraButton()
        Me.txt_dolzi = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_pobaruva = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_raz_dolzi = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.txt_raz_pod = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.btn_Snimi = New Infragistics.Win.Misc.UltraButton()
        Me.btn_print = New Infragistics.Win.Misc.UltraButton()
        Me.b_DnevenPromet = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton3 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton4 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton6 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton5 = New Infragistics.Win.Misc.UltraButton()
        Me.txt_subanalEmri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_analemri = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lbl_Sub = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraFormManager1 = New Infragistics.Win.UltraWinForm.UltraFormManager(Me.components)
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Left = New Infragistics.Win.UltraWinForm.UltraFormDockArea()
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Right = New Infragistics.Win.UltraWinForm.UltraFormDockArea()
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Top = New Infragistics.Win.UltraWinForm.UltraFormDockArea()
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Bottom = New Infragistics.Win.UltraWinForm.UltraFormDockArea()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_nalogbr = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_tipNalog = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txt_tipnalogime = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lbl_konto = New System.Windows.Forms.Label()
        Me.lbl_kontoemri = New System.Windows.Forms.Label()
        Me.txt_Datum = New Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ИзмениИмеНаКонтоToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ИзмениИмеНаСубКонтоToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DG = New Jalvelix.EnterAsTabDataGridView()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New Infragistics.Win.UltraDataGridView.UltraDateTimeEditorColumn(Me.components)
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        CType(Me.txt_dolzi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_pobaruva, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_raz_dolzi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_raz_pod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_subanalEmri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_analemri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraFormManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_nalogbr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_tipNalog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_tipnalogime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraPanel1
        '
        '
        'UltraPanel1.ClientArea
        '
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton7)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton2)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_dolzi)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_pobaruva)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_raz_dolzi)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_raz_pod)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_Snimi)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.btn_print)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.b_DnevenPromet)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton3)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton4)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton6)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraButton5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_subanalEmri)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.txt_analemri)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.lbl_Sub)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel1)
        resources.ApplyResources(Me.UltraPanel1, "UltraPanel1")
        Me.UltraPanel1.Name = "UltraPanel1"
        '
        'UltraButton7
        '
        Me.UltraButton7.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        resources.ApplyResources(Me.UltraButton7, "UltraButton7")
        Me.UltraButton7.Name = "UltraButton7"
        Me.UltraButton7.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton2
        '
        Me.UltraButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        resources.ApplyResources(Me.UltraButton2, "UltraButton2")
        Me.UltraButton2.Name = "UltraButton2"
        Me.UltraButton2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txt_dolzi
        '
        Me.txt_dolzi.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.UltraFlat
        resources.ApplyResources(Me.txt_dolzi, "txt_dolzi")
        Me.txt_dolzi.MaskInput = "{LOC}-nnn,nnn,nnn.nn"
        Me.txt_dolzi.Name = "txt_dolzi"
        Me.txt_dolzi.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_dolzi.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_dolzi.ReadOnly = True
        Me.txt_dolzi.TabStop = False
        '
        'txt_pobaruva
        '
        Me.txt_pobaruva.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.UltraFlat
        resources.ApplyResources(Me.txt_pobaruva, "txt_pobaruva")
        Me.txt_pobaruva.MaskInput = "{LOC}-nnn,nnn,nnn.nn"
        Me.txt_pobaruva.Name = "txt_pobaruva"
        Me.txt_pobaruva.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_pobaruva.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_pobaruva.ReadOnly = True
        Me.txt_pobaruva.TabStop = False
        '
        'txt_raz_dolzi
        '
        Me.txt_raz_dolzi.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.UltraFlat
        resources.ApplyResources(Me.txt_raz_dolzi, "txt_raz_dolzi")
        Me.txt_raz_dolzi.MaskInput = "{LOC}-nnn,nnn,nnn.nn"
        Me.txt_raz_dolzi.Name = "txt_raz_dolzi"
        Me.txt_raz_dolzi.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_raz_dolzi.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_raz_dolzi.ReadOnly = True
        Me.txt_raz_dolzi.TabStop = False
        '
        'txt_raz_pod
        '
        Me.txt_raz_pod.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.UltraFlat
        resources.ApplyResources(Me.txt_raz_pod, "txt_raz_pod")
        Me.txt_raz_pod.MaskInput = "{LOC}-nnn,nnn,nnn.nn"
        Me.txt_raz_pod.Name = "txt_raz_pod"
        Me.txt_raz_pod.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txt_raz_pod.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_raz_pod.ReadOnly = True
        Me.txt_raz_pod.TabStop = False
        '
        'btn_Snimi
        '
        Appearance34.Image = Global.Jalvelix.My.Resources.Resources.F9_incizo_24
        Me.btn_Snimi.Appearance = Appearance34
        Me.btn_Snimi.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        resources.ApplyResources(Me.btn_Snimi, "btn_Snimi")
        Me.btn_Snimi.Name = "btn_Snimi"
        Me.btn_Snimi.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btn_print
        '
        Appearance35.Image = Global.Jalvelix.My.Resources.Resources.print_32
        Me.btn_print.Appearance = Appearance35
        Me.btn_print.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        resources.ApplyResources(Me.btn_print, "btn_print")
        Me.btn_print.Name = "btn_print"
        Me.btn_print.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'b_DnevenPromet
        '
        Me.b_DnevenPromet.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        resources.ApplyResources(Me.b_DnevenPromet, "b_DnevenPromet")
        Me.b_DnevenPromet.Name = "b_DnevenPromet"
        Me.b_DnevenPromet.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton3
        '
        Appearance36.Image = Global.Jalvelix.My.Resources.Resources._32_invoice
        Me.UltraButton3.Appearance = Appearance36
        Me.UltraButton3.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        resources.ApplyResources(Me.UltraButton3, "UltraButton3")
        Me.UltraButton3.Name = "UltraButton3"
        Me.UltraButton3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton4
        '
        Appearance38.Image = Global.Jalvelix.My.Resources.Resources.incizo_24
        Me.UltraButton4.Appearance = Appearance38
        Me.UltraButton4.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        resources.ApplyResources(Me.UltraButton4, "UltraButton4")
        Me.UltraButton4.Name = "UltraButton4"
        Me.UltraButton4.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton6
        '
        Me.UltraButton6.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        resources.ApplyResources(Me.UltraButton6, "UltraButton6")
        Me.UltraButton6.Name = "UltraButton6"
        Me.UltraButton6.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton5
        '
        Appearance37.Image = Global.Jalvelix.My.Resources.Resources._exit
        Me.UltraButton5.Appearance = Appearance37
        Me.UltraButton5.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        resources.ApplyResources(Me.UltraButton5, "UltraButton5")
        Me.UltraButton5.Name = "UltraButton5"
        Me.UltraButton5.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txt_subanalEmri
        '
        Me.txt_subanalEmri.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.UltraFlat
        resources.ApplyResources(Me.txt_subanalEmri, "txt_subanalEmri")
        Me.txt_subanalEmri.Name = "txt_subanalEmri"
        Me.txt_subanalEmri.ReadOnly = True
        Me.txt_subanalEmri.TabStop = False
        '
        'txt_analemri
        '
        Me.txt_analemri.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.UltraFlat
        resources.ApplyResources(Me.txt_analemri, "txt_analemri")
        Me.txt_analemri.Name = "txt_analemri"
        Me.txt_analemri.ReadOnly = True
        Me.txt_analemri.TabStop = False
        '
        'lbl_Sub
        '
        resources.ApplyResources(Me.lbl_Sub, "lbl_Sub")
        Me.lbl_Sub.Name = "lbl_Sub"
        '
        'UltraLabel1
        '
        resources.ApplyResources(Me.UltraLabel1, "UltraLabel1")
        Me.UltraLabel1.Name = "UltraLabel1"
        '
        'UltraFormManager1
        '
        Me.UltraFormManager1.Form = Me
        '
        '_Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Left
        '
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Left.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Left.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Left.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Left
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Left.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Left.FormManager = Me.UltraFormManager1
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Left.InitialResizeAreaExtent = 8
        resources.ApplyResources(Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Left, "_Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Left")
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Left.Name = "_Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Left"
        '
        '_Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Right
        '
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Right.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Right.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Right.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Right
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Right.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Right.FormManager = Me.UltraFormManager1
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Right.InitialResizeAreaExtent = 8
        resources.ApplyResources(Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Right, "_Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Right")
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Right.Name = "_Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Right"
        '
        '_Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Top
        '
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Top.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Top.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Top
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Top.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Top.FormManager = Me.UltraFormManager1
        resources.ApplyResources(Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Top, "_Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Top")
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Top.Name = "_Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Top"
        '
        '_Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Bottom
        '
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Bottom.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Bottom.DockedPosition = Infragistics.Win.UltraWinForm.DockedPosition.Bottom
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Bottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Bottom.FormManager = Me.UltraFormManager1
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Bottom.InitialResizeAreaExtent = 8
        resources.ApplyResources(Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Bottom, "_Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Bottom")
        Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Bottom.Name = "_Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Bottom"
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
        'UltraLabel4
        '
        resources.ApplyResources(Me.UltraLabel4, "UltraLabel4")
        Me.UltraLabel4.Name = "UltraLabel4"
        '
        'UltraLabel5
        '
        resources.ApplyResources(Me.UltraLabel5, "UltraLabel5")
        Me.UltraLabel5.Name = "UltraLabel5"
        '
        'txt_nalogbr
        '
        Me.txt_nalogbr.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.UltraFlat
        resources.ApplyResources(Me.txt_nalogbr, "txt_nalogbr")
        Me.txt_nalogbr.Name = "txt_nalogbr"
        Me.txt_nalogbr.ReadOnly = True
        Me.txt_nalogbr.TabStop = False
        '
        'txt_tipNalog
        '
        Me.txt_tipNalog.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.UltraFlat
        resources.ApplyResources(Me.txt_tipNalog, "txt_tipNalog")
        Me.txt_tipNalog.Name = "txt_tipNalog"
        Me.txt_tipNalog.ReadOnly = True
        Me.txt_tipNalog.TabStop = False
        '
        'txt_tipnalogime
        '
        Me.txt_tipnalogime.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.UltraFlat
        resources.ApplyResources(Me.txt_tipnalogime, "txt_tipnalogime")
        Me.txt_tipnalogime.Name = "txt_tipnalogime"
        Me.txt_tipnalogime.ReadOnly = True
        Me.txt_tipnalogime.TabStop = False
        '
        'lbl_konto
        '
        resources.ApplyResources(Me.lbl_konto, "lbl_konto")
        Me.lbl_konto.Name = "lbl_konto"
        '
        'lbl_kontoemri
        '
        resources.ApplyResources(Me.lbl_kontoemri, "lbl_kontoemri")
        Me.lbl_kontoemri.Name = "lbl_kontoemri"
        '
        'txt_Datum
        '
        Me.txt_Datum.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.DateTime
        Me.txt_Datum.InputMask = "{date}"
        resources.ApplyResources(Me.txt_Datum, "txt_Datum")
        Me.txt_Datum.Name = "txt_Datum"
        Me.txt_Datum.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txt_Datum.ReadOnly = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ИзмениИмеНаКонтоToolStripMenuItem, Me.ИзмениИмеНаСубКонтоToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        'ИзмениИмеНаКонтоToolStripMenuItem
        '
        Me.ИзмениИмеНаКонтоToolStripMenuItem.Name = "ИзмениИмеНаКонтоToolStripMenuItem"
        resources.ApplyResources(Me.ИзмениИмеНаКонтоToolStripMenuItem, "ИзмениИмеНаКонтоToolStripMenuItem")
        '
        'ИзмениИмеНаСубКонтоToolStripMenuItem
        '
        Me.ИзмениИмеНаСубКонтоToolStripMenuItem.Name = "ИзмениИмеНаСубКонтоToolStripMenuItem"
        resources.ApplyResources(Me.ИзмениИмеНаСубКонтоToolStripMenuItem, "ИзмениИмеНаСубКонтоToolStripMenuItem")
        '
        'DG
        '
        resources.ApplyResources(Me.DG, "DG")
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column7, Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column14, Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column8, Me.Column15, Me.Column16, Me.Column17})
        Me.DG.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DG.Name = "DG"
        '
        'Column7
        '
        resources.ApplyResources(Me.Column7, "Column7")
        Me.Column7.MaxInputLength = 3
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column9
        '
        Me.Column9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column9.DefaultNewRowValue = resources.GetObject("Column9.DefaultNewRowValue")
        Me.Column9.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.System
        Me.Column9.DropDownCalendarAlignment = Infragistics.Win.DropDownListAlignment.Left
        resources.ApplyResources(Me.Column9, "Column9")
        Me.Column9.MaskInput = Nothing
        Me.Column9.Name = "Column9"
        Me.Column9.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column9.SpinButtonAlignment = Infragistics.Win.SpinButtonDisplayStyle.None
        '
        'Column10
        '
        Me.Column10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.Column10, "Column10")
        Me.Column10.MaxInputLength = 6
        Me.Column10.Name = "Column10"
        Me.Column10.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column11
        '
        Me.Column11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        resources.ApplyResources(Me.Column11, "Column11")
        Me.Column11.MaxInputLength = 150
        Me.Column11.Name = "Column11"
        Me.Column11.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column12
        '
        Me.Column12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Column12.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.Column12, "Column12")
        Me.Column12.Name = "Column12"
        Me.Column12.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column13
        '
        Me.Column13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Column13.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.Column13, "Column13")
        Me.Column13.Name = "Column13"
        Me.Column13.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column14
        '
        Me.Column14.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(Me.Column14, "Column14")
        Me.Column14.MaxInputLength = 15
        Me.Column14.Name = "Column14"
        Me.Column14.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column1
        '
        resources.ApplyResources(Me.Column1, "Column1")
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.Column2, "Column2")
        Me.Column2.MaxInputLength = 6
        Me.Column2.Name = "Column2"
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column3
        '
        resources.ApplyResources(Me.Column3, "Column3")
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column4
        '
        resources.ApplyResources(Me.Column4, "Column4")
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Column5
        '
        DataGridViewCellStyle8.Format = "d"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle8
        resources.ApplyResources(Me.Column5, "Column5")
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.Column6, "Column6")
        Me.Column6.Name = "Column6"
        '
        'Column8
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N4"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle10
        resources.ApplyResources(Me.Column8, "Column8")
        Me.Column8.Name = "Column8"
        '
        'Column15
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.Column15, "Column15")
        Me.Column15.Name = "Column15"
        '
        'Column16
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.Column16.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.Column16, "Column16")
        Me.Column16.Name = "Column16"
        '
        'Column17
        '
        resources.ApplyResources(Me.Column17, "Column17")
        Me.Column17.Name = "Column17"
        '
        'Fin_NewLook_Stavki
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.UltraPanel1)
        Me.Controls.Add(Me.txt_Datum)
        Me.Controls.Add(Me.lbl_kontoemri)
        Me.Controls.Add(Me.lbl_konto)
        Me.Controls.Add(Me.DG)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.txt_tipnalogime)
        Me.Controls.Add(Me.txt_tipNalog)
        Me.Controls.Add(Me.txt_nalogbr)
        Me.Controls.Add(Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Left)
        Me.Controls.Add(Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Right)
        Me.Controls.Add(Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Top)
        Me.Controls.Add(Me._Fin_Nov_Nalog_Stavki_UltraFormManager_Dock_Area_Bottom)
        Me.Name = "Fin_NewLook_Stavki"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.UltraPanel1.ClientArea.ResumeLayout(False)
        Me.UltraPanel1.ClientArea.PerformLayout()
        Me.UltraPanel1.ResumeLayout(False)
        CType(Me.txt_dolzi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_pobaruva, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_raz_dolzi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_raz_pod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_subanalEmri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_analemri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraFormManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_nalogbr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_tipNalog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_tipnalogime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
