Partial Class Plt_Buxhet_Presmetka_Detail
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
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
        Me.tm_Vrb.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tm_Vrb.MaskInput = "nnn,nnn,nnn.nn"
        Me.tm_Vrb.MaxValue = 2.147483646E+09R
        Me.tm_Vrb.Name = "tm_Vrb"
        Me.tm_Vrb.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.tm_Vrb.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tm_Vrb.ReadOnly = True
        Me.tm_Vrb.Size = New System.Drawing.Size(112, 21)
        Me.tm_Vrb.TabIndex = 1
        Me.tm_Vrb.TabStop = False
        '
        'tm_PD
        '
        Me.tm_PD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tm_PD.Location = New System.Drawing.Point(682, 372)
        Me.tm_PD.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tm_PD.MaskInput = "nnn,nnn,nnn.nn"
        Me.tm_PD.MaxValue = 2.147483646E+09R
        Me.tm_PD.Name = "tm_PD"
        Me.tm_PD.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.tm_PD.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tm_PD.ReadOnly = True
        Me.tm_PD.Size = New System.Drawing.Size(112, 21)
        Me.tm_PD.TabIndex = 1
        Me.tm_PD.TabStop = False
        '
        'tm_VkupPridPD
        '
        Me.tm_VkupPridPD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tm_VkupPridPD.Location = New System.Drawing.Point(682, 397)
        Me.tm_VkupPridPD.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tm_VkupPridPD.MaskInput = "nnn,nnn,nnn.nn"
        Me.tm_VkupPridPD.MaxValue = 2.147483646E+09R
        Me.tm_VkupPridPD.Name = "tm_VkupPridPD"
        Me.tm_VkupPridPD.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.tm_VkupPridPD.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tm_VkupPridPD.ReadOnly = True
        Me.tm_VkupPridPD.Size = New System.Drawing.Size(112, 21)
        Me.tm_VkupPridPD.TabIndex = 1
        Me.tm_VkupPridPD.TabStop = False
        '
        'tm_Oslob
        '
        Me.tm_Oslob.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tm_Oslob.Location = New System.Drawing.Point(682, 422)
        Me.tm_Oslob.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tm_Oslob.MaskInput = "nnn,nnn,nnn.nn"
        Me.tm_Oslob.MaxValue = 2.147483646E+09R
        Me.tm_Oslob.Name = "tm_Oslob"
        Me.tm_Oslob.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.tm_Oslob.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tm_Oslob.ReadOnly = True
        Me.tm_Oslob.Size = New System.Drawing.Size(112, 21)
        Me.tm_Oslob.TabIndex = 1
        Me.tm_Oslob.TabStop = False
        '
        'tm_NetoPlata
        '
        Me.tm_NetoPlata.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tm_NetoPlata.Location = New System.Drawing.Point(682, 447)
        Me.tm_NetoPlata.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tm_NetoPlata.MaskInput = "nnn,nnn,nnn.nn"
        Me.tm_NetoPlata.MaxValue = 2.147483646E+09R
        Me.tm_NetoPlata.Name = "tm_NetoPlata"
        Me.tm_NetoPlata.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.tm_NetoPlata.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tm_NetoPlata.ReadOnly = True
        Me.tm_NetoPlata.Size = New System.Drawing.Size(112, 21)
        Me.tm_NetoPlata.TabIndex = 1
        Me.tm_NetoPlata.TabStop = False
        '
        'tm_OdbSindVred
        '
        Me.tm_OdbSindVred.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tm_OdbSindVred.Location = New System.Drawing.Point(682, 472)
        Me.tm_OdbSindVred.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tm_OdbSindVred.MaskInput = "nnn,nnn,nnn.nn"
        Me.tm_OdbSindVred.MaxValue = 2.147483646E+09R
        Me.tm_OdbSindVred.Name = "tm_OdbSindVred"
        Me.tm_OdbSindVred.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.tm_OdbSindVred.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tm_OdbSindVred.ReadOnly = True
        Me.tm_OdbSindVred.Size = New System.Drawing.Size(112, 21)
        Me.tm_OdbSindVred.TabIndex = 1
        Me.tm_OdbSindVred.TabStop = False
        '
        'tm_OdbOsig
        '
        Me.tm_OdbOsig.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tm_OdbOsig.Location = New System.Drawing.Point(682, 497)
        Me.tm_OdbOsig.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tm_OdbOsig.MaskInput = "nnn,nnn,nnn.nn"
        Me.tm_OdbOsig.MaxValue = 2.147483646E+09R
        Me.tm_OdbOsig.Name = "tm_OdbOsig"
        Me.tm_OdbOsig.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.tm_OdbOsig.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tm_OdbOsig.ReadOnly = True
        Me.tm_OdbOsig.Size = New System.Drawing.Size(112, 21)
        Me.tm_OdbOsig.TabIndex = 1
        Me.tm_OdbOsig.TabStop = False
        '
        'tm_OdbSponz
        '
        Me.tm_OdbSponz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tm_OdbSponz.Location = New System.Drawing.Point(682, 522)
        Me.tm_OdbSponz.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tm_OdbSponz.MaskInput = "nnn,nnn,nnn.nn"
        Me.tm_OdbSponz.MaxValue = 2.147483646E+09R
        Me.tm_OdbSponz.Name = "tm_OdbSponz"
        Me.tm_OdbSponz.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.tm_OdbSponz.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tm_OdbSponz.ReadOnly = True
        Me.tm_OdbSponz.Size = New System.Drawing.Size(112, 21)
        Me.tm_OdbSponz.TabIndex = 1
        Me.tm_OdbSponz.TabStop = False
        '
        'tm_OdbSudZab
        '
        Me.tm_OdbSudZab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tm_OdbSudZab.Location = New System.Drawing.Point(682, 547)
        Me.tm_OdbSudZab.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tm_OdbSudZab.MaskInput = "nnn,nnn,nnn.nn"
        Me.tm_OdbSudZab.MaxValue = 2.147483646E+09R
        Me.tm_OdbSudZab.Name = "tm_OdbSudZab"
        Me.tm_OdbSudZab.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.tm_OdbSudZab.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tm_OdbSudZab.ReadOnly = True
        Me.tm_OdbSudZab.Size = New System.Drawing.Size(112, 21)
        Me.tm_OdbSudZab.TabIndex = 1
        Me.tm_OdbSudZab.TabStop = False
        '
        'tm_OdbDrugi
        '
        Me.tm_OdbDrugi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tm_OdbDrugi.Location = New System.Drawing.Point(682, 572)
        Me.tm_OdbDrugi.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tm_OdbDrugi.MaskInput = "nnn,nnn,nnn.nn"
        Me.tm_OdbDrugi.Name = "tm_OdbDrugi"
        Me.tm_OdbDrugi.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.tm_OdbDrugi.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tm_OdbDrugi.ReadOnly = True
        Me.tm_OdbDrugi.Size = New System.Drawing.Size(112, 21)
        Me.tm_OdbDrugi.TabIndex = 1
        Me.tm_OdbDrugi.TabStop = False
        '
        'tm_OdbVkupno
        '
        Me.tm_OdbVkupno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tm_OdbVkupno.Location = New System.Drawing.Point(682, 599)
        Me.tm_OdbVkupno.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tm_OdbVkupno.MaskInput = "nnn,nnn,nnn.nn"
        Me.tm_OdbVkupno.Name = "tm_OdbVkupno"
        Me.tm_OdbVkupno.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.tm_OdbVkupno.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tm_OdbVkupno.ReadOnly = True
        Me.tm_OdbVkupno.Size = New System.Drawing.Size(112, 21)
        Me.tm_OdbVkupno.TabIndex = 1
        Me.tm_OdbVkupno.TabStop = False
        '
        'tm_NetoIsplata
        '
        Me.tm_NetoIsplata.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tm_NetoIsplata.Location = New System.Drawing.Point(682, 624)
        Me.tm_NetoIsplata.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tm_NetoIsplata.MaskInput = "nnn,nnn,nnn.nn"
        Me.tm_NetoIsplata.Name = "tm_NetoIsplata"
        Me.tm_NetoIsplata.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.tm_NetoIsplata.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tm_NetoIsplata.ReadOnly = True
        Me.tm_NetoIsplata.Size = New System.Drawing.Size(112, 21)
        Me.tm_NetoIsplata.TabIndex = 1
        Me.tm_NetoIsplata.TabStop = False
        '
        'tm_NocnaCasa
        '
        Me.tm_NocnaCasa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tm_NocnaCasa.Location = New System.Drawing.Point(840, 124)
        Me.tm_NocnaCasa.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tm_NocnaCasa.MaskInput = "nnn,nnn,nnn.nn"
        Me.tm_NocnaCasa.Name = "tm_NocnaCasa"
        Me.tm_NocnaCasa.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.tm_NocnaCasa.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tm_NocnaCasa.ReadOnly = True
        Me.tm_NocnaCasa.Size = New System.Drawing.Size(88, 21)
        Me.tm_NocnaCasa.TabIndex = 1
        Me.tm_NocnaCasa.TabStop = False
        '
        'tm_StazProcent
        '
        Me.tm_StazProcent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tm_StazProcent.Location = New System.Drawing.Point(840, 147)
        Me.tm_StazProcent.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tm_StazProcent.MaskInput = "nnn,nnn,nnn.nn"
        Me.tm_StazProcent.Name = "tm_StazProcent"
        Me.tm_StazProcent.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.tm_StazProcent.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tm_StazProcent.ReadOnly = True
        Me.tm_StazProcent.Size = New System.Drawing.Size(88, 21)
        Me.tm_StazProcent.TabIndex = 1
        Me.tm_StazProcent.TabStop = False
        '
        'tm_UsloviRabotaKoef
        '
        Me.tm_UsloviRabotaKoef.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tm_UsloviRabotaKoef.Location = New System.Drawing.Point(840, 171)
        Me.tm_UsloviRabotaKoef.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tm_UsloviRabotaKoef.MaskInput = "nnn,nnn.nnnnn"
        Me.tm_UsloviRabotaKoef.Name = "tm_UsloviRabotaKoef"
        Me.tm_UsloviRabotaKoef.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.tm_UsloviRabotaKoef.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tm_UsloviRabotaKoef.ReadOnly = True
        Me.tm_UsloviRabotaKoef.Size = New System.Drawing.Size(88, 21)
        Me.tm_UsloviRabotaKoef.TabIndex = 1
        Me.tm_UsloviRabotaKoef.TabStop = False
        '
        'tm_KlasenKoef
        '
        Me.tm_KlasenKoef.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tm_KlasenKoef.Location = New System.Drawing.Point(840, 196)
        Me.tm_KlasenKoef.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tm_KlasenKoef.MaskInput = "nnn,nnn.nnnnn"
        Me.tm_KlasenKoef.Name = "tm_KlasenKoef"
        Me.tm_KlasenKoef.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.tm_KlasenKoef.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tm_KlasenKoef.ReadOnly = True
        Me.tm_KlasenKoef.Size = New System.Drawing.Size(88, 21)
        Me.tm_KlasenKoef.TabIndex = 1
        Me.tm_KlasenKoef.TabStop = False
        '
        'tm_KomParKoef
        '
        Me.tm_KomParKoef.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tm_KomParKoef.Location = New System.Drawing.Point(840, 221)
        Me.tm_KomParKoef.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tm_KomParKoef.MaskInput = "nnn,nnn.nnnnn"
        Me.tm_KomParKoef.Name = "tm_KomParKoef"
        Me.tm_KomParKoef.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.tm_KomParKoef.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tm_KomParKoef.ReadOnly = True
        Me.tm_KomParKoef.Size = New System.Drawing.Size(88, 21)
        Me.tm_KomParKoef.TabIndex = 1
        Me.tm_KomParKoef.TabStop = False
        '
        'tm_DPIO
        '
        Me.tm_DPIO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tm_DPIO.Location = New System.Drawing.Point(840, 270)
        Me.tm_DPIO.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tm_DPIO.MaskInput = "nnn,nnn,nnn.nn"
        Me.tm_DPIO.Name = "tm_DPIO"
        Me.tm_DPIO.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.tm_DPIO.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tm_DPIO.ReadOnly = True
        Me.tm_DPIO.Size = New System.Drawing.Size(88, 21)
        Me.tm_DPIO.TabIndex = 1
        Me.tm_DPIO.TabStop = False
        '
        'tm_DZO
        '
        Me.tm_DZO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tm_DZO.Location = New System.Drawing.Point(840, 295)
        Me.tm_DZO.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tm_DZO.MaskInput = "nnn,nnn,nnn.nn"
        Me.tm_DZO.Name = "tm_DZO"
        Me.tm_DZO.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.tm_DZO.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tm_DZO.ReadOnly = True
        Me.tm_DZO.Size = New System.Drawing.Size(88, 21)
        Me.tm_DZO.TabIndex = 1
        Me.tm_DZO.TabStop = False
        '
        'tm_DdopZO
        '
        Me.tm_DdopZO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tm_DdopZO.Location = New System.Drawing.Point(840, 320)
        Me.tm_DdopZO.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tm_DdopZO.MaskInput = "nnn,nnn,nnn.nn"
        Me.tm_DdopZO.Name = "tm_DdopZO"
        Me.tm_DdopZO.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.tm_DdopZO.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tm_DdopZO.ReadOnly = True
        Me.tm_DdopZO.Size = New System.Drawing.Size(88, 21)
        Me.tm_DdopZO.TabIndex = 1
        Me.tm_DdopZO.TabStop = False
        '
        'tm_DopVrb
        '
        Me.tm_DopVrb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tm_DopVrb.Location = New System.Drawing.Point(840, 345)
        Me.tm_DopVrb.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.tm_DopVrb.MaskInput = "nnn,nnn,nnn.nn"
        Me.tm_DopVrb.Name = "tm_DopVrb"
        Me.tm_DopVrb.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.tm_DopVrb.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.tm_DopVrb.ReadOnly = True
        Me.tm_DopVrb.Size = New System.Drawing.Size(88, 21)
        Me.tm_DopVrb.TabIndex = 1
        Me.tm_DopVrb.TabStop = False
        '
        'btn_izlez
        '
        Me.btn_izlez.Location = New System.Drawing.Point(149, 588)
        Me.btn_izlez.Name = "btn_izlez"
        Me.btn_izlez.Size = New System.Drawing.Size(135, 57)
        Me.btn_izlez.TabIndex = 9
        Me.btn_izlez.Text = "Излез"
        '
        'btn_Snimi
        '
        Me.btn_Snimi.Location = New System.Drawing.Point(396, 585)
        Me.btn_Snimi.Name = "btn_Snimi"
        Me.btn_Snimi.Size = New System.Drawing.Size(135, 57)
        Me.btn_Snimi.TabIndex = 10
        Me.btn_Snimi.Text = "Смини"
        '
        't_DenPocetok
        '
        Me.t_DenPocetok.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_DenPocetok.Location = New System.Drawing.Point(147, 436)
        Me.t_DenPocetok.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.t_DenPocetok.Name = "t_DenPocetok"
        Me.t_DenPocetok.ReadOnly = True
        Me.t_DenPocetok.Size = New System.Drawing.Size(63, 24)
        Me.t_DenPocetok.TabIndex = 8
        Me.t_DenPocetok.TabStop = False
        '
        't_DenPrestanok
        '
        Me.t_DenPrestanok.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_DenPrestanok.Location = New System.Drawing.Point(368, 436)
        Me.t_DenPrestanok.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.t_DenPrestanok.Name = "t_DenPrestanok"
        Me.t_DenPrestanok.ReadOnly = True
        Me.t_DenPrestanok.Size = New System.Drawing.Size(63, 24)
        Me.t_DenPrestanok.TabIndex = 9
        Me.t_DenPrestanok.TabStop = False
        '
        'UltraLabel7
        '
        Appearance1.TextHAlignAsString = "Right"
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance1
        Me.UltraLabel7.Location = New System.Drawing.Point(394, 159)
        Me.UltraLabel7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(53, 25)
        Me.UltraLabel7.TabIndex = 2
        Me.UltraLabel7.Text = "% на плаќање:"
        '
        'UltraLabel6
        '
        Appearance2.TextHAlignAsString = "Right"
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance2
        Me.UltraLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel6.Location = New System.Drawing.Point(798, 124)
        Me.UltraLabel6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(41, 18)
        Me.UltraLabel6.TabIndex = 19
        Me.UltraLabel6.Text = "Час :"
        '
        'UltraLabel43
        '
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel43.Appearance = Appearance3
        Me.UltraLabel43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel43.Location = New System.Drawing.Point(813, 149)
        Me.UltraLabel43.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UltraLabel43.Name = "UltraLabel43"
        Me.UltraLabel43.Size = New System.Drawing.Size(26, 18)
        Me.UltraLabel43.TabIndex = 19
        Me.UltraLabel43.Text = "%"
        '
        'UltraLabel44
        '
        Appearance4.TextHAlignAsString = "Right"
        Appearance4.TextVAlignAsString = "Middle"
        Me.UltraLabel44.Appearance = Appearance4
        Me.UltraLabel44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel44.Location = New System.Drawing.Point(798, 173)
        Me.UltraLabel44.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UltraLabel44.Name = "UltraLabel44"
        Me.UltraLabel44.Size = New System.Drawing.Size(41, 18)
        Me.UltraLabel44.TabIndex = 19
        Me.UltraLabel44.Text = "Коеф.:"
        '
        'UltraLabel45
        '
        Appearance5.TextHAlignAsString = "Right"
        Appearance5.TextVAlignAsString = "Middle"
        Me.UltraLabel45.Appearance = Appearance5
        Me.UltraLabel45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel45.Location = New System.Drawing.Point(798, 198)
        Me.UltraLabel45.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UltraLabel45.Name = "UltraLabel45"
        Me.UltraLabel45.Size = New System.Drawing.Size(41, 18)
        Me.UltraLabel45.TabIndex = 19
        Me.UltraLabel45.Text = "Коеф.:"
        '
        'UltraLabel46
        '
        Appearance6.TextHAlignAsString = "Right"
        Appearance6.TextVAlignAsString = "Middle"
        Me.UltraLabel46.Appearance = Appearance6
        Me.UltraLabel46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel46.Location = New System.Drawing.Point(798, 223)
        Me.UltraLabel46.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UltraLabel46.Name = "UltraLabel46"
        Me.UltraLabel46.Size = New System.Drawing.Size(41, 18)
        Me.UltraLabel46.TabIndex = 19
        Me.UltraLabel46.Text = "Коеф.:"
        '
        'UltraLabel47
        '
        Appearance7.TextHAlignAsString = "Right"
        Appearance7.TextVAlignAsString = "Middle"
        Me.UltraLabel47.Appearance = Appearance7
        Me.UltraLabel47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel47.Location = New System.Drawing.Point(798, 272)
        Me.UltraLabel47.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UltraLabel47.Name = "UltraLabel47"
        Me.UltraLabel47.Size = New System.Drawing.Size(41, 18)
        Me.UltraLabel47.TabIndex = 19
        Me.UltraLabel47.Text = "Допл.:"
        '
        'UltraLabel48
        '
        Appearance8.TextHAlignAsString = "Right"
        Appearance8.TextVAlignAsString = "Middle"
        Me.UltraLabel48.Appearance = Appearance8
        Me.UltraLabel48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel48.Location = New System.Drawing.Point(798, 297)
        Me.UltraLabel48.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UltraLabel48.Name = "UltraLabel48"
        Me.UltraLabel48.Size = New System.Drawing.Size(41, 18)
        Me.UltraLabel48.TabIndex = 19
        Me.UltraLabel48.Text = "Допл.:"
        '
        'UltraLabel49
        '
        Appearance9.TextHAlignAsString = "Right"
        Appearance9.TextVAlignAsString = "Middle"
        Me.UltraLabel49.Appearance = Appearance9
        Me.UltraLabel49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel49.Location = New System.Drawing.Point(798, 322)
        Me.UltraLabel49.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UltraLabel49.Name = "UltraLabel49"
        Me.UltraLabel49.Size = New System.Drawing.Size(41, 18)
        Me.UltraLabel49.TabIndex = 19
        Me.UltraLabel49.Text = "Допл.:"
        '
        'UltraLabel50
        '
        Appearance10.TextHAlignAsString = "Right"
        Appearance10.TextVAlignAsString = "Middle"
        Me.UltraLabel50.Appearance = Appearance10
        Me.UltraLabel50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel50.Location = New System.Drawing.Point(798, 347)
        Me.UltraLabel50.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UltraLabel50.Name = "UltraLabel50"
        Me.UltraLabel50.Size = New System.Drawing.Size(41, 18)
        Me.UltraLabel50.TabIndex = 19
        Me.UltraLabel50.Text = "Допл.:"
        '
        't_godina
        '
        Me.t_godina.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_godina.Location = New System.Drawing.Point(57, 81)
        Me.t_godina.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.t_godina.MaskInput = "nnnn"
        Me.t_godina.Name = "t_godina"
        Me.t_godina.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_godina.ReadOnly = True
        Me.t_godina.Size = New System.Drawing.Size(48, 21)
        Me.t_godina.TabIndex = 1
        Me.t_godina.TabStop = False
        '
        't_mesec
        '
        Me.t_mesec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_mesec.Location = New System.Drawing.Point(12, 81)
        Me.t_mesec.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.t_mesec.MaskInput = "nnn"
        Me.t_mesec.Name = "t_mesec"
        Me.t_mesec.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_mesec.ReadOnly = True
        Me.t_mesec.Size = New System.Drawing.Size(39, 21)
        Me.t_mesec.TabIndex = 1
        Me.t_mesec.TabStop = False
        '
        'c_BolDataDO
        '
        Me.c_BolDataDO.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.String
        Me.c_BolDataDO.InputMask = "{date}"
        Me.c_BolDataDO.Location = New System.Drawing.Point(269, 22)
        Me.c_BolDataDO.Name = "c_BolDataDO"
        Me.c_BolDataDO.ReadOnly = True
        Me.c_BolDataDO.Size = New System.Drawing.Size(77, 22)
        Me.c_BolDataDO.TabIndex = 12
        Me.c_BolDataDO.TabStop = False
        Me.c_BolDataDO.Text = ".."
        '
        'c_BolDataOD
        '
        Me.c_BolDataOD.EditAs = Infragistics.Win.UltraWinMaskedEdit.EditAsType.[Date]
        Me.c_BolDataOD.InputMask = "{date}"
        Me.c_BolDataOD.Location = New System.Drawing.Point(139, 24)
        Me.c_BolDataOD.Name = "c_BolDataOD"
        Me.c_BolDataOD.ReadOnly = True
        Me.c_BolDataOD.Size = New System.Drawing.Size(76, 22)
        Me.c_BolDataOD.TabIndex = 11
        Me.c_BolDataOD.TabStop = False
        Me.c_BolDataOD.Text = ".."
        '
        'UltraLabel52
        '
        Appearance11.TextHAlignAsString = "Right"
        Appearance11.TextVAlignAsString = "Middle"
        Me.UltraLabel52.Appearance = Appearance11
        Me.UltraLabel52.Location = New System.Drawing.Point(218, 22)
        Me.UltraLabel52.Name = "UltraLabel52"
        Me.UltraLabel52.Size = New System.Drawing.Size(33, 24)
        Me.UltraLabel52.TabIndex = 66
        Me.UltraLabel52.Text = "до :"
        '
        'UltraLabel53
        '
        Appearance12.TextHAlignAsString = "Right"
        Appearance12.TextVAlignAsString = "Middle"
        Me.UltraLabel53.Appearance = Appearance12
        Me.UltraLabel53.Location = New System.Drawing.Point(6, 22)
        Me.UltraLabel53.Name = "UltraLabel53"
        Me.UltraLabel53.Size = New System.Drawing.Size(127, 24)
        Me.UltraLabel53.TabIndex = 67
        Me.UltraLabel53.Text = "Боледување од :"
        '
        'Btn_Drugi_Odbitoci
        '
        Me.Btn_Drugi_Odbitoci.Location = New System.Drawing.Point(800, 564)
        Me.Btn_Drugi_Odbitoci.Name = "Btn_Drugi_Odbitoci"
        Me.Btn_Drugi_Odbitoci.Size = New System.Drawing.Size(78, 38)
        Me.Btn_Drugi_Odbitoci.TabIndex = 11
        Me.Btn_Drugi_Odbitoci.Text = "Одбитоци"
        '
        't_Subjekt_ID
        '
        Me.t_Subjekt_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_Subjekt_ID.Location = New System.Drawing.Point(207, 18)
        Me.t_Subjekt_ID.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.t_Subjekt_ID.Name = "t_Subjekt_ID"
        Me.t_Subjekt_ID.ReadOnly = True
        Me.t_Subjekt_ID.Size = New System.Drawing.Size(32, 21)
        Me.t_Subjekt_ID.TabIndex = 0
        Me.t_Subjekt_ID.TabStop = False
        '
        'UltraLabel51
        '
        Appearance13.TextHAlignAsString = "Right"
        Appearance13.TextVAlignAsString = "Middle"
        Me.UltraLabel51.Appearance = Appearance13
        Me.UltraLabel51.Location = New System.Drawing.Point(141, 16)
        Me.UltraLabel51.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UltraLabel51.Name = "UltraLabel51"
        Me.UltraLabel51.Size = New System.Drawing.Size(60, 25)
        Me.UltraLabel51.TabIndex = 2
        Me.UltraLabel51.Text = "Субјект :"
        '
        'T_Subjekt_Emri
        '
        Me.T_Subjekt_Emri.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Subjekt_Emri.Location = New System.Drawing.Point(249, 18)
        Me.T_Subjekt_Emri.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.T_Subjekt_Emri.Name = "T_Subjekt_Emri"
        Me.T_Subjekt_Emri.ReadOnly = True
        Me.T_Subjekt_Emri.Size = New System.Drawing.Size(283, 21)
        Me.T_Subjekt_Emri.TabIndex = 0
        Me.T_Subjekt_Emri.TabStop = False
        '
        'T_Bol_Subjekt_Iznos
        '
        Me.T_Bol_Subjekt_Iznos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Bol_Subjekt_Iznos.Location = New System.Drawing.Point(400, 66)
        Me.T_Bol_Subjekt_Iznos.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.T_Bol_Subjekt_Iznos.MaskInput = "nnn,nnn,nnn"
        Me.T_Bol_Subjekt_Iznos.Name = "T_Bol_Subjekt_Iznos"
        Me.T_Bol_Subjekt_Iznos.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.T_Bol_Subjekt_Iznos.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.T_Bol_Subjekt_Iznos.ReadOnly = True
        Me.T_Bol_Subjekt_Iznos.Size = New System.Drawing.Size(112, 24)
        Me.T_Bol_Subjekt_Iznos.TabIndex = 7
        Me.T_Bol_Subjekt_Iznos.TabStop = False
        '
        't_Bol_Subjekt_Casa
        '
        Me.t_Bol_Subjekt_Casa.Location = New System.Drawing.Point(231, 66)
        Me.t_Bol_Subjekt_Casa.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.t_Bol_Subjekt_Casa.MaskInput = "nnn"
        Me.t_Bol_Subjekt_Casa.Name = "t_Bol_Subjekt_Casa"
        Me.t_Bol_Subjekt_Casa.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.t_Bol_Subjekt_Casa.Size = New System.Drawing.Size(45, 24)
        Me.t_Bol_Subjekt_Casa.TabIndex = 1
        '
        'UltraLabel55
        '
        Appearance14.TextHAlignAsString = "Right"
        Appearance14.TextVAlignAsString = "Middle"
        Me.UltraLabel55.Appearance = Appearance14
        Me.UltraLabel55.Location = New System.Drawing.Point(335, 65)
        Me.UltraLabel55.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.UltraLabel55.Name = "UltraLabel55"
        Me.UltraLabel55.Size = New System.Drawing.Size(59, 25)
    End Sub

End Class
