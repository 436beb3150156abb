Partial Class fin_DDV_prijava
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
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
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraGroupBox2 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.a1 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel24 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel30 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel()
        Me.a3 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel80 = New Infragistics.Win.Misc.UltraLabel()
        Me.a5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.a8 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel81 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel()
        Me.a7 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel23 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel()
        Me.a9 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel82 = New Infragistics.Win.Misc.UltraLabel()
        Me.a10 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel22 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.a11 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel53 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel25 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.a16 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel47 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel44 = New Infragistics.Win.Misc.UltraLabel()
        Me.a20 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel()
        Me.a19 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a17 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.a14 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a2 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a15 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a4 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a12 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a6 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a13 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.a21 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.c32 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.UltraLabel31 = New Infragistics.Win.Misc.UltraLabel()
        Me.c31 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.UltraLabel34 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel()
        Me.a23 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel51 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel37 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel48 = New Infragistics.Win.Misc.UltraLabel()
        Me.a25 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel45 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel40 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel42 = New Infragistics.Win.Misc.UltraLabel()
        Me.a27 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel39 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel43 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel36 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel46 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel33 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel49 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel()
        Me.a22 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a24 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a26 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a28 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a29 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a30 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a31 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel41 = New Infragistics.Win.Misc.UltraLabel()
        Me.a32 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel38 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel32 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel35 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel52 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.p8 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel60 = New Infragistics.Win.Misc.UltraLabel()
        Me.p7 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel59 = New Infragistics.Win.Misc.UltraLabel()
        Me.p6 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel58 = New Infragistics.Win.Misc.UltraLabel()
        Me.p5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel57 = New Infragistics.Win.Misc.UltraLabel()
        Me.p4 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel56 = New Infragistics.Win.Misc.UltraLabel()
        Me.p3 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel55 = New Infragistics.Win.Misc.UltraLabel()
        Me.p2 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel54 = New Infragistics.Win.Misc.UltraLabel()
        Me.p1 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel50 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.DG_Zal = New Jalvelix.EnterAsTabDataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Zal_Vkupno_DDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.Zal_Vkupno_iznos = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel107 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel106 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.DG_IPDO = New Jalvelix.EnterAsTabDataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IPDO_Vkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel109 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabPageControl5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.DG_IPDO_P = New Jalvelix.EnterAsTabDataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IPDO_P_DDV = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.IPDO_P_Vkupno = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel108 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel110 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.utab2 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.tabi = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.f6 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.f26 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.f20 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.f24 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.f19 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel103 = New Infragistics.Win.Misc.UltraLabel()
        Me.f32 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.f31 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.f30 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.f29 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.f28 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.f15 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.f22 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.f21 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.f27 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.f18 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.f17 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.f23 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.f25 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.f14 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.f16 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.f13 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.f12 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.f11 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.f10 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.f9 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.f8 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.f7 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.f5 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.f4 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.f3 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.f2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.f1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel61 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel62 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel63 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel64 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel65 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel66 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel67 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel68 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel69 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel70 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel71 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel72 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel73 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel74 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel75 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel76 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel77 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel78 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel83 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel84 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel85 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel86 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel87 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel88 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel89 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel90 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel91 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel92 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel93 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel94 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel95 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel96 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel97 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel98 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel79 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraPanel1 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraLabel102 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel101 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel100 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_emri = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel104 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl_edb = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel99 = New Infragistics.Win.Misc.UltraLabel()
        Me.cmb_rok = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.cmb_Do = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.cmb_OD = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.UltraPanel2 = New Infragistics.Win.Misc.UltraPanel()
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox2.SuspendLayout()
        CType(Me.a1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.a21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.p8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl6.SuspendLayout()
        CType(Me.DG_Zal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Zal_Vkupno_DDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Zal_Vkupno_iznos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl4.SuspendLayout()
        CType(Me.DG_IPDO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IPDO_Vkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl5.SuspendLayout()
        CType(Me.DG_IPDO_P, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IPDO_P_DDV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IPDO_P_Vkupno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.utab2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utab2.SuspendLayout()
        Me.tabi.SuspendLayout()
        CType(Me.f6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraPanel1.ClientArea.SuspendLayout()
        Me.UltraPanel1.SuspendLayout()
        CType(Me.cmb_rok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_Do, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb_OD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraPanel2.ClientArea.SuspendLayout()
        Me.UltraPanel2.SuspendLayout()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.AutoScroll = True
        Me.UltraTabPageControl3.Controls.Add(Me.UltraGroupBox2)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraGroupBox1)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel52)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel2)
        Me.UltraTabPageControl3.Controls.Add(Me.GroupBox1)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(1007, 711)
        '
        'UltraGroupBox2
        '
        Me.UltraGroupBox2.Controls.Add(Me.a1)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel24)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel12)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel20)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel30)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel1)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel27)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel4)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel19)
        Me.UltraGroupBox2.Controls.Add(Me.a3)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel21)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel7)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel80)
        Me.UltraGroupBox2.Controls.Add(Me.a5)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel6)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel10)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel3)
        Me.UltraGroupBox2.Controls.Add(Me.a8)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel29)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel81)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel26)
        Me.UltraGroupBox2.Controls.Add(Me.a7)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel23)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel13)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel17)
        Me.UltraGroupBox2.Controls.Add(Me.a9)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel14)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel16)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel82)
        Me.UltraGroupBox2.Controls.Add(Me.a10)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel11)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel22)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel8)
        Me.UltraGroupBox2.Controls.Add(Me.a11)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel53)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel25)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel5)
        Me.UltraGroupBox2.Controls.Add(Me.a16)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel47)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel44)
        Me.UltraGroupBox2.Controls.Add(Me.a20)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel18)
        Me.UltraGroupBox2.Controls.Add(Me.a19)
        Me.UltraGroupBox2.Controls.Add(Me.a18)
        Me.UltraGroupBox2.Controls.Add(Me.a17)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel9)
        Me.UltraGroupBox2.Controls.Add(Me.a14)
        Me.UltraGroupBox2.Controls.Add(Me.a2)
        Me.UltraGroupBox2.Controls.Add(Me.a15)
        Me.UltraGroupBox2.Controls.Add(Me.a4)
        Me.UltraGroupBox2.Controls.Add(Me.a12)
        Me.UltraGroupBox2.Controls.Add(Me.a6)
        Me.UltraGroupBox2.Controls.Add(Me.a13)
        Me.UltraGroupBox2.Location = New System.Drawing.Point(19, 25)
        Me.UltraGroupBox2.Name = "UltraGroupBox2"
        Me.UltraGroupBox2.Size = New System.Drawing.Size(961, 419)
        Me.UltraGroupBox2.TabIndex = 33
        Me.UltraGroupBox2.Text = "ПРОМЕТ НА ДОБРА И УСЛУГИ"
        '
        'a1
        '
        Me.a1.Location = New System.Drawing.Point(548, 22)
        Me.a1.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a1.Name = "a1"
        Me.a1.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.a1.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a1.Size = New System.Drawing.Size(145, 24)
        Me.a1.TabIndex = 0
        '
        'UltraLabel24
        '
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Appearance1.TextHAlignAsString = "Right"
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel24.Appearance = Appearance1
        Me.UltraLabel24.Location = New System.Drawing.Point(511, 262)
        Me.UltraLabel24.Name = "UltraLabel24"
        Me.UltraLabel24.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel24.TabIndex = 2
        Me.UltraLabel24.Text = "12"
        '
        'UltraLabel12
        '
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel12.Appearance = Appearance2
        Me.UltraLabel12.Location = New System.Drawing.Point(724, 382)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(70, 24)
        Me.UltraLabel12.TabIndex = 2
        Me.UltraLabel12.Text = "20"
        '
        'UltraLabel20
        '
        Appearance3.BackColor = System.Drawing.Color.Transparent
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel20.Appearance = Appearance3
        Me.UltraLabel20.Location = New System.Drawing.Point(511, 292)
        Me.UltraLabel20.Name = "UltraLabel20"
        Me.UltraLabel20.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel20.TabIndex = 2
        Me.UltraLabel20.Text = "14"
        '
        'UltraLabel30
        '
        Appearance4.BackColor = System.Drawing.Color.Transparent
        Appearance4.TextHAlignAsString = "Right"
        Appearance4.TextVAlignAsString = "Middle"
        Me.UltraLabel30.Appearance = Appearance4
        Me.UltraLabel30.Location = New System.Drawing.Point(724, 352)
        Me.UltraLabel30.Name = "UltraLabel30"
        Me.UltraLabel30.Size = New System.Drawing.Size(70, 24)
        Me.UltraLabel30.TabIndex = 2
        Me.UltraLabel30.Text = "19"
        '
        'UltraLabel1
        '
        Appearance5.BackColor = System.Drawing.Color.Transparent
        Appearance5.TextHAlignAsString = "Right"
        Appearance5.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance5
        Me.UltraLabel1.Location = New System.Drawing.Point(9, 21)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(496, 25)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Оданочив промет по општа даночна стапка 18 %"
        '
        'UltraLabel27
        '
        Appearance6.BackColor = System.Drawing.Color.Transparent
        Appearance6.TextHAlignAsString = "Right"
        Appearance6.TextVAlignAsString = "Middle"
        Me.UltraLabel27.Appearance = Appearance6
        Me.UltraLabel27.Location = New System.Drawing.Point(724, 321)
        Me.UltraLabel27.Name = "UltraLabel27"
        Me.UltraLabel27.Size = New System.Drawing.Size(70, 24)
        Me.UltraLabel27.TabIndex = 2
        Me.UltraLabel27.Text = "17"
        '
        'UltraLabel4
        '
        Appearance7.BackColor = System.Drawing.Color.Transparent
        Appearance7.TextHAlignAsString = "Right"
        Appearance7.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance7
        Me.UltraLabel4.Location = New System.Drawing.Point(9, 51)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(496, 25)
        Me.UltraLabel4.TabIndex = 0
        Me.UltraLabel4.Text = "Оданочив промет по повластена даночна стапка 10 %"
        '
        'UltraLabel19
        '
        Appearance8.BackColor = System.Drawing.Color.Transparent
        Appearance8.TextHAlignAsString = "Right"
        Appearance8.TextVAlignAsString = "Middle"
        Me.UltraLabel19.Appearance = Appearance8
        Me.UltraLabel19.Location = New System.Drawing.Point(724, 291)
        Me.UltraLabel19.Name = "UltraLabel19"
        Me.UltraLabel19.Size = New System.Drawing.Size(70, 24)
        Me.UltraLabel19.TabIndex = 2
        Me.UltraLabel19.Text = "15"
        '
        'a3
        '
        Me.a3.Location = New System.Drawing.Point(548, 52)
        Me.a3.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a3.Name = "a3"
        Me.a3.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.a3.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a3.Size = New System.Drawing.Size(145, 24)
        Me.a3.TabIndex = 2
        '
        'UltraLabel21
        '
        Appearance9.BackColor = System.Drawing.Color.Transparent
        Appearance9.TextHAlignAsString = "Right"
        Appearance9.TextVAlignAsString = "Middle"
        Me.UltraLabel21.Appearance = Appearance9
        Me.UltraLabel21.Location = New System.Drawing.Point(724, 261)
        Me.UltraLabel21.Name = "UltraLabel21"
        Me.UltraLabel21.Size = New System.Drawing.Size(70, 24)
        Me.UltraLabel21.TabIndex = 2
        Me.UltraLabel21.Text = "13"
        '
        'UltraLabel7
        '
        Appearance10.BackColor = System.Drawing.Color.Transparent
        Appearance10.TextHAlignAsString = "Right"
        Appearance10.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance10
        Me.UltraLabel7.Location = New System.Drawing.Point(9, 81)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(496, 25)
        Me.UltraLabel7.TabIndex = 0
        Me.UltraLabel7.Text = "Оданочив промет по повластена даночна стапка 5 %"
        '
        'UltraLabel80
        '
        Appearance11.BackColor = System.Drawing.Color.Transparent
        Appearance11.TextHAlignAsString = "Right"
        Appearance11.TextVAlignAsString = "Middle"
        Me.UltraLabel80.Appearance = Appearance11
        Me.UltraLabel80.Location = New System.Drawing.Point(724, 81)
        Me.UltraLabel80.Name = "UltraLabel80"
        Me.UltraLabel80.Size = New System.Drawing.Size(70, 24)
        Me.UltraLabel80.TabIndex = 2
        Me.UltraLabel80.Text = "06"
        '
        'a5
        '
        Me.a5.Location = New System.Drawing.Point(548, 82)
        Me.a5.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a5.Name = "a5"
        Me.a5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.a5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a5.Size = New System.Drawing.Size(145, 24)
        Me.a5.TabIndex = 4
        '
        'UltraLabel6
        '
        Appearance12.BackColor = System.Drawing.Color.Transparent
        Appearance12.TextHAlignAsString = "Right"
        Appearance12.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance12
        Me.UltraLabel6.Location = New System.Drawing.Point(724, 51)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(70, 24)
        Me.UltraLabel6.TabIndex = 2
        Me.UltraLabel6.Text = "04"
        '
        'UltraLabel10
        '
        Appearance13.BackColor = System.Drawing.Color.Transparent
        Appearance13.TextHAlignAsString = "Right"
        Appearance13.TextVAlignAsString = "Middle"
        Me.UltraLabel10.Appearance = Appearance13
        Me.UltraLabel10.Location = New System.Drawing.Point(9, 141)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(496, 25)
        Me.UltraLabel10.TabIndex = 0
        Me.UltraLabel10.Text = "Промет ослободен од данок со право на одбивка на претходен данок"
        '
        'UltraLabel3
        '
        Appearance14.BackColor = System.Drawing.Color.Transparent
        Appearance14.TextHAlignAsString = "Right"
        Appearance14.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance14
        Me.UltraLabel3.Location = New System.Drawing.Point(724, 21)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(70, 24)
        Me.UltraLabel3.TabIndex = 2
        Me.UltraLabel3.Text = "02"
        '
        'a8
        '
        Me.a8.Location = New System.Drawing.Point(548, 142)
        Me.a8.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a8.Name = "a8"
        Me.a8.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.a8.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a8.Size = New System.Drawing.Size(145, 24)
        Me.a8.TabIndex = 7
        '
        'UltraLabel29
        '
        Appearance15.BackColor = System.Drawing.Color.Transparent
        Appearance15.TextHAlignAsString = "Right"
        Appearance15.TextVAlignAsString = "Middle"
        Me.UltraLabel29.Appearance = Appearance15
        Me.UltraLabel29.Location = New System.Drawing.Point(511, 352)
        Me.UltraLabel29.Name = "UltraLabel29"
        Me.UltraLabel29.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel29.TabIndex = 2
        Me.UltraLabel29.Text = "18"
        '
        'UltraLabel81
        '
        Appearance16.BackColor = System.Drawing.Color.Transparent
        Appearance16.TextHAlignAsString = "Right"
        Appearance16.TextVAlignAsString = "Middle"
        Me.UltraLabel81.Appearance = Appearance16
        Me.UltraLabel81.Location = New System.Drawing.Point(9, 111)
        Me.UltraLabel81.Name = "UltraLabel81"
        Me.UltraLabel81.Size = New System.Drawing.Size(496, 25)
        Me.UltraLabel81.TabIndex = 0
        Me.UltraLabel81.Text = "Извоз"
        '
        'UltraLabel26
        '
        Appearance17.BackColor = System.Drawing.Color.Transparent
        Appearance17.TextHAlignAsString = "Right"
        Appearance17.TextVAlignAsString = "Middle"
        Me.UltraLabel26.Appearance = Appearance17
        Me.UltraLabel26.Location = New System.Drawing.Point(511, 322)
        Me.UltraLabel26.Name = "UltraLabel26"
        Me.UltraLabel26.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel26.TabIndex = 2
        Me.UltraLabel26.Text = "16"
        '
        'a7
        '
        Me.a7.Location = New System.Drawing.Point(548, 112)
        Me.a7.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a7.Name = "a7"
        Me.a7.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.a7.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a7.Size = New System.Drawing.Size(145, 24)
        Me.a7.TabIndex = 6
        '
        'UltraLabel23
        '
        Appearance18.BackColor = System.Drawing.Color.Transparent
        Appearance18.TextHAlignAsString = "Right"
        Appearance18.TextVAlignAsString = "Middle"
        Me.UltraLabel23.Appearance = Appearance18
        Me.UltraLabel23.Location = New System.Drawing.Point(511, 232)
        Me.UltraLabel23.Name = "UltraLabel23"
        Me.UltraLabel23.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel23.TabIndex = 2
        Me.UltraLabel23.Text = "11"
        '
        'UltraLabel13
        '
        Appearance19.BackColor = System.Drawing.Color.Transparent
        Appearance19.TextHAlignAsString = "Right"
        Appearance19.TextVAlignAsString = "Middle"
        Me.UltraLabel13.Appearance = Appearance19
        Me.UltraLabel13.Location = New System.Drawing.Point(9, 171)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(496, 25)
        Me.UltraLabel13.TabIndex = 0
        Me.UltraLabel13.Text = "Промет ослободен од данок без право на одбивка на претходен данок"
        '
        'UltraLabel17
        '
        Appearance20.BackColor = System.Drawing.Color.Transparent
        Appearance20.TextHAlignAsString = "Right"
        Appearance20.TextVAlignAsString = "Middle"
        Me.UltraLabel17.Appearance = Appearance20
        Me.UltraLabel17.Location = New System.Drawing.Point(511, 202)
        Me.UltraLabel17.Name = "UltraLabel17"
        Me.UltraLabel17.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel17.TabIndex = 2
        Me.UltraLabel17.Text = "10"
        '
        'a9
        '
        Me.a9.Location = New System.Drawing.Point(548, 172)
        Me.a9.MaskInput = "nnn,nnn,nnn,nnn"
        Me.a9.Name = "a9"
        Me.a9.NumericType = Infragistics.Win.UltraWinEditors.NumericType.Double
        Me.a9.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.a9.Size = New System.Drawing.Size(145, 24)
        Me.a9.TabIndex = 8
        '
        'UltraLabel14
        '
        Appearance21.BackColor = System.Drawing.Color.Transparent
        Appearance21.TextHAlignAsString = "Right"
        Appearance21.TextVAlignAsString = "Middle"
        Me.UltraLabel14.Appearance = Appearance21
        Me.UltraLabel14.Location = New System.Drawing.Point(511, 172)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel14.TabIndex = 2
        Me.UltraLabel14.Text = "09"
        '
        'UltraLabel16
        '
        Appearance22.BackColor = System.Drawing.Color.Transparent
        Appearance22.TextHAlignAsString = "Right"
        Appearance22.TextVAlignAsString = "Middle"
        Me.UltraLabel16.Appearance = Appearance22
        Me.UltraLabel16.Location = New System.Drawing.Point(9, 201)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(496, 25)
        Me.UltraLabel16.TabIndex = 0
        Me.UltraLabel16.Text = "Промет извршен спрема даночни обврзници кои немаат седиште во земјата, кој не е п" & _
    "редмет на оданочување во земјата"
        '
        'UltraLabel82
        '
        Appearance23.BackColor = System.Drawing.Color.Transparent
        Appearance23.TextHAlignAsString = "Right"
        Appearance23.TextVAlignAsString = "Middle"
        Me.UltraLabel82.Appearance = Appearance23
        Me.UltraLabel82.Location = New System.Drawing.Point(511, 112)
        Me.UltraLabel82.Name = "UltraLabel82"
        Me.UltraLabel82.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel82.TabIndex = 2
        Me.UltraLabel82.Text = "07"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
End Class
