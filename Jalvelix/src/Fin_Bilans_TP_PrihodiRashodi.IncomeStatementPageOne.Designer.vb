Partial Class Fin_Bilans_TP_PrihodiRashodi
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance182 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance188 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance194 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance269 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance275 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance281 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance287 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance293 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance299 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance305 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.d16 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d12 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d08 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d04 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d15 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d11 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d07 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d03 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d14 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d10 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d06 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d02 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d13 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d09 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d05 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d01 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel32 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel24 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel31 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel23 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel30 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel22 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel33 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel157 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel152 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel156 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel151 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel146 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel155 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel150 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel145 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel154 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel149 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel128 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel153 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel148 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel111 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel25 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.d28 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d24 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d21 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d27 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d23 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d20 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d30 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d26 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d19 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d29 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d25 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d22 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d17 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel37 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel38 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel39 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel41 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel42 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel43 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel44 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel45 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel47 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel48 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel49 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel34 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel50 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel51 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel173 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel53 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel172 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel54 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel171 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel55 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel170 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel56 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel169 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel57 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel168 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel58 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel166 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel59 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel165 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel60 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel61 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel163 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel62 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel162 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel63 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel161 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel64 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel160 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel65 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel159 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel66 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel158 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel67 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel68 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.d34 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d36 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d33 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d35 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d32 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.d31 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel73 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel76 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel77 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel80 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel81 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel85 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel178 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel90 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel93 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel176 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel94 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel97 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel174 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel98 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel101 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel164 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel102 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.a17 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a16 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a12 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a08 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a04 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a15 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a11 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a07 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a03 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a14 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a10 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a06 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a02 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a13 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a09 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a05 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a01 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel35 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel36 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel40 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel46 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel52 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel69 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel70 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel71 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel72 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel74 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel75 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel78 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel79 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel82 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel83 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel84 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel86 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel87 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel88 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel89 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel91 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel92 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel95 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel96 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel99 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel100 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel103 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel104 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel105 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel106 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel107 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel108 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel109 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel110 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabPageControl7 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.txt_oslob = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a32 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a28 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a24 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a21 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a31 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a27 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a23 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a20 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a30 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a26 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a22a = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a19 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a29 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a25 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a22 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.a18 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel112 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel113 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel114 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel115 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel116 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel117 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel118 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel119 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel120 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel121 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel122 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel123 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel124 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel125 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel126 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel127 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel129 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel130 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel131 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel132 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel133 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel134 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel147 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel135 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel136 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel137 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel138 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel139 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel140 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel141 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel142 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel143 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel144 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.UltraTabPageControl5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage3 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.UltraTabPageControl8 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraLabel783 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel782 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel781 = New Infragistics.Win.Misc.UltraLabel()
        Me.SPD_ID1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.SPD_SHUMA1 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.SPD_EMRI1 = New Infragistics.Win.UltraWinGrid.UltraCombo()
        Me.UltraTabControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.UltraButton2 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton3 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton4 = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton5 = New Infragistics.Win.Misc.UltraButton()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.UltraLabel167 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Mat = New System.Windows.Forms.TextBox()
        Me.UltraLabel175 = New Infragistics.Win.Misc.UltraLabel()
        Me.txt_Mes = New System.Windows.Forms.TextBox()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.d16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.d28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.d34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl6.SuspendLayout()
        CType(Me.a17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl7.SuspendLayout()
        CType(Me.txt_oslob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a22a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.a18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl4.SuspendLayout()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.UltraTabPageControl5.SuspendLayout()
        CType(Me.UltraTabControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl3.SuspendLayout()
        Me.UltraTabPageControl8.SuspendLayout()
        CType(Me.SPD_ID1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPD_SHUMA1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPD_EMRI1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.d16)
        Me.UltraTabPageControl1.Controls.Add(Me.d12)
        Me.UltraTabPageControl1.Controls.Add(Me.d08)
        Me.UltraTabPageControl1.Controls.Add(Me.d04)
        Me.UltraTabPageControl1.Controls.Add(Me.d15)
        Me.UltraTabPageControl1.Controls.Add(Me.d11)
        Me.UltraTabPageControl1.Controls.Add(Me.d07)
        Me.UltraTabPageControl1.Controls.Add(Me.d03)
        Me.UltraTabPageControl1.Controls.Add(Me.d14)
        Me.UltraTabPageControl1.Controls.Add(Me.d10)
        Me.UltraTabPageControl1.Controls.Add(Me.d06)
        Me.UltraTabPageControl1.Controls.Add(Me.d02)
        Me.UltraTabPageControl1.Controls.Add(Me.d13)
        Me.UltraTabPageControl1.Controls.Add(Me.d09)
        Me.UltraTabPageControl1.Controls.Add(Me.d05)
        Me.UltraTabPageControl1.Controls.Add(Me.d01)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel32)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel24)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel16)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel8)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel31)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel23)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel15)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel6)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel30)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel22)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel14)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel4)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel29)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel21)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel13)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel2)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel33)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel28)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel20)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel12)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel7)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel27)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel19)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel11)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel5)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel26)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel18)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel10)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel157)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel152)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel156)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel151)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel146)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel155)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel150)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel145)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel154)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel149)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel128)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel153)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel148)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel111)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel3)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel25)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel17)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel9)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(888, 525)
        '
        'd16
        '
        Me.d16.Location = New System.Drawing.Point(742, 478)
        Me.d16.MaskInput = "-nnn,nnn,nnn"
        Me.d16.Name = "d16"
        Me.d16.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d16.Size = New System.Drawing.Size(137, 24)
        Me.d16.TabIndex = 1
        '
        'd12
        '
        Me.d12.Location = New System.Drawing.Point(742, 362)
        Me.d12.MaskInput = "-nnn,nnn,nnn"
        Me.d12.Name = "d12"
        Me.d12.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d12.Size = New System.Drawing.Size(137, 24)
        Me.d12.TabIndex = 1
        '
        'd08
        '
        Me.d08.Location = New System.Drawing.Point(742, 246)
        Me.d08.MaskInput = "-nnn,nnn,nnn"
        Me.d08.Name = "d08"
        Me.d08.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d08.Size = New System.Drawing.Size(137, 24)
        Me.d08.TabIndex = 1
        '
        'd04
        '
        Me.d04.Location = New System.Drawing.Point(742, 130)
        Me.d04.MaskInput = "-nnn,nnn,nnn"
        Me.d04.Name = "d04"
        Me.d04.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d04.Size = New System.Drawing.Size(137, 24)
        Me.d04.TabIndex = 1
        '
        'd15
        '
        Me.d15.Location = New System.Drawing.Point(742, 449)
        Me.d15.MaskInput = "-nnn,nnn,nnn"
        Me.d15.Name = "d15"
        Me.d15.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d15.Size = New System.Drawing.Size(137, 24)
        Me.d15.TabIndex = 1
        '
        'd11
        '
        Me.d11.Location = New System.Drawing.Point(742, 333)
        Me.d11.MaskInput = "-nnn,nnn,nnn"
        Me.d11.Name = "d11"
        Me.d11.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d11.Size = New System.Drawing.Size(137, 24)
        Me.d11.TabIndex = 1
        '
        'd07
        '
        Me.d07.Location = New System.Drawing.Point(742, 217)
        Me.d07.MaskInput = "-nnn,nnn,nnn"
        Me.d07.Name = "d07"
        Me.d07.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d07.Size = New System.Drawing.Size(137, 24)
        Me.d07.TabIndex = 1
        '
        'd03
        '
        Me.d03.Location = New System.Drawing.Point(742, 101)
        Me.d03.MaskInput = "-nnn,nnn,nnn"
        Me.d03.Name = "d03"
        Me.d03.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d03.Size = New System.Drawing.Size(137, 24)
        Me.d03.TabIndex = 1
        '
        'd14
        '
        Me.d14.Location = New System.Drawing.Point(742, 420)
        Me.d14.MaskInput = "-nnn,nnn,nnn"
        Me.d14.Name = "d14"
        Me.d14.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d14.Size = New System.Drawing.Size(137, 24)
        Me.d14.TabIndex = 1
        '
        'd10
        '
        Me.d10.Location = New System.Drawing.Point(742, 304)
        Me.d10.MaskInput = "-nnn,nnn,nnn"
        Me.d10.Name = "d10"
        Me.d10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d10.Size = New System.Drawing.Size(137, 24)
        Me.d10.TabIndex = 1
        '
        'd06
        '
        Me.d06.Location = New System.Drawing.Point(742, 188)
        Me.d06.MaskInput = "-nnn,nnn,nnn"
        Me.d06.Name = "d06"
        Me.d06.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d06.Size = New System.Drawing.Size(137, 24)
        Me.d06.TabIndex = 1
        '
        'd02
        '
        Me.d02.Location = New System.Drawing.Point(742, 72)
        Me.d02.MaskInput = "-nnn,nnn,nnn"
        Me.d02.Name = "d02"
        Me.d02.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d02.Size = New System.Drawing.Size(137, 24)
        Me.d02.TabIndex = 1
        '
        'd13
        '
        Me.d13.Location = New System.Drawing.Point(742, 391)
        Me.d13.MaskInput = "-nnn,nnn,nnn"
        Me.d13.Name = "d13"
        Me.d13.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d13.Size = New System.Drawing.Size(137, 24)
        Me.d13.TabIndex = 1
        '
        'd09
        '
        Me.d09.Location = New System.Drawing.Point(742, 275)
        Me.d09.MaskInput = "-nnn,nnn,nnn"
        Me.d09.Name = "d09"
        Me.d09.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d09.Size = New System.Drawing.Size(137, 24)
        Me.d09.TabIndex = 1
        '
        'd05
        '
        Me.d05.Location = New System.Drawing.Point(742, 159)
        Me.d05.MaskInput = "-nnn,nnn,nnn"
        Me.d05.Name = "d05"
        Me.d05.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d05.Size = New System.Drawing.Size(137, 24)
        Me.d05.TabIndex = 1
        '
        'd01
        '
        Me.d01.Location = New System.Drawing.Point(742, 43)
        Me.d01.MaskInput = "-nnn,nnn,nnn"
        Me.d01.Name = "d01"
        Me.d01.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d01.Size = New System.Drawing.Size(137, 24)
        Me.d01.TabIndex = 1
        '
        'UltraLabel32
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel32.Appearance = Appearance1
        Me.UltraLabel32.Location = New System.Drawing.Point(708, 478)
        Me.UltraLabel32.Name = "UltraLabel32"
        Me.UltraLabel32.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel32.TabIndex = 0
        Me.UltraLabel32.Text = " 16"
        '
        'UltraLabel24
        '
        Appearance67.TextVAlignAsString = "Middle"
        Me.UltraLabel24.Appearance = Appearance67
        Me.UltraLabel24.Location = New System.Drawing.Point(708, 362)
        Me.UltraLabel24.Name = "UltraLabel24"
        Me.UltraLabel24.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel24.TabIndex = 0
        Me.UltraLabel24.Text = " 12"
        '
        'UltraLabel16
        '
        Appearance73.TextVAlignAsString = "Middle"
        Me.UltraLabel16.Appearance = Appearance73
        Me.UltraLabel16.Location = New System.Drawing.Point(708, 246)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel16.TabIndex = 0
        Me.UltraLabel16.Text = " 8"
        '
        'UltraLabel8
        '
        Appearance79.TextVAlignAsString = "Middle"
        Me.UltraLabel8.Appearance = Appearance79
        Me.UltraLabel8.Location = New System.Drawing.Point(708, 130)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel8.TabIndex = 0
        Me.UltraLabel8.Text = " 4"
        '
        'UltraLabel31
        '
        Appearance85.TextVAlignAsString = "Middle"
        Me.UltraLabel31.Appearance = Appearance85
        Me.UltraLabel31.Location = New System.Drawing.Point(708, 449)
        Me.UltraLabel31.Name = "UltraLabel31"
        Me.UltraLabel31.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel31.TabIndex = 0
        Me.UltraLabel31.Text = " 15"
        '
        'UltraLabel23
        '
        Appearance91.TextVAlignAsString = "Middle"
        Me.UltraLabel23.Appearance = Appearance91
        Me.UltraLabel23.Location = New System.Drawing.Point(708, 333)
        Me.UltraLabel23.Name = "UltraLabel23"
        Me.UltraLabel23.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel23.TabIndex = 0
        Me.UltraLabel23.Text = " 11"
        '
        'UltraLabel15
        '
        Appearance97.TextVAlignAsString = "Middle"
        Me.UltraLabel15.Appearance = Appearance97
        Me.UltraLabel15.Location = New System.Drawing.Point(708, 217)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel15.TabIndex = 0
        Me.UltraLabel15.Text = " 7"
        '
        'UltraLabel6
        '
        Appearance103.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance103
        Me.UltraLabel6.Location = New System.Drawing.Point(708, 101)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel6.TabIndex = 0
        Me.UltraLabel6.Text = " 3"
        '
        'UltraLabel30
        '
        Appearance109.TextVAlignAsString = "Middle"
        Me.UltraLabel30.Appearance = Appearance109
        Me.UltraLabel30.Location = New System.Drawing.Point(708, 420)
        Me.UltraLabel30.Name = "UltraLabel30"
        Me.UltraLabel30.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel30.TabIndex = 0
        Me.UltraLabel30.Text = " 14"
        '
        'UltraLabel22
        '
        Appearance182.TextVAlignAsString = "Middle"
        Me.UltraLabel22.Appearance = Appearance182
        Me.UltraLabel22.Location = New System.Drawing.Point(708, 304)
        Me.UltraLabel22.Name = "UltraLabel22"
        Me.UltraLabel22.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel22.TabIndex = 0
        Me.UltraLabel22.Text = " 10"
        '
        'UltraLabel14
        '
        Appearance188.TextVAlignAsString = "Middle"
        Me.UltraLabel14.Appearance = Appearance188
        Me.UltraLabel14.Location = New System.Drawing.Point(708, 188)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel14.TabIndex = 0
        Me.UltraLabel14.Text = " 6"
        '
        'UltraLabel4
        '
        Appearance194.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance194
        Me.UltraLabel4.Location = New System.Drawing.Point(708, 72)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel4.TabIndex = 0
        Me.UltraLabel4.Text = " 2"
        '
        'UltraLabel29
        '
        Appearance269.TextVAlignAsString = "Middle"
        Me.UltraLabel29.Appearance = Appearance269
        Me.UltraLabel29.Location = New System.Drawing.Point(708, 391)
        Me.UltraLabel29.Name = "UltraLabel29"
        Me.UltraLabel29.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel29.TabIndex = 0
        Me.UltraLabel29.Text = " 13"
        '
        'UltraLabel21
        '
        Appearance275.TextVAlignAsString = "Middle"
        Me.UltraLabel21.Appearance = Appearance275
        Me.UltraLabel21.Location = New System.Drawing.Point(708, 275)
        Me.UltraLabel21.Name = "UltraLabel21"
        Me.UltraLabel21.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel21.TabIndex = 0
        Me.UltraLabel21.Text = " 9"
        '
        'UltraLabel13
        '
        Appearance281.TextVAlignAsString = "Middle"
        Me.UltraLabel13.Appearance = Appearance281
        Me.UltraLabel13.Location = New System.Drawing.Point(708, 159)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel13.TabIndex = 0
        Me.UltraLabel13.Text = " 5"
        '
        'UltraLabel2
        '
        Appearance287.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance287
        Me.UltraLabel2.Location = New System.Drawing.Point(708, 43)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(28, 23)
        Me.UltraLabel2.TabIndex = 0
        Me.UltraLabel2.Text = " 1"
        '
        'UltraLabel33
        '
        Appearance293.TextVAlignAsString = "Middle"
        Me.UltraLabel33.Appearance = Appearance293
        Me.UltraLabel33.Location = New System.Drawing.Point(11, 478)
        Me.UltraLabel33.Name = "UltraLabel33"
        Me.UltraLabel33.Size = New System.Drawing.Size(555, 23)
        Me.UltraLabel33.TabIndex = 0
        Me.UltraLabel33.Text = " Платен данок на додадена вредност"
        '
        'UltraLabel28
        '
        Appearance299.TextVAlignAsString = "Middle"
        Me.UltraLabel28.Appearance = Appearance299
        Me.UltraLabel28.Location = New System.Drawing.Point(11, 449)
        Me.UltraLabel28.Name = "UltraLabel28"
        Me.UltraLabel28.Size = New System.Drawing.Size(555, 23)
        Me.UltraLabel28.TabIndex = 0
        Me.UltraLabel28.Text = " Платени придонеси за задолжително социјално осигурување, данок на имот, такси и"
        '
        'UltraLabel20
        '
        Appearance305.TextVAlignAsString = "Middle"
        Me.UltraLabel20.Appearance = Appearance305
        Me.UltraLabel20.Location = New System.Drawing.Point(11, 333)
        Me.UltraLabel20.Name = "UltraLabel20"
        Me.UltraLabel20.Size = New System.Drawing.Size(555, 23)
        Me.UltraLabel20.TabIndex = 0
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
