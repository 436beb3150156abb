<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fin_Bilans_ORG_DB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        UltraTab4 = New Infragistics.Win.UltraWinTabControl.UltraTab()
        UltraTab5 = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.Ultratabkontrola1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.d16 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d15 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d14 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d13 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d12 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d11 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d10 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d09 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d08 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d07 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d06 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d05 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d04 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d03 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d01 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d02 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel76 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel75 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel74 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel73 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel72 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel71 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel70 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel69 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel68 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel67 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel49 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel48 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel47 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel46 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel45 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel44 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.d37 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d36 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d35 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d34 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d33 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d32 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d31 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d30 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d29 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d28 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d27 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel101 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel100 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel99 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel98 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel33 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel96 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel34 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel35 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel94 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel36 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel92 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel37 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel91 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel38 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel90 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel39 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel89 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel40 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel88 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel41 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel42 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel43 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabPageControl5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.d43 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d42 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d41 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d40 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d39 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d38 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel103 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel51 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel102 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel52 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel97 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel53 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel95 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel54 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel93 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel77 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel55 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel56 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel57 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.d26 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d25 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d24 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d23 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d22 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d21 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d20 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d19 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d17 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel87 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel22 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel86 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel23 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel85 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel24 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel84 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel25 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel83 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel82 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel81 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel80 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel79 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel30 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel78 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel31 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel32 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabPageControl7 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.d51 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d50 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d49 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d48 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d47 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d46 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d45 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d44 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel111 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel50 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel110 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel58 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel59 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel108 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel60 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel113 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel107 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel112 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel61 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel106 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel62 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel105 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel104 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel63 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel64 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel65 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel66 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraButton2 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.Ultratabkontrola1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ultratabkontrola1.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.d16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl4.SuspendLayout()
        CType(Me.d37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl5.SuspendLayout()
        CType(Me.d43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl6.SuspendLayout()
        CType(Me.d26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl7.SuspendLayout()
        CType(Me.d51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d44, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Location = New System.Drawing.Point(-4, 68)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(1004, 593)
        Me.UltraTabControl1.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.Office2007Ribbon
        Me.UltraTabControl1.TabIndex = 5
        UltraTab1.TabPage = Me.UltraTabPageControl2
        UltraTab1.Text = "Даночен Биланс"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1})
        Me.UltraTabControl1.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2007
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(1002, 571)
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.Ultratabkontrola1)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(1, 21)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(1002, 571)
        '
        'Ultratabkontrola1
        '
        Me.Ultratabkontrola1.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.Ultratabkontrola1.Controls.Add(Me.UltraTabPageControl3)
        Me.Ultratabkontrola1.Controls.Add(Me.UltraTabPageControl4)
        Me.Ultratabkontrola1.Controls.Add(Me.UltraTabPageControl5)
        Me.Ultratabkontrola1.Controls.Add(Me.UltraTabPageControl6)
        Me.Ultratabkontrola1.Controls.Add(Me.UltraTabPageControl7)
        Me.Ultratabkontrola1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ultratabkontrola1.Location = New System.Drawing.Point(0, 0)
        Me.Ultratabkontrola1.Name = "Ultratabkontrola1"
        Me.Ultratabkontrola1.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.Ultratabkontrola1.Size = New System.Drawing.Size(1002, 571)
        Me.Ultratabkontrola1.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.ExplorerBarNavigationPane
        Me.Ultratabkontrola1.TabIndex = 0
        UltraTab2.TabPage = Me.UltraTabPageControl3
        UltraTab2.Text = "ДБ Даночна Основица - СТР 1"
        UltraTab3.TabPage = Me.UltraTabPageControl6
        UltraTab3.Text = "ДБ Даночна Основица - СТР 2"
        UltraTab4.TabPage = Me.UltraTabPageControl4
        UltraTab4.Text = "ДБ Даночна Основица - СТР 3"
        UltraTab5.TabPage = Me.UltraTabPageControl5
        UltraTab5.Text = "ДБ Посебни податоци"
        UltraTab6.TabPage = Me.UltraTabPageControl7
        UltraTab6.Text = "Финансиски Резултати"
        Me.Ultratabkontrola1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab2, UltraTab3, UltraTab4, UltraTab5, UltraTab6})
        Me.Ultratabkontrola1.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Standard
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(998, 547)
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.d16)
        Me.UltraTabPageControl3.Controls.Add(Me.d15)
        Me.UltraTabPageControl3.Controls.Add(Me.d14)
        Me.UltraTabPageControl3.Controls.Add(Me.d13)
        Me.UltraTabPageControl3.Controls.Add(Me.d12)
        Me.UltraTabPageControl3.Controls.Add(Me.d11)
        Me.UltraTabPageControl3.Controls.Add(Me.d10)
        Me.UltraTabPageControl3.Controls.Add(Me.d09)
        Me.UltraTabPageControl3.Controls.Add(Me.d08)
        Me.UltraTabPageControl3.Controls.Add(Me.d07)
        Me.UltraTabPageControl3.Controls.Add(Me.d06)
        Me.UltraTabPageControl3.Controls.Add(Me.d05)
        Me.UltraTabPageControl3.Controls.Add(Me.d04)
        Me.UltraTabPageControl3.Controls.Add(Me.d03)
        Me.UltraTabPageControl3.Controls.Add(Me.d01)
        Me.UltraTabPageControl3.Controls.Add(Me.d02)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel76)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel16)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel75)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel15)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel74)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel14)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel73)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel13)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel72)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel12)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel71)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel11)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel70)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel10)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel69)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel9)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel68)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel8)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel67)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel7)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel49)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel6)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel48)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel47)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel5)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel46)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel4)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel45)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel3)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel44)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel2)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel1)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(998, 547)
        '
        'd16
        '
        Me.d16.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d16.Location = New System.Drawing.Point(823, 513)
        Me.d16.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d16.Name = "d16"
        Me.d16.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d16.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d16.Size = New System.Drawing.Size(158, 24)
        Me.d16.TabIndex = 1
        '
        'd15
        '
        Me.d15.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d15.Location = New System.Drawing.Point(823, 480)
        Me.d15.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d15.Name = "d15"
        Me.d15.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d15.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d15.Size = New System.Drawing.Size(158, 24)
        Me.d15.TabIndex = 1
        '
        'd14
        '
        Me.d14.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d14.Location = New System.Drawing.Point(823, 447)
        Me.d14.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d14.Name = "d14"
        Me.d14.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d14.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d14.Size = New System.Drawing.Size(158, 24)
        Me.d14.TabIndex = 1
        '
        'd13
        '
        Me.d13.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d13.Location = New System.Drawing.Point(823, 414)
        Me.d13.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d13.Name = "d13"
        Me.d13.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d13.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d13.Size = New System.Drawing.Size(158, 24)
        Me.d13.TabIndex = 1
        '
        'd12
        '
        Me.d12.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d12.Location = New System.Drawing.Point(823, 381)
        Me.d12.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d12.Name = "d12"
        Me.d12.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d12.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d12.Size = New System.Drawing.Size(158, 24)
        Me.d12.TabIndex = 1
        '
        'd11
        '
        Me.d11.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d11.Location = New System.Drawing.Point(823, 348)
        Me.d11.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d11.Name = "d11"
        Me.d11.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d11.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d11.Size = New System.Drawing.Size(158, 24)
        Me.d11.TabIndex = 1
        '
        'd10
        '
        Me.d10.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d10.Location = New System.Drawing.Point(823, 315)
        Me.d10.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d10.Name = "d10"
        Me.d10.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d10.Size = New System.Drawing.Size(158, 24)
        Me.d10.TabIndex = 1
        '
        'd09
        '
        Me.d09.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d09.Location = New System.Drawing.Point(823, 282)
        Me.d09.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d09.Name = "d09"
        Me.d09.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d09.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d09.Size = New System.Drawing.Size(158, 24)
        Me.d09.TabIndex = 1
        '
        'd08
        '
        Me.d08.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d08.Location = New System.Drawing.Point(823, 249)
        Me.d08.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d08.Name = "d08"
        Me.d08.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d08.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d08.Size = New System.Drawing.Size(158, 24)
        Me.d08.TabIndex = 1
        '
        'd07
        '
        Me.d07.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d07.Location = New System.Drawing.Point(823, 216)
        Me.d07.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d07.Name = "d07"
        Me.d07.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d07.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d07.Size = New System.Drawing.Size(158, 24)
        Me.d07.TabIndex = 1
        '
        'd06
        '
        Me.d06.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d06.Location = New System.Drawing.Point(823, 183)
        Me.d06.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d06.Name = "d06"
        Me.d06.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d06.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d06.Size = New System.Drawing.Size(158, 24)
        Me.d06.TabIndex = 1
        '
        'd05
        '
        Me.d05.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d05.Location = New System.Drawing.Point(823, 150)
        Me.d05.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d05.Name = "d05"
        Me.d05.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d05.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d05.Size = New System.Drawing.Size(158, 24)
        Me.d05.TabIndex = 1
        '
        'd04
        '
        Me.d04.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d04.Location = New System.Drawing.Point(823, 117)
        Me.d04.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d04.Name = "d04"
        Me.d04.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d04.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d04.Size = New System.Drawing.Size(158, 24)
        Me.d04.TabIndex = 1
        '
        'd03
        '
        Me.d03.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d03.Location = New System.Drawing.Point(823, 84)
        Me.d03.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d03.Name = "d03"
        Me.d03.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d03.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d03.Size = New System.Drawing.Size(158, 24)
        Me.d03.TabIndex = 1
        '
        'd01
        '
        Me.d01.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d01.Location = New System.Drawing.Point(823, 18)
        Me.d01.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d01.Name = "d01"
        Me.d01.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d01.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d01.Size = New System.Drawing.Size(158, 24)
        Me.d01.TabIndex = 1
        '
        'd02
        '
        Me.d02.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d02.Location = New System.Drawing.Point(823, 51)
        Me.d02.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d02.Name = "d02"
        Me.d02.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d02.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d02.Size = New System.Drawing.Size(158, 24)
        Me.d02.TabIndex = 1
        '
        'UltraLabel76
        '
        Me.UltraLabel76.Location = New System.Drawing.Point(790, 510)
        Me.UltraLabel76.Name = "UltraLabel76"
        Me.UltraLabel76.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel76.TabIndex = 0
        Me.UltraLabel76.Text = "16"
        '
        'UltraLabel16
        '
        Me.UltraLabel16.Location = New System.Drawing.Point(5, 510)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel16.TabIndex = 0
        Me.UltraLabel16.Text = "15. Парични и даночни казни, пенали и казнени камати за ненавремена уплата на јав" & _
    "ни давачки и на"
        '
        'UltraLabel75
        '
        Me.UltraLabel75.Location = New System.Drawing.Point(790, 477)
        Me.UltraLabel75.Name = "UltraLabel75"
        Me.UltraLabel75.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel75.TabIndex = 0
        Me.UltraLabel75.Text = "15"
        '
        'UltraLabel15
        '
        Me.UltraLabel15.Location = New System.Drawing.Point(5, 477)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel15.TabIndex = 0
        Me.UltraLabel15.Text = "14. Даноци по задршка (одбивка) исплатени во име на трети лица кои се на товар на " & _
    "трошоците на"
        '
        'UltraLabel74
        '
        Me.UltraLabel74.Location = New System.Drawing.Point(790, 444)
        Me.UltraLabel74.Name = "UltraLabel74"
        Me.UltraLabel74.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel74.TabIndex = 0
        Me.UltraLabel74.Text = "14"
        '
        'UltraLabel14
        '
        Me.UltraLabel14.Location = New System.Drawing.Point(5, 444)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel14.TabIndex = 0
        Me.UltraLabel14.Text = "13. Осигурителни премии кои ги плаќа работодавачот во корист на членови на органи " & _
    "на управување и на "
        '
        'UltraLabel73
        '
        Me.UltraLabel73.Location = New System.Drawing.Point(788, 411)
        Me.UltraLabel73.Name = "UltraLabel73"
        Me.UltraLabel73.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel73.TabIndex = 0
        Me.UltraLabel73.Text = "13"
        '
        'UltraLabel13
        '
        Me.UltraLabel13.Location = New System.Drawing.Point(3, 411)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel13.TabIndex = 0
        Me.UltraLabel13.Text = "12. Трошоци по основ на камати по кредити кои не се користат за вршење на дејност" & _
    "та на обврзникот"
        '
        'UltraLabel72
        '
        Me.UltraLabel72.Location = New System.Drawing.Point(788, 378)
        Me.UltraLabel72.Name = "UltraLabel72"
        Me.UltraLabel72.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel72.TabIndex = 0
        Me.UltraLabel72.Text = "12"
        '
        'UltraLabel12
        '
        Me.UltraLabel12.Location = New System.Drawing.Point(3, 378)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel12.TabIndex = 0
        Me.UltraLabel12.Text = "11. Трошоци за спонзорства во согласност со Законот за донации и спонзорства во ја" & _
    "вните дејности над 3%"
        '
        'UltraLabel71
        '
        Me.UltraLabel71.Location = New System.Drawing.Point(788, 345)
        Me.UltraLabel71.Name = "UltraLabel71"
        Me.UltraLabel71.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel71.TabIndex = 0
        Me.UltraLabel71.Text = "11"
        '
        'UltraLabel11
        '
        Me.UltraLabel11.Location = New System.Drawing.Point(3, 345)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel11.TabIndex = 0
        Me.UltraLabel11.Text = "10. Трошоци за донации во согласност со Законот за донации и спонзорства во јавнит" & _
    "е дејности, над 5% од"
        '
        'UltraLabel70
        '
        Me.UltraLabel70.Location = New System.Drawing.Point(790, 312)
        Me.UltraLabel70.Name = "UltraLabel70"
        Me.UltraLabel70.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel70.TabIndex = 0
        Me.UltraLabel70.Text = "10"
        '
        'UltraLabel10
        '
        Me.UltraLabel10.Location = New System.Drawing.Point(5, 312)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel10.TabIndex = 0
        Me.UltraLabel10.Text = "9. Трошоци за репрезентација"
        '
        'UltraLabel69
        '
        Me.UltraLabel69.Location = New System.Drawing.Point(790, 279)
        Me.UltraLabel69.Name = "UltraLabel69"
        Me.UltraLabel69.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel69.TabIndex = 0
        Me.UltraLabel69.Text = "09"
        '
        'UltraLabel9
        '
        Me.UltraLabel9.Location = New System.Drawing.Point(5, 279)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel9.TabIndex = 0
        Me.UltraLabel9.Text = "8. Скриени исплати на добивки"
        '
        'UltraLabel68
        '
        Me.UltraLabel68.Location = New System.Drawing.Point(790, 246)
        Me.UltraLabel68.Name = "UltraLabel68"
        Me.UltraLabel68.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel68.TabIndex = 0
        Me.UltraLabel68.Text = "08"
        '
        'UltraLabel8
        '
        Me.UltraLabel8.Location = New System.Drawing.Point(5, 246)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel8.TabIndex = 0
        Me.UltraLabel8.Text = "7. Надоместоци за лица волонтери и за лица ангажирани"
        '
        'UltraLabel67
        '
        Me.UltraLabel67.Location = New System.Drawing.Point(790, 213)
        Me.UltraLabel67.Name = "UltraLabel67"
        Me.UltraLabel67.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel67.TabIndex = 0
        Me.UltraLabel67.Text = "07"
        '
        'UltraLabel7
        '
        Me.UltraLabel7.Location = New System.Drawing.Point(5, 213)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel7.TabIndex = 0
        Me.UltraLabel7.Text = "6. Трошоци по основ на уплатени доброволни придонеси во доброволен пензиски фонд " & _
    "над висината"
        '
        'UltraLabel49
        '
        Me.UltraLabel49.Location = New System.Drawing.Point(790, 180)
        Me.UltraLabel49.Name = "UltraLabel49"
        Me.UltraLabel49.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel49.TabIndex = 0
        Me.UltraLabel49.Text = "06"
        '
        'UltraLabel6
        '
        Me.UltraLabel6.Location = New System.Drawing.Point(5, 180)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel6.TabIndex = 0
        Me.UltraLabel6.Text = "5. Трошоци по основ на месечни надоместоци на членови на органи на управување над " & _
    "висината утврдена"
        '
        'UltraLabel48
        '
        Me.UltraLabel48.Location = New System.Drawing.Point(790, 147)
        Me.UltraLabel48.Name = "UltraLabel48"
        Me.UltraLabel48.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel48.TabIndex = 0
        Me.UltraLabel48.Text = "05"
        '
        'UltraLabel47
        '
        Me.UltraLabel47.Location = New System.Drawing.Point(790, 114)
        Me.UltraLabel47.Name = "UltraLabel47"
        Me.UltraLabel47.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel47.TabIndex = 0
        Me.UltraLabel47.Text = "04"
        '
        'UltraLabel5
        '
        Me.UltraLabel5.Location = New System.Drawing.Point(5, 147)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel5.TabIndex = 0
        Me.UltraLabel5.Text = "4. Трошоци за организирана исхрана и превоз исплатени над износите утврдени со за" & _
    "кон"
        '
        'UltraLabel46
        '
        Me.UltraLabel46.Location = New System.Drawing.Point(790, 81)
        Me.UltraLabel46.Name = "UltraLabel46"
        Me.UltraLabel46.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel46.TabIndex = 0
        Me.UltraLabel46.Text = "03"
        '
        'UltraLabel4
        '
        Me.UltraLabel4.Location = New System.Drawing.Point(5, 114)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel4.TabIndex = 0
        Me.UltraLabel4.Text = "3. Исплатени надоместоци на трошоци на вработените што не се утврдени со член 11 с" & _
    "тав 1 точка 2 од ЗДД"
        '
        'UltraLabel45
        '
        Me.UltraLabel45.Location = New System.Drawing.Point(788, 48)
        Me.UltraLabel45.Name = "UltraLabel45"
        Me.UltraLabel45.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel45.TabIndex = 0
        Me.UltraLabel45.Text = "02"
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Location = New System.Drawing.Point(5, 81)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel3.TabIndex = 0
        Me.UltraLabel3.Text = "2. Исплатени надоместоци на трошоци и други лични примања од работен однос над ут" & _
    "врдениот износ"
        '
        'UltraLabel44
        '
        Me.UltraLabel44.Location = New System.Drawing.Point(790, 18)
        Me.UltraLabel44.Name = "UltraLabel44"
        Me.UltraLabel44.Size = New System.Drawing.Size(27, 24)
        Me.UltraLabel44.TabIndex = 0
        Me.UltraLabel44.Text = "01"
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(3, 48)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel2.TabIndex = 0
        Me.UltraLabel2.Text = "1. Расходи кои не се поврзани со вршење на дејност на субјектот"
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(5, 3)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(779, 39)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "А. Усогласување на непризнаени расходи за даночни цели од тековната година  ( Су" & _
    "м АОП  02 - 06 )"
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.d37)
        Me.UltraTabPageControl4.Controls.Add(Me.d36)
        Me.UltraTabPageControl4.Controls.Add(Me.d35)
        Me.UltraTabPageControl4.Controls.Add(Me.d34)
        Me.UltraTabPageControl4.Controls.Add(Me.d33)
        Me.UltraTabPageControl4.Controls.Add(Me.d32)
        Me.UltraTabPageControl4.Controls.Add(Me.d31)
        Me.UltraTabPageControl4.Controls.Add(Me.d30)
        Me.UltraTabPageControl4.Controls.Add(Me.d29)
        Me.UltraTabPageControl4.Controls.Add(Me.d28)
        Me.UltraTabPageControl4.Controls.Add(Me.d27)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel17)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel101)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel18)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel100)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel19)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel99)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel20)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel98)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel21)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel33)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel96)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel34)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel35)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel94)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel36)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel92)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel37)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel91)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel38)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel90)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel39)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel89)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel40)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel88)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel41)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel42)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel43)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(2, 22)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(998, 547)
        '
        'd37
        '
        Me.d37.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d37.Location = New System.Drawing.Point(823, 496)
        Me.d37.MaskInput = "{LOC}-nnn,nnn,nnn.nn"
        Me.d37.Name = "d37"
        Me.d37.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d37.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d37.Size = New System.Drawing.Size(158, 24)
        Me.d37.TabIndex = 18
        '
        'd36
        '
        Me.d36.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d36.Location = New System.Drawing.Point(823, 463)
        Me.d36.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d36.Name = "d36"
        Me.d36.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d36.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d36.Size = New System.Drawing.Size(158, 24)
        Me.d36.TabIndex = 18
        '
        'd35
        '
        Me.d35.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d35.Location = New System.Drawing.Point(823, 430)
        Me.d35.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d35.Name = "d35"
        Me.d35.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d35.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d35.Size = New System.Drawing.Size(158, 24)
        Me.d35.TabIndex = 18
        '
        'd34
        '
        Me.d34.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d34.Location = New System.Drawing.Point(823, 397)
        Me.d34.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d34.Name = "d34"
        Me.d34.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d34.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d34.Size = New System.Drawing.Size(158, 24)
        Me.d34.TabIndex = 18
        '
        'd33
        '
        Me.d33.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d33.Location = New System.Drawing.Point(823, 331)
        Me.d33.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d33.Name = "d33"
        Me.d33.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d33.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d33.Size = New System.Drawing.Size(158, 24)
        Me.d33.TabIndex = 18
        '
        'd32
        '
        Me.d32.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d32.Location = New System.Drawing.Point(823, 249)
        Me.d32.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d32.Name = "d32"
        Me.d32.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d32.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d32.Size = New System.Drawing.Size(158, 24)
        Me.d32.TabIndex = 18
        '
        'd31
        '
        Me.d31.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d31.Location = New System.Drawing.Point(823, 183)
        Me.d31.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d31.Name = "d31"
        Me.d31.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d31.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d31.Size = New System.Drawing.Size(158, 24)
        Me.d31.TabIndex = 18
        '
        'd30
        '
        Me.d30.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d30.Location = New System.Drawing.Point(823, 150)
        Me.d30.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d30.Name = "d30"
        Me.d30.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d30.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d30.Size = New System.Drawing.Size(158, 24)
        Me.d30.TabIndex = 18
        '
        'd29
        '
        Me.d29.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d29.Location = New System.Drawing.Point(823, 114)
        Me.d29.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d29.Name = "d29"
        Me.d29.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d29.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d29.Size = New System.Drawing.Size(158, 24)
        Me.d29.TabIndex = 18
        '
        'd28
        '
        Me.d28.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d28.Location = New System.Drawing.Point(823, 84)
        Me.d28.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d28.Name = "d28"
        Me.d28.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d28.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d28.Size = New System.Drawing.Size(158, 24)
        Me.d28.TabIndex = 18
        '
        'd27
        '
        Me.d27.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d27.Location = New System.Drawing.Point(823, 51)
        Me.d27.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d27.Name = "d27"
        Me.d27.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d27.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d27.Size = New System.Drawing.Size(158, 24)
        Me.d27.TabIndex = 18
        '
        'UltraLabel17
        '
        Me.UltraLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel17.Location = New System.Drawing.Point(5, 526)
        Me.UltraLabel17.Name = "UltraLabel17"
        Me.UltraLabel17.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel17.TabIndex = 11
        Me.UltraLabel17.Text = "* пред износот внесете ""+"" за доплата или ""-"" за повеќе платен износ. Доколку бара" & _
    "те враќање, впишете ""Х"" во полето пред знакот "
        '
        'UltraLabel101
        '
        Me.UltraLabel101.Location = New System.Drawing.Point(790, 496)
        Me.UltraLabel101.Name = "UltraLabel101"
        Me.UltraLabel101.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel101.TabIndex = 12
        Me.UltraLabel101.Text = "37"
        '
        'UltraLabel18
        '
        Me.UltraLabel18.Location = New System.Drawing.Point(5, 493)
        Me.UltraLabel18.Name = "UltraLabel18"
        Me.UltraLabel18.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel18.TabIndex = 12
        Me.UltraLabel18.Text = "33. Износ за доплата / повеќе платен износ (АОП 34 – АОП 35 – АОП 36) "
        '
        'UltraLabel100
        '
        Me.UltraLabel100.Location = New System.Drawing.Point(790, 463)
        Me.UltraLabel100.Name = "UltraLabel100"
        Me.UltraLabel100.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel100.TabIndex = 9
        Me.UltraLabel100.Text = "36"
        '
        'UltraLabel19
        '
        Me.UltraLabel19.Location = New System.Drawing.Point(5, 460)
        Me.UltraLabel19.Name = "UltraLabel19"
        Me.UltraLabel19.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel19.TabIndex = 9
        Me.UltraLabel19.Text = "32. Износ на повеќе платен данок на добивка пренесен од претходни даночни периоди"
        '
        'UltraLabel99
        '
        Me.UltraLabel99.Location = New System.Drawing.Point(788, 430)
        Me.UltraLabel99.Name = "UltraLabel99"
        Me.UltraLabel99.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel99.TabIndex = 10
        Me.UltraLabel99.Text = "35"
        '
        'UltraLabel20
        '
        Me.UltraLabel20.Location = New System.Drawing.Point(3, 427)
        Me.UltraLabel20.Name = "UltraLabel20"
        Me.UltraLabel20.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel20.TabIndex = 10
        Me.UltraLabel20.Text = "31. Платени аконтации на данокот на добивка за даночниот период"
        '
        'UltraLabel98
        '
        Me.UltraLabel98.Location = New System.Drawing.Point(788, 397)
        Me.UltraLabel98.Name = "UltraLabel98"
        Me.UltraLabel98.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel98.TabIndex = 15
        Me.UltraLabel98.Text = "34"
        '
        'UltraLabel21
        '
        Me.UltraLabel21.Location = New System.Drawing.Point(3, 394)
        Me.UltraLabel21.Name = "UltraLabel21"
        Me.UltraLabel21.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel21.TabIndex = 15
        Me.UltraLabel21.Text = "30. Данок на добивка по намалување (АОП 31 – АОП 32 – АОП 33 ≥ 0)"
        '
        'UltraLabel33
        '
        Me.UltraLabel33.Location = New System.Drawing.Point(3, 361)
        Me.UltraLabel33.Name = "UltraLabel33"
        Me.UltraLabel33.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel33.TabIndex = 16
        Me.UltraLabel33.Text = "Ж. Данок за плаќање/враќање"
        '
        'UltraLabel96
        '
        Me.UltraLabel96.Location = New System.Drawing.Point(790, 315)
        Me.UltraLabel96.Name = "UltraLabel96"
        Me.UltraLabel96.Size = New System.Drawing.Size(27, 43)
        Me.UltraLabel96.TabIndex = 13
        Me.UltraLabel96.Text = "33"
        '
        'UltraLabel34
        '
        Me.UltraLabel34.Location = New System.Drawing.Point(5, 312)
        Me.UltraLabel34.Name = "UltraLabel34"
        Me.UltraLabel34.Size = New System.Drawing.Size(779, 43)
        Me.UltraLabel34.TabIndex = 13
        Me.UltraLabel34.Text = "29. Износ на задржан данок платен во странство до пропишаната стапка, освен данокот" & _
    " во примените дивиденди од нерезиденти"
        '
        'UltraLabel35
        '
        Me.UltraLabel35.Location = New System.Drawing.Point(5, 279)
        Me.UltraLabel35.Name = "UltraLabel35"
        Me.UltraLabel35.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel35.TabIndex = 14
        Me.UltraLabel35.Text = "Е. Избегнување на двојно оданочување"
        '
        'UltraLabel94
        '
        Me.UltraLabel94.Location = New System.Drawing.Point(790, 249)
        Me.UltraLabel94.Name = "UltraLabel94"
        Me.UltraLabel94.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel94.TabIndex = 3
        Me.UltraLabel94.Text = "32"
        '
        'UltraLabel36
        '
        Me.UltraLabel36.Location = New System.Drawing.Point(5, 246)
        Me.UltraLabel36.Name = "UltraLabel36"
        Me.UltraLabel36.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel36.TabIndex = 3
        Me.UltraLabel36.Text = "28. Намалување на данокот за вредноста на набавени и ставени во употреба до 10 фис" & _
    "кални системи"
        '
        'UltraLabel92
        '
        Me.UltraLabel92.Location = New System.Drawing.Point(790, 183)
        Me.UltraLabel92.Name = "UltraLabel92"
        Me.UltraLabel92.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel92.TabIndex = 1
        Me.UltraLabel92.Text = "31"
        '
        'UltraLabel37
        '
        Me.UltraLabel37.Location = New System.Drawing.Point(5, 213)
        Me.UltraLabel37.Name = "UltraLabel37"
        Me.UltraLabel37.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel37.TabIndex = 4
        Me.UltraLabel37.Text = "Ѓ. Даночни олеснувања и ослободувања"
        '
        'UltraLabel91
        '
        Me.UltraLabel91.Location = New System.Drawing.Point(790, 150)
        Me.UltraLabel91.Name = "UltraLabel91"
        Me.UltraLabel91.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel91.TabIndex = 2
        Me.UltraLabel91.Text = "30"
        '
        'UltraLabel38
        '
        Me.UltraLabel38.Location = New System.Drawing.Point(5, 180)
        Me.UltraLabel38.Name = "UltraLabel38"
        Me.UltraLabel38.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel38.TabIndex = 1
        Me.UltraLabel38.Text = "Д. Пресметан данок на добивка (АОП 30 х пропишана стапка)"
        '
        'UltraLabel90
        '
        Me.UltraLabel90.Location = New System.Drawing.Point(790, 117)
        Me.UltraLabel90.Name = "UltraLabel90"
        Me.UltraLabel90.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel90.TabIndex = 7
        Me.UltraLabel90.Text = "29"
        '
        'UltraLabel39
        '
        Me.UltraLabel39.Location = New System.Drawing.Point(5, 147)
        Me.UltraLabel39.Name = "UltraLabel39"
        Me.UltraLabel39.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel39.TabIndex = 2
        Me.UltraLabel39.Text = "Г. Даночна основа намалена за пренесените даночни загуби од минати години (АОП 28" & _
    " – АОП 29 ≥ 0)"
        '
        'UltraLabel89
        '
        Me.UltraLabel89.Location = New System.Drawing.Point(790, 84)
        Me.UltraLabel89.Name = "UltraLabel89"
        Me.UltraLabel89.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel89.TabIndex = 8
        Me.UltraLabel89.Text = "28"
        '
        'UltraLabel40
        '
        Me.UltraLabel40.Location = New System.Drawing.Point(5, 114)
        Me.UltraLabel40.Name = "UltraLabel40"
        Me.UltraLabel40.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel40.TabIndex = 7
        Me.UltraLabel40.Text = "27. Пренесени даночни загуби од минати години"
        '
        'UltraLabel88
        '
        Me.UltraLabel88.Location = New System.Drawing.Point(790, 51)
        Me.UltraLabel88.Name = "UltraLabel88"
        Me.UltraLabel88.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel88.TabIndex = 5
        Me.UltraLabel88.Text = "27"
        '
        'UltraLabel41
        '
        Me.UltraLabel41.Location = New System.Drawing.Point(5, 81)
        Me.UltraLabel41.Name = "UltraLabel41"
        Me.UltraLabel41.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel41.TabIndex = 8
        Me.UltraLabel41.Text = "В. Даночна основа (АОП 01– АОП 27 ≥ 0)"
        '
        'UltraLabel42
        '
        Me.UltraLabel42.Location = New System.Drawing.Point(5, 48)
        Me.UltraLabel42.Name = "UltraLabel42"
        Me.UltraLabel42.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel42.TabIndex = 5
        Me.UltraLabel42.Text = "26. Износ на даночен кредит за расходи со одложено признавање за кои претходно е п" & _
    "латен данок на добивка"
        '
        'UltraLabel43
        '
        Me.UltraLabel43.Location = New System.Drawing.Point(3, 14)
        Me.UltraLabel43.Name = "UltraLabel43"
        Me.UltraLabel43.Size = New System.Drawing.Size(779, 28)
        Me.UltraLabel43.TabIndex = 6
        Me.UltraLabel43.Text = "Б. Даночен кредит за расходи со одложено признавање"
        '
        'UltraTabPageControl5
        '
        Me.UltraTabPageControl5.Controls.Add(Me.d43)
        Me.UltraTabPageControl5.Controls.Add(Me.d42)
        Me.UltraTabPageControl5.Controls.Add(Me.d41)
        Me.UltraTabPageControl5.Controls.Add(Me.d40)
        Me.UltraTabPageControl5.Controls.Add(Me.d39)
        Me.UltraTabPageControl5.Controls.Add(Me.d38)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel103)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel51)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel102)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel52)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel97)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel53)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel95)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel54)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel93)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel77)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel55)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel56)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel57)
        Me.UltraTabPageControl5.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Size = New System.Drawing.Size(998, 547)
        '
        'd43
        '
        Me.d43.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d43.Location = New System.Drawing.Point(823, 216)
        Me.d43.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d43.Name = "d43"
        Me.d43.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d43.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d43.Size = New System.Drawing.Size(158, 24)
        Me.d43.TabIndex = 25
        '
        'd42
        '
        Me.d42.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d42.Location = New System.Drawing.Point(823, 183)
        Me.d42.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d42.Name = "d42"
        Me.d42.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d42.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d42.Size = New System.Drawing.Size(158, 24)
        Me.d42.TabIndex = 25
        '
        'd41
        '
        Me.d41.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d41.Location = New System.Drawing.Point(823, 150)
        Me.d41.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d41.Name = "d41"
        Me.d41.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d41.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d41.Size = New System.Drawing.Size(158, 24)
        Me.d41.TabIndex = 25
        '
        'd40
        '
        Me.d40.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d40.Location = New System.Drawing.Point(823, 117)
        Me.d40.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d40.Name = "d40"
        Me.d40.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d40.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d40.Size = New System.Drawing.Size(158, 24)
        Me.d40.TabIndex = 25
        '
        'd39
        '
        Me.d39.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d39.Location = New System.Drawing.Point(823, 84)
        Me.d39.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d39.Name = "d39"
        Me.d39.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d39.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d39.Size = New System.Drawing.Size(158, 24)
        Me.d39.TabIndex = 25
        '
        'd38
        '
        Me.d38.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d38.Location = New System.Drawing.Point(823, 40)
        Me.d38.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d38.Name = "d38"
        Me.d38.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d38.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d38.Size = New System.Drawing.Size(158, 24)
        Me.d38.TabIndex = 25
        '
        'UltraLabel103
        '
        Me.UltraLabel103.Location = New System.Drawing.Point(792, 213)
        Me.UltraLabel103.Name = "UltraLabel103"
        Me.UltraLabel103.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel103.TabIndex = 20
        Me.UltraLabel103.Text = "43"
        '
        'UltraLabel51
        '
        Me.UltraLabel51.Location = New System.Drawing.Point(7, 213)
        Me.UltraLabel51.Name = "UltraLabel51"
        Me.UltraLabel51.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel51.TabIndex = 20
        Me.UltraLabel51.Text = "39. Износ на даночен кредит кога АОП 01 – АОП 27< 0"
        '
        'UltraLabel102
        '
        Me.UltraLabel102.Location = New System.Drawing.Point(792, 180)
        Me.UltraLabel102.Name = "UltraLabel102"
        Me.UltraLabel102.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel102.TabIndex = 17
        Me.UltraLabel102.Text = "42"
        '
        'UltraLabel52
        '
        Me.UltraLabel52.Location = New System.Drawing.Point(7, 180)
        Me.UltraLabel52.Name = "UltraLabel52"
        Me.UltraLabel52.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel52.TabIndex = 17
        Me.UltraLabel52.Text = "38. Вкупни трошоци за спонзорства во годината"
        '
        'UltraLabel97
        '
        Me.UltraLabel97.Location = New System.Drawing.Point(792, 147)
        Me.UltraLabel97.Name = "UltraLabel97"
        Me.UltraLabel97.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel97.TabIndex = 18
        Me.UltraLabel97.Text = "41"
        '
        'UltraLabel53
        '
        Me.UltraLabel53.Location = New System.Drawing.Point(7, 147)
        Me.UltraLabel53.Name = "UltraLabel53"
        Me.UltraLabel53.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel53.TabIndex = 18
        Me.UltraLabel53.Text = "37. Вкупни трошоци за донации во годината"
        '
        'UltraLabel95
        '
        Me.UltraLabel95.Location = New System.Drawing.Point(792, 114)
        Me.UltraLabel95.Name = "UltraLabel95"
        Me.UltraLabel95.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel95.TabIndex = 23
        Me.UltraLabel95.Text = "40"
        '
        'UltraLabel54
        '
        Me.UltraLabel54.Location = New System.Drawing.Point(7, 114)
        Me.UltraLabel54.Name = "UltraLabel54"
        Me.UltraLabel54.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel54.TabIndex = 23
        Me.UltraLabel54.Text = "36. Остварен вкупен приход во годината"
        '
        'UltraLabel93
        '
        Me.UltraLabel93.Location = New System.Drawing.Point(792, 70)
        Me.UltraLabel93.Name = "UltraLabel93"
        Me.UltraLabel93.Size = New System.Drawing.Size(25, 38)
        Me.UltraLabel93.TabIndex = 24
        Me.UltraLabel93.Text = "39"
        '
        'UltraLabel77
        '
        Me.UltraLabel77.Location = New System.Drawing.Point(792, 37)
        Me.UltraLabel77.Name = "UltraLabel77"
        Me.UltraLabel77.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel77.TabIndex = 21
        Me.UltraLabel77.Text = "38"
        '
        'UltraLabel55
        '
        Me.UltraLabel55.Location = New System.Drawing.Point(7, 70)
        Me.UltraLabel55.Name = "UltraLabel55"
        Me.UltraLabel55.Size = New System.Drawing.Size(779, 38)
        Me.UltraLabel55.TabIndex = 24
        Me.UltraLabel55.Text = "35. Пренесен неискористен дел на задржан данок платен во странство до пропишаната " & _
    "стапка, освен данокот во примените дивиденди од нерезиденти"
        '
        'UltraLabel56
        '
        Me.UltraLabel56.Location = New System.Drawing.Point(7, 37)
        Me.UltraLabel56.Name = "UltraLabel56"
        Me.UltraLabel56.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel56.TabIndex = 21
        Me.UltraLabel56.Text = "34. Пренесен неискористен дел на правото за намалување на данокот по одредбите на" & _
    " член 36-б од ЗДД"
        '
        'UltraLabel57
        '
        Me.UltraLabel57.Location = New System.Drawing.Point(5, 3)
        Me.UltraLabel57.Name = "UltraLabel57"
        Me.UltraLabel57.Size = New System.Drawing.Size(779, 28)
        Me.UltraLabel57.TabIndex = 22
        Me.UltraLabel57.Text = "З. Посебни податоци"
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.d26)
        Me.UltraTabPageControl6.Controls.Add(Me.d25)
        Me.UltraTabPageControl6.Controls.Add(Me.d24)
        Me.UltraTabPageControl6.Controls.Add(Me.d23)
        Me.UltraTabPageControl6.Controls.Add(Me.d22)
        Me.UltraTabPageControl6.Controls.Add(Me.d21)
        Me.UltraTabPageControl6.Controls.Add(Me.d20)
        Me.UltraTabPageControl6.Controls.Add(Me.d19)
        Me.UltraTabPageControl6.Controls.Add(Me.d18)
        Me.UltraTabPageControl6.Controls.Add(Me.d17)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel87)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel22)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel86)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel23)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel85)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel24)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel84)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel25)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel83)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel26)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel82)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel27)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel81)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel28)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel80)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel29)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel79)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel30)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel78)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel31)
        Me.UltraTabPageControl6.Controls.Add(Me.UltraLabel32)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(998, 547)
        '
        'd26
        '
        Me.d26.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d26.Location = New System.Drawing.Point(823, 366)
        Me.d26.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d26.Name = "d26"
        Me.d26.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d26.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d26.Size = New System.Drawing.Size(158, 24)
        Me.d26.TabIndex = 17
        '
        'd25
        '
        Me.d25.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d25.Location = New System.Drawing.Point(823, 333)
        Me.d25.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d25.Name = "d25"
        Me.d25.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d25.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d25.Size = New System.Drawing.Size(158, 24)
        Me.d25.TabIndex = 17
        '
        'd24
        '
        Me.d24.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d24.Location = New System.Drawing.Point(823, 291)
        Me.d24.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d24.Name = "d24"
        Me.d24.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d24.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d24.Size = New System.Drawing.Size(158, 24)
        Me.d24.TabIndex = 17
        '
        'd23
        '
        Me.d23.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d23.Location = New System.Drawing.Point(823, 258)
        Me.d23.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d23.Name = "d23"
        Me.d23.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d23.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d23.Size = New System.Drawing.Size(158, 24)
        Me.d23.TabIndex = 17
        '
        'd22
        '
        Me.d22.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d22.Location = New System.Drawing.Point(823, 225)
        Me.d22.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d22.Name = "d22"
        Me.d22.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d22.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d22.Size = New System.Drawing.Size(158, 24)
        Me.d22.TabIndex = 17
        '
        'd21
        '
        Me.d21.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d21.Location = New System.Drawing.Point(823, 192)
        Me.d21.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d21.Name = "d21"
        Me.d21.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d21.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d21.Size = New System.Drawing.Size(158, 24)
        Me.d21.TabIndex = 17
        '
        'd20
        '
        Me.d20.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d20.Location = New System.Drawing.Point(823, 159)
        Me.d20.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d20.Name = "d20"
        Me.d20.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d20.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d20.Size = New System.Drawing.Size(158, 24)
        Me.d20.TabIndex = 17
        '
        'd19
        '
        Me.d19.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d19.Location = New System.Drawing.Point(823, 117)
        Me.d19.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d19.Name = "d19"
        Me.d19.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d19.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d19.Size = New System.Drawing.Size(158, 24)
        Me.d19.TabIndex = 17
        '
        'd18
        '
        Me.d18.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d18.Location = New System.Drawing.Point(823, 84)
        Me.d18.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d18.Name = "d18"
        Me.d18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d18.Size = New System.Drawing.Size(158, 24)
        Me.d18.TabIndex = 17
        '
        'd17
        '
        Me.d17.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d17.Location = New System.Drawing.Point(823, 51)
        Me.d17.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d17.Name = "d17"
        Me.d17.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d17.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d17.Size = New System.Drawing.Size(158, 24)
        Me.d17.TabIndex = 17
        '
        'UltraLabel87
        '
        Me.UltraLabel87.Location = New System.Drawing.Point(790, 363)
        Me.UltraLabel87.Name = "UltraLabel87"
        Me.UltraLabel87.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel87.TabIndex = 16
        Me.UltraLabel87.Text = "26"
        '
        'UltraLabel22
        '
        Me.UltraLabel22.Location = New System.Drawing.Point(5, 363)
        Me.UltraLabel22.Name = "UltraLabel22"
        Me.UltraLabel22.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel22.TabIndex = 16
        Me.UltraLabel22.Text = "25. Други усогласувања на расходи согласно со ЗДД кои посебно не се наведени во пр" & _
    "етходните редни  броеви"
        '
        'UltraLabel86
        '
        Me.UltraLabel86.Location = New System.Drawing.Point(790, 321)
        Me.UltraLabel86.Name = "UltraLabel86"
        Me.UltraLabel86.Size = New System.Drawing.Size(27, 36)
        Me.UltraLabel86.TabIndex = 13
        Me.UltraLabel86.Text = "25"
        '
        'UltraLabel23
        '
        Me.UltraLabel23.Location = New System.Drawing.Point(5, 321)
        Me.UltraLabel23.Name = "UltraLabel23"
        Me.UltraLabel23.Size = New System.Drawing.Size(779, 36)
        Me.UltraLabel23.TabIndex = 13
        Me.UltraLabel23.Text = "24. Износ на камати на заеми добиени од содружници или акционери – нерезиденти со" & _
    " најмалку 25% учество во капиталот на друштвото"
        '
        'UltraLabel85
        '
        Me.UltraLabel85.Location = New System.Drawing.Point(790, 288)
        Me.UltraLabel85.Name = "UltraLabel85"
        Me.UltraLabel85.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel85.TabIndex = 14
        Me.UltraLabel85.Text = "24"
        '
        'UltraLabel24
        '
        Me.UltraLabel24.Location = New System.Drawing.Point(5, 288)
        Me.UltraLabel24.Name = "UltraLabel24"
        Me.UltraLabel24.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel24.TabIndex = 14
        Me.UltraLabel24.Text = "23. Износ на затезни камати помеѓу поврзани лица"
        '
        'UltraLabel84
        '
        Me.UltraLabel84.Location = New System.Drawing.Point(790, 255)
        Me.UltraLabel84.Name = "UltraLabel84"
        Me.UltraLabel84.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel84.TabIndex = 3
        Me.UltraLabel84.Text = "23"
        '
        'UltraLabel25
        '
        Me.UltraLabel25.Location = New System.Drawing.Point(5, 255)
        Me.UltraLabel25.Name = "UltraLabel25"
        Me.UltraLabel25.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel25.TabIndex = 3
        Me.UltraLabel25.Text = "22. Износ на делот од камати по заеми кои се добиени од поврзано лице кое не е бан" & _
    "ка или друга"
        '
        'UltraLabel83
        '
        Me.UltraLabel83.Location = New System.Drawing.Point(790, 222)
        Me.UltraLabel83.Name = "UltraLabel83"
        Me.UltraLabel83.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel83.TabIndex = 4
        Me.UltraLabel83.Text = "22"
        '
        'UltraLabel26
        '
        Me.UltraLabel26.Location = New System.Drawing.Point(5, 222)
        Me.UltraLabel26.Name = "UltraLabel26"
        Me.UltraLabel26.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel26.TabIndex = 4
        Me.UltraLabel26.Text = "21. Разлика помеѓу трансферна и пазарна цена остварена меѓу поврзани лица"
        '
        'UltraLabel82
        '
        Me.UltraLabel82.Location = New System.Drawing.Point(790, 189)
        Me.UltraLabel82.Name = "UltraLabel82"
        Me.UltraLabel82.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel82.TabIndex = 1
        Me.UltraLabel82.Text = "21"
        '
        'UltraLabel27
        '
        Me.UltraLabel27.Location = New System.Drawing.Point(5, 189)
        Me.UltraLabel27.Name = "UltraLabel27"
        Me.UltraLabel27.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel27.TabIndex = 1
        Me.UltraLabel27.Text = "20. Трошоци за исправка на вредноста на ненаплатени побарувања"
        '
        'UltraLabel81
        '
        Me.UltraLabel81.Location = New System.Drawing.Point(790, 147)
        Me.UltraLabel81.Name = "UltraLabel81"
        Me.UltraLabel81.Size = New System.Drawing.Size(27, 36)
        Me.UltraLabel81.TabIndex = 2
        Me.UltraLabel81.Text = "20"
        '
        'UltraLabel28
        '
        Me.UltraLabel28.Location = New System.Drawing.Point(5, 147)
        Me.UltraLabel28.Name = "UltraLabel28"
        Me.UltraLabel28.Size = New System.Drawing.Size(779, 36)
        Me.UltraLabel28.TabIndex = 2
        Me.UltraLabel28.Text = "19. Пропорционален износ на амортизацијата на средства за кои е искористено даночн" & _
    "о ослободување по основ на реинвестирана добивка во ДБ за 2007 и 2008 година"
        '
        'UltraLabel80
        '
        Me.UltraLabel80.Location = New System.Drawing.Point(790, 114)
        Me.UltraLabel80.Name = "UltraLabel80"
        Me.UltraLabel80.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel80.TabIndex = 7
        Me.UltraLabel80.Text = "19"
        '
        'UltraLabel29
        '
        Me.UltraLabel29.Location = New System.Drawing.Point(5, 114)
        Me.UltraLabel29.Name = "UltraLabel29"
        Me.UltraLabel29.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel29.TabIndex = 7
        Me.UltraLabel29.Text = "18. Траен отпис на ненаплатени побарувања"
        '
        'UltraLabel79
        '
        Me.UltraLabel79.Location = New System.Drawing.Point(790, 81)
        Me.UltraLabel79.Name = "UltraLabel79"
        Me.UltraLabel79.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel79.TabIndex = 8
        Me.UltraLabel79.Text = "18"
        '
        'UltraLabel30
        '
        Me.UltraLabel30.Location = New System.Drawing.Point(5, 81)
        Me.UltraLabel30.Name = "UltraLabel30"
        Me.UltraLabel30.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel30.TabIndex = 8
        Me.UltraLabel30.Text = "17. Трошоци на кало, растур, крш и расипување"
        '
        'UltraLabel78
        '
        Me.UltraLabel78.Location = New System.Drawing.Point(790, 48)
        Me.UltraLabel78.Name = "UltraLabel78"
        Me.UltraLabel78.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel78.TabIndex = 5
        Me.UltraLabel78.Text = "17"
        '
        'UltraLabel31
        '
        Me.UltraLabel31.Location = New System.Drawing.Point(5, 48)
        Me.UltraLabel31.Name = "UltraLabel31"
        Me.UltraLabel31.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel31.TabIndex = 5
        Me.UltraLabel31.Text = "16. Исплати на стипендии"
        '
        'UltraLabel32
        '
        Me.UltraLabel32.Location = New System.Drawing.Point(5, 3)
        Me.UltraLabel32.Name = "UltraLabel32"
        Me.UltraLabel32.Size = New System.Drawing.Size(779, 39)
        Me.UltraLabel32.TabIndex = 6
        Me.UltraLabel32.Text = "А. Усогласување на непризнаени расходи за даночни цели од тековната година  ( Су" & _
    "м АОП  02 - 06 )"
        '
        'UltraTabPageControl7
        '
        Me.UltraTabPageControl7.Controls.Add(Me.d51)
        Me.UltraTabPageControl7.Controls.Add(Me.d50)
        Me.UltraTabPageControl7.Controls.Add(Me.d49)
        Me.UltraTabPageControl7.Controls.Add(Me.d48)
        Me.UltraTabPageControl7.Controls.Add(Me.d47)
        Me.UltraTabPageControl7.Controls.Add(Me.d46)
        Me.UltraTabPageControl7.Controls.Add(Me.d45)
        Me.UltraTabPageControl7.Controls.Add(Me.d44)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel111)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel50)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel110)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel58)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel59)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel108)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel60)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel113)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel107)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel112)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel61)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel106)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel62)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel105)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel104)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel63)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel64)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel65)
        Me.UltraTabPageControl7.Controls.Add(Me.UltraLabel66)
        Me.UltraTabPageControl7.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl7.Name = "UltraTabPageControl7"
        Me.UltraTabPageControl7.Size = New System.Drawing.Size(998, 547)
        '
        'd51
        '
        Me.d51.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d51.Location = New System.Drawing.Point(823, 368)
        Me.d51.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d51.Name = "d51"
        Me.d51.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d51.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d51.Size = New System.Drawing.Size(158, 24)
        Me.d51.TabIndex = 31
        '
        'd50
        '
        Me.d50.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d50.Location = New System.Drawing.Point(823, 319)
        Me.d50.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d50.Name = "d50"
        Me.d50.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d50.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d50.Size = New System.Drawing.Size(158, 24)
        Me.d50.TabIndex = 31
        '
        'd49
        '
        Me.d49.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d49.Location = New System.Drawing.Point(823, 241)
        Me.d49.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d49.Name = "d49"
        Me.d49.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d49.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d49.Size = New System.Drawing.Size(158, 24)
        Me.d49.TabIndex = 31
        '
        'd48
        '
        Me.d48.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d48.Location = New System.Drawing.Point(823, 205)
        Me.d48.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d48.Name = "d48"
        Me.d48.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d48.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d48.Size = New System.Drawing.Size(158, 24)
        Me.d48.TabIndex = 31
        '
        'd47
        '
        Me.d47.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d47.Location = New System.Drawing.Point(823, 172)
        Me.d47.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d47.Name = "d47"
        Me.d47.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d47.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d47.Size = New System.Drawing.Size(158, 24)
        Me.d47.TabIndex = 31
        '
        'd46
        '
        Me.d46.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d46.Location = New System.Drawing.Point(823, 139)
        Me.d46.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d46.Name = "d46"
        Me.d46.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d46.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d46.Size = New System.Drawing.Size(158, 24)
        Me.d46.TabIndex = 31
        '
        'd45
        '
        Me.d45.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d45.Location = New System.Drawing.Point(823, 106)
        Me.d45.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d45.Name = "d45"
        Me.d45.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d45.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d45.Size = New System.Drawing.Size(158, 24)
        Me.d45.TabIndex = 31
        '
        'd44
        '
        Me.d44.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        Me.d44.Location = New System.Drawing.Point(823, 73)
        Me.d44.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d44.Name = "d44"
        Me.d44.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d44.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d44.Size = New System.Drawing.Size(158, 24)
        Me.d44.TabIndex = 31
        '
        'UltraLabel111
        '
        Me.UltraLabel111.Location = New System.Drawing.Point(792, 349)
        Me.UltraLabel111.Name = "UltraLabel111"
        Me.UltraLabel111.Size = New System.Drawing.Size(25, 43)
        Me.UltraLabel111.TabIndex = 29
        Me.UltraLabel111.Text = "51"
        '
        'UltraLabel50
        '
        Me.UltraLabel50.Location = New System.Drawing.Point(7, 349)
        Me.UltraLabel50.Name = "UltraLabel50"
        Me.UltraLabel50.Size = New System.Drawing.Size(779, 43)
        Me.UltraLabel50.TabIndex = 29
        Me.UltraLabel50.Text = "47. Износ на пренесени непокриени загуби утврдени со состојба на 31.12.2008 годин" & _
    "а кои се пренесуваат на терет на нераспределените добивки остварени по 2008 годин" & _
    "а"
        '
        'UltraLabel110
        '
        Me.UltraLabel110.Location = New System.Drawing.Point(792, 305)
        Me.UltraLabel110.Name = "UltraLabel110"
        Me.UltraLabel110.Size = New System.Drawing.Size(25, 38)
        Me.UltraLabel110.TabIndex = 30
        Me.UltraLabel110.Text = "50"
        '
        'UltraLabel58
        '
        Me.UltraLabel58.Location = New System.Drawing.Point(7, 305)
        Me.UltraLabel58.Name = "UltraLabel58"
        Me.UltraLabel58.Size = New System.Drawing.Size(779, 38)
        Me.UltraLabel58.TabIndex = 30
        Me.UltraLabel58.Text = "46. Износ на пренесени нераспределени добивки утврдени со состојба на 31.12.2008 " & _
    "година и на резерви што можат да се распределуваат"
        '
        'UltraLabel59
        '
        Me.UltraLabel59.Location = New System.Drawing.Point(7, 271)
        Me.UltraLabel59.Name = "UltraLabel59"
        Me.UltraLabel59.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel59.TabIndex = 19
        Me.UltraLabel59.Text = "И. Посебни податоци"
        '
        'UltraLabel108
        '
        Me.UltraLabel108.Location = New System.Drawing.Point(790, 238)
        Me.UltraLabel108.Name = "UltraLabel108"
        Me.UltraLabel108.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel108.TabIndex = 20
        Me.UltraLabel108.Text = "49"
        '
        'UltraLabel60
        '
        Me.UltraLabel60.Location = New System.Drawing.Point(7, 238)
        Me.UltraLabel60.Name = "UltraLabel60"
        Me.UltraLabel60.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel60.TabIndex = 20
        Me.UltraLabel60.Text = "45. Акумулирана непокриена загуба по 01.01.2009 година"
        '
        'UltraLabel113
        '
        Me.UltraLabel113.Location = New System.Drawing.Point(790, 202)
        Me.UltraLabel113.Name = "UltraLabel113"
        Me.UltraLabel113.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel113.TabIndex = 17
        Me.UltraLabel113.Text = "48"
        '
        'UltraLabel107
        '
        Me.UltraLabel107.Location = New System.Drawing.Point(792, 169)
        Me.UltraLabel107.Name = "UltraLabel107"
        Me.UltraLabel107.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel107.TabIndex = 17
        Me.UltraLabel107.Text = "47"
        '
        'UltraLabel112
        '
        Me.UltraLabel112.Location = New System.Drawing.Point(7, 169)
        Me.UltraLabel112.Name = "UltraLabel112"
        Me.UltraLabel112.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel112.TabIndex = 17
        Me.UltraLabel112.Text = "43. Исплатена дивиденда од распределена добивка и слободни резерви од претходни го" & _
    "дини"
        '
        'UltraLabel61
        '
        Me.UltraLabel61.Location = New System.Drawing.Point(7, 205)
        Me.UltraLabel61.Name = "UltraLabel61"
        Me.UltraLabel61.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel61.TabIndex = 17
        Me.UltraLabel61.Text = "44. Акумулирана нераспределена добивка и слободни резерви за периодот по 01.01.200" & _
    "9 година"
        '
        'UltraLabel106
        '
        Me.UltraLabel106.Location = New System.Drawing.Point(792, 136)
        Me.UltraLabel106.Name = "UltraLabel106"
        Me.UltraLabel106.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel106.TabIndex = 18
        Me.UltraLabel106.Text = "46"
        '
        'UltraLabel62
        '
        Me.UltraLabel62.Location = New System.Drawing.Point(7, 136)
        Me.UltraLabel62.Name = "UltraLabel62"
        Me.UltraLabel62.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel62.TabIndex = 18
        Me.UltraLabel62.Text = "42. Исплатен аванс на дивиденда во даночниот период"
        '
        'UltraLabel105
        '
        Me.UltraLabel105.Location = New System.Drawing.Point(792, 103)
        Me.UltraLabel105.Name = "UltraLabel105"
        Me.UltraLabel105.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel105.TabIndex = 23
        Me.UltraLabel105.Text = "45"
        '
        'UltraLabel104
        '
        Me.UltraLabel104.Location = New System.Drawing.Point(792, 70)
        Me.UltraLabel104.Name = "UltraLabel104"
        Me.UltraLabel104.Size = New System.Drawing.Size(25, 27)
        Me.UltraLabel104.TabIndex = 24
        Me.UltraLabel104.Text = "44"
        '
        'UltraLabel63
        '
        Me.UltraLabel63.Location = New System.Drawing.Point(7, 103)
        Me.UltraLabel63.Name = "UltraLabel63"
        Me.UltraLabel63.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel63.TabIndex = 23
        Me.UltraLabel63.Text = "41. Загуба за деловната година по оданочување со данокот во непризнаените расходи"
        '
        'UltraLabel64
        '
        Me.UltraLabel64.Location = New System.Drawing.Point(7, 70)
        Me.UltraLabel64.Name = "UltraLabel64"
        Me.UltraLabel64.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel64.TabIndex = 24
        Me.UltraLabel64.Text = "40.Добивка за деловната година по оданочување со данокот во непризнаените  расходи"
        '
        'UltraLabel65
        '
        Me.UltraLabel65.Location = New System.Drawing.Point(7, 37)
        Me.UltraLabel65.Name = "UltraLabel65"
        Me.UltraLabel65.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel65.TabIndex = 21
        Me.UltraLabel65.Text = "Ѕ. Сметководствена добивка/загуба по оданочување"
        '
        'UltraLabel66
        '
        Me.UltraLabel66.Location = New System.Drawing.Point(5, 3)
        Me.UltraLabel66.Name = "UltraLabel66"
        Me.UltraLabel66.Size = New System.Drawing.Size(779, 28)
        Me.UltraLabel66.TabIndex = 22
        Me.UltraLabel66.Text = "ПОДАТОЦИ ЗА ОСТВАРЕНИОТ ФИНАНСИСКИ РЕЗУЛТАТ И ЗА РАСПРЕДЕЛБИТЕ"
        '
        'UltraButton2
        '
        Me.UltraButton2.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        Me.UltraButton2.Location = New System.Drawing.Point(866, 12)
        Me.UltraButton2.Name = "UltraButton2"
        Me.UltraButton2.Size = New System.Drawing.Size(125, 49)
        Me.UltraButton2.TabIndex = 7
        Me.UltraButton2.Text = "ИЗЛЕЗ"
        Me.UltraButton2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton1
        '
        Me.UltraButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2010Button
        Me.UltraButton1.Location = New System.Drawing.Point(688, 12)
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.Size = New System.Drawing.Size(125, 49)
        Me.UltraButton1.TabIndex = 6
        Me.UltraButton1.Text = "ПРОДОЛЖИ"
        Me.UltraButton1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Fin_Bilans_ORG_DB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1003, 666)
        Me.Controls.Add(Me.UltraButton2)
        Me.Controls.Add(Me.UltraButton1)
        Me.Controls.Add(Me.UltraTabControl1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "Fin_Bilans_ORG_DB"
        Me.Text = "Даночен Биланс за Непрофитни Организации"
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.Ultratabkontrola1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ultratabkontrola1.ResumeLayout(False)
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        CType(Me.d16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.UltraTabPageControl4.PerformLayout()
        CType(Me.d37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl5.ResumeLayout(False)
        Me.UltraTabPageControl5.PerformLayout()
        CType(Me.d43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl6.ResumeLayout(False)
        Me.UltraTabPageControl6.PerformLayout()
        CType(Me.d26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl7.ResumeLayout(False)
        Me.UltraTabPageControl7.PerformLayout()
        CType(Me.d51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d44, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
