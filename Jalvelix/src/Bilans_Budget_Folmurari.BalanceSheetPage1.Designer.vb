Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars
Imports Telerik.WinControls.UI
Imports Infragistics.Win.UltraWinTabControl
Imports BarcodeLib
Partial Class Bilans_Budget_Folmurari
    Inherits System.Windows.Forms.Form

    'Kako moze drugacije, znam deka ima pogodno
    'No da ne e deka mi dosadilo uste pogolem skrol
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance          As Infragistics.Win.Appearance       = New Infragistics.Win.Appearance
        Dim Appearance1         As Infragistics.Win.Appearance       = New Infragistics.Win.Appearance
        Dim Appearance2         As Infragistics.Win.Appearance       = New Infragistics.Win.Appearance
        Dim Appearance3         As Infragistics.Win.Appearance       = New Infragistics.Win.Appearance
        Dim Appearance4         As Infragistics.Win.Appearance       = New Infragistics.Win.Appearance
        Dim Appearance5         As Infragistics.Win.Appearance       = New Infragistics.Win.Appearance
        Dim Appearance6         As Infragistics.Win.Appearance       = New Infragistics.Win.Appearance
        Dim Appearance7         As Infragistics.Win.Appearance       = New Infragistics.Win.Appearance
        Dim Appearance8         As Infragistics.Win.Appearance       = New Infragistics.Win.Appearance
        Dim Appearance9         As Infragistics.Win.Appearance       = New Infragistics.Win.Appearance
        Dim Appearance10        As Infragistics.Win.Appearance       = New Infragistics.Win.Appearance
        Dim Appearance11        As Infragistics.Win.Appearance       = New Infragistics.Win.Appearance
        Dim Appearance12        As Infragistics.Win.Appearance       = New Infragistics.Win.Appearance
        CType(Me.ppp607, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp607, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp606, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp606, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp605, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp605, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp604, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp604, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp603, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp603, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp602, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp601, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp602, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp601, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl22.SuspendLayout()
        CType(Me.ppp639, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp639, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp638, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp638, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp637, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp637, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp632, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp632, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp636, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp636, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp631, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp631, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp635, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp635, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp630, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp630, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp634, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp634, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp629, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp629, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp633, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp633, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp628, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp628, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp627, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp627, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp626, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp626, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp625, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp625, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp624, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp624, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp623, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp623, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp622, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp622, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp621, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp621, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp620, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp620, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl23.SuspendLayout()
        CType(Me.ppp659, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp659, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp658, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp658, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp657, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp657, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp653, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp653, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp656, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp656, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp652, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp652, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp651, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp651, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp655, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp655, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp650, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp650, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp654, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp654, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp649, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp649, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp648, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp648, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp647, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp647, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp646, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp646, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp645, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp645, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp644, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp644, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp643, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp643, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp642, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp642, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp641, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp641, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp640, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp640, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl24.SuspendLayout()
        CType(Me.ppp680, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp680, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp679, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp679, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp678, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp678, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp673, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp673, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp677, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp677, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp672, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp672, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp676, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp676, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp671, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp671, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp675, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp675, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp670, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp670, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp674, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp674, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp669, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp669, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp668, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp668, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp667, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp666, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp667, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp665, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp666, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp664, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp665, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp663, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp664, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp662, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp663, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp661, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp662, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp661, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp660, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp660, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl25.SuspendLayout()
        CType(Me.ppp688, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp688, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp687, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp687, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp686, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp686, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp685, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp685, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp684, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp684, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp683, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp683, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp682, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp682, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ppp681, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp681, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.UltraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl2.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.UltraTabControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl3.SuspendLayout()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.UltraTabControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl4.SuspendLayout()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.bs128)
        Me.UltraTabPageControl4.Controls.Add(Me.pbs128)
        Me.UltraTabPageControl4.Controls.Add(Me.bs127)
        Me.UltraTabPageControl4.Controls.Add(Me.pbs127)
        Me.UltraTabPageControl4.Controls.Add(Me.bs126)
        Me.UltraTabPageControl4.Controls.Add(Me.pbs126)
        Me.UltraTabPageControl4.Controls.Add(Me.bs125)
        Me.UltraTabPageControl4.Controls.Add(Me.pbs125)
        Me.UltraTabPageControl4.Controls.Add(Me.bs124)
        Me.UltraTabPageControl4.Controls.Add(Me.pbs124)
        Me.UltraTabPageControl4.Controls.Add(Me.bs123)
        Me.UltraTabPageControl4.Controls.Add(Me.pbs123)
        Me.UltraTabPageControl4.Controls.Add(Me.bs122)
        Me.UltraTabPageControl4.Controls.Add(Me.pbs122)
        Me.UltraTabPageControl4.Controls.Add(Me.bs121)
        Me.UltraTabPageControl4.Controls.Add(Me.pbs121)
        Me.UltraTabPageControl4.Controls.Add(Me.bs120)
        Me.UltraTabPageControl4.Controls.Add(Me.pbs120)
        Me.UltraTabPageControl4.Controls.Add(Me.bs119)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel36)
        Me.UltraTabPageControl4.Controls.Add(Me.pbs119)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel34)
        Me.UltraTabPageControl4.Controls.Add(Me.bs118)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel32)
        Me.UltraTabPageControl4.Controls.Add(Me.pbs118)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel30)
        Me.UltraTabPageControl4.Controls.Add(Me.bs117)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel28)
        Me.UltraTabPageControl4.Controls.Add(Me.pbs117)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel26)
        Me.UltraTabPageControl4.Controls.Add(Me.bs116)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel24)
        Me.UltraTabPageControl4.Controls.Add(Me.pbs116)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel22)
        Me.UltraTabPageControl4.Controls.Add(Me.bs115)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel20)
        Me.UltraTabPageControl4.Controls.Add(Me.pbs115)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel35)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel18)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel33)
        Me.UltraTabPageControl4.Controls.Add(Me.bs114)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel31)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel16)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel29)
        Me.UltraTabPageControl4.Controls.Add(Me.pbs114)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel27)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel14)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel25)
        Me.UltraTabPageControl4.Controls.Add(Me.bs113)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel23)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel12)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel21)
        Me.UltraTabPageControl4.Controls.Add(Me.pbs113)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel19)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel10)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel17)
        Me.UltraTabPageControl4.Controls.Add(Me.bs112)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel15)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel8)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel13)
        Me.UltraTabPageControl4.Controls.Add(Me.pbs112)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel11)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel6)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel9)
        Me.UltraTabPageControl4.Controls.Add(Me.bs111)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel7)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel4)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel5)
        Me.UltraTabPageControl4.Controls.Add(Me.pbs111)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel3)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel2)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel1)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(1000, 573)
        '
        'bs128
        '
        Me.bs128.Location = New System.Drawing.Point(851, 531)
        Me.bs128.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs128.Name = "bs128"
        Me.bs128.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs128.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs128.Size = New System.Drawing.Size(136, 24)
        Me.bs128.TabIndex = 1
        '
        'pbs128
        '
        Me.pbs128.Location = New System.Drawing.Point(709, 531)
        Me.pbs128.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs128.Name = "pbs128"
        Me.pbs128.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs128.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs128.Size = New System.Drawing.Size(136, 24)
        Me.pbs128.TabIndex = 1
        '
        'bs127
        '
        Me.bs127.Location = New System.Drawing.Point(851, 501)
        Me.bs127.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs127.Name = "bs127"
        Me.bs127.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs127.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs127.Size = New System.Drawing.Size(136, 24)
        Me.bs127.TabIndex = 1
        '
        'pbs127
        '
        Me.pbs127.Location = New System.Drawing.Point(709, 501)
        Me.pbs127.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs127.Name = "pbs127"
        Me.pbs127.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs127.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs127.Size = New System.Drawing.Size(136, 24)
        Me.pbs127.TabIndex = 1
        '
        'bs126
        '
        Me.bs126.Location = New System.Drawing.Point(851, 471)
        Me.bs126.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs126.Name = "bs126"
        Me.bs126.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs126.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs126.Size = New System.Drawing.Size(136, 24)
        Me.bs126.TabIndex = 1
        '
        'pbs126
        '
        Me.pbs126.Location = New System.Drawing.Point(709, 471)
        Me.pbs126.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs126.Name = "pbs126"
        Me.pbs126.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs126.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs126.Size = New System.Drawing.Size(136, 24)
        Me.pbs126.TabIndex = 1
        '
        'bs125
        '
        Me.bs125.Location = New System.Drawing.Point(851, 441)
        Me.bs125.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs125.Name = "bs125"
        Me.bs125.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs125.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs125.Size = New System.Drawing.Size(136, 24)
        Me.bs125.TabIndex = 1
        '
        'pbs125
        '
        Me.pbs125.Location = New System.Drawing.Point(709, 441)
        Me.pbs125.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs125.Name = "pbs125"
        Me.pbs125.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs125.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs125.Size = New System.Drawing.Size(136, 24)
        Me.pbs125.TabIndex = 1
        '
        'bs124
        '
        Me.bs124.Location = New System.Drawing.Point(851, 411)
        Me.bs124.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs124.Name = "bs124"
        Me.bs124.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs124.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs124.Size = New System.Drawing.Size(136, 24)
        Me.bs124.TabIndex = 1
        '
        'pbs124
        '
        Me.pbs124.Location = New System.Drawing.Point(709, 411)
        Me.pbs124.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs124.Name = "pbs124"
        Me.pbs124.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs124.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs124.Size = New System.Drawing.Size(136, 24)
        Me.pbs124.TabIndex = 1
        '
        'bs123
        '
        Me.bs123.Location = New System.Drawing.Point(851, 381)
        Me.bs123.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs123.Name = "bs123"
        Me.bs123.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs123.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs123.Size = New System.Drawing.Size(136, 24)
        Me.bs123.TabIndex = 1
        '
        'pbs123
        '
        Me.pbs123.Location = New System.Drawing.Point(709, 381)
        Me.pbs123.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs123.Name = "pbs123"
        Me.pbs123.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs123.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs123.Size = New System.Drawing.Size(136, 24)
        Me.pbs123.TabIndex = 1
        '
        'bs122
        '
        Me.bs122.Location = New System.Drawing.Point(851, 351)
        Me.bs122.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs122.Name = "bs122"
        Me.bs122.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs122.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs122.Size = New System.Drawing.Size(136, 24)
        Me.bs122.TabIndex = 1
        '
        'pbs122
        '
        Me.pbs122.Location = New System.Drawing.Point(709, 351)
        Me.pbs122.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs122.Name = "pbs122"
        Me.pbs122.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs122.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs122.Size = New System.Drawing.Size(136, 24)
        Me.pbs122.TabIndex = 1
        '
        'bs121
        '
        Me.bs121.Location = New System.Drawing.Point(851, 321)
        Me.bs121.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs121.Name = "bs121"
        Me.bs121.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs121.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs121.Size = New System.Drawing.Size(136, 24)
        Me.bs121.TabIndex = 1
        '
        'pbs121
        '
        Me.pbs121.Location = New System.Drawing.Point(709, 321)
        Me.pbs121.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs121.Name = "pbs121"
        Me.pbs121.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs121.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs121.Size = New System.Drawing.Size(136, 24)
        Me.pbs121.TabIndex = 1
        '
        'bs120
        '
        Me.bs120.Location = New System.Drawing.Point(851, 291)
        Me.bs120.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs120.Name = "bs120"
        Me.bs120.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs120.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs120.Size = New System.Drawing.Size(136, 24)
        Me.bs120.TabIndex = 1
        '
        'pbs120
        '
        Me.pbs120.Location = New System.Drawing.Point(709, 291)
        Me.pbs120.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs120.Name = "pbs120"
        Me.pbs120.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs120.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs120.Size = New System.Drawing.Size(136, 24)
        Me.pbs120.TabIndex = 1
        '
        'bs119
        '
        Me.bs119.Location = New System.Drawing.Point(851, 261)
        Me.bs119.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs119.Name = "bs119"
        Me.bs119.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs119.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs119.Size = New System.Drawing.Size(136, 24)
        Me.bs119.TabIndex = 1
        '
        'UltraLabel36
        '
        Appearance.TextHAlignAsString = "Center"
        Me.UltraLabel36.Appearance = Appearance
        Me.UltraLabel36.Location = New System.Drawing.Point(639, 531)
        Me.UltraLabel36.Name = "UltraLabel36"
        Me.UltraLabel36.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel36.TabIndex = 0
        Me.UltraLabel36.Text = "128"
        '
        'pbs119
        '
        Me.pbs119.Location = New System.Drawing.Point(709, 261)
        Me.pbs119.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs119.Name = "pbs119"
        Me.pbs119.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs119.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs119.Size = New System.Drawing.Size(136, 24)
        Me.pbs119.TabIndex = 1
        '
        'UltraLabel34
        '
        Appearance1.TextHAlignAsString = "Center"
        Me.UltraLabel34.Appearance = Appearance1
        Me.UltraLabel34.Location = New System.Drawing.Point(639, 501)
        Me.UltraLabel34.Name = "UltraLabel34"
        Me.UltraLabel34.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel34.TabIndex = 0
        Me.UltraLabel34.Text = "127"
        '
        'bs118
        '
        Me.bs118.Location = New System.Drawing.Point(851, 231)
        Me.bs118.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs118.Name = "bs118"
        Me.bs118.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs118.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs118.Size = New System.Drawing.Size(136, 24)
        Me.bs118.TabIndex = 1
        '
        'UltraLabel32
        '
        Appearance2.TextHAlignAsString = "Center"
        Me.UltraLabel32.Appearance = Appearance2
        Me.UltraLabel32.Location = New System.Drawing.Point(639, 471)
        Me.UltraLabel32.Name = "UltraLabel32"
        Me.UltraLabel32.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel32.TabIndex = 0
        Me.UltraLabel32.Text = "126"
        '
        'pbs118
        '
        Me.pbs118.Location = New System.Drawing.Point(709, 231)
        Me.pbs118.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs118.Name = "pbs118"
        Me.pbs118.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs118.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs118.Size = New System.Drawing.Size(136, 24)
        Me.pbs118.TabIndex = 1
        '
        'UltraLabel30
        '
        Appearance3.TextHAlignAsString = "Center"
        Me.UltraLabel30.Appearance = Appearance3
        Me.UltraLabel30.Location = New System.Drawing.Point(639, 441)
        Me.UltraLabel30.Name = "UltraLabel30"
        Me.UltraLabel30.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel30.TabIndex = 0
        Me.UltraLabel30.Text = "125"
        '
        'bs117
        '
        Me.bs117.Location = New System.Drawing.Point(851, 201)
        Me.bs117.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs117.Name = "bs117"
        Me.bs117.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs117.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs117.Size = New System.Drawing.Size(136, 24)
        Me.bs117.TabIndex = 1
        '
        'UltraLabel28
        '
        Appearance4.TextHAlignAsString = "Center"
        Me.UltraLabel28.Appearance = Appearance4
        Me.UltraLabel28.Location = New System.Drawing.Point(639, 411)
        Me.UltraLabel28.Name = "UltraLabel28"
        Me.UltraLabel28.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel28.TabIndex = 0
        Me.UltraLabel28.Text = "124"
        '
        'pbs117
        '
        Me.pbs117.Location = New System.Drawing.Point(709, 201)
        Me.pbs117.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs117.Name = "pbs117"
        Me.pbs117.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs117.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs117.Size = New System.Drawing.Size(136, 24)
        Me.pbs117.TabIndex = 1
        '
        'UltraLabel26
        '
        Appearance5.TextHAlignAsString = "Center"
        Me.UltraLabel26.Appearance = Appearance5
        Me.UltraLabel26.Location = New System.Drawing.Point(639, 381)
        Me.UltraLabel26.Name = "UltraLabel26"
        Me.UltraLabel26.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel26.TabIndex = 0
        Me.UltraLabel26.Text = "123"
        '
        'bs116
        '
        Me.bs116.Location = New System.Drawing.Point(851, 171)
        Me.bs116.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs116.Name = "bs116"
        Me.bs116.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs116.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs116.Size = New System.Drawing.Size(136, 24)
        Me.bs116.TabIndex = 1
        '
        'UltraLabel24
        '
        Appearance6.TextHAlignAsString = "Center"
        Me.UltraLabel24.Appearance = Appearance6
        Me.UltraLabel24.Location = New System.Drawing.Point(639, 351)
        Me.UltraLabel24.Name = "UltraLabel24"
        Me.UltraLabel24.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel24.TabIndex = 0
        Me.UltraLabel24.Text = "122"
        '
        'pbs116
        '
        Me.pbs116.Location = New System.Drawing.Point(709, 171)
        Me.pbs116.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs116.Name = "pbs116"
        Me.pbs116.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs116.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs116.Size = New System.Drawing.Size(136, 24)
        Me.pbs116.TabIndex = 1
        '
        'UltraLabel22
        '
        Appearance7.TextHAlignAsString = "Center"
        Me.UltraLabel22.Appearance = Appearance7
        Me.UltraLabel22.Location = New System.Drawing.Point(639, 321)
        Me.UltraLabel22.Name = "UltraLabel22"
        Me.UltraLabel22.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel22.TabIndex = 0
        Me.UltraLabel22.Text = "121"
        '
        'bs115
        '
        Me.bs115.Location = New System.Drawing.Point(851, 141)
        Me.bs115.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs115.Name = "bs115"
        Me.bs115.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs115.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs115.Size = New System.Drawing.Size(136, 24)
        Me.bs115.TabIndex = 1
        '
        'UltraLabel20
        '
        Appearance8.TextHAlignAsString = "Center"
        Me.UltraLabel20.Appearance = Appearance8
        Me.UltraLabel20.Location = New System.Drawing.Point(639, 291)
        Me.UltraLabel20.Name = "UltraLabel20"
        Me.UltraLabel20.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel20.TabIndex = 0
        Me.UltraLabel20.Text = "120"
        '
        'pbs115
        '
        Me.pbs115.Location = New System.Drawing.Point(709, 141)
        Me.pbs115.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs115.Name = "pbs115"
        Me.pbs115.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs115.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs115.Size = New System.Drawing.Size(136, 24)
        Me.pbs115.TabIndex = 1
        '
        'UltraLabel35
        '
        Me.UltraLabel35.Location = New System.Drawing.Point(3, 531)
        Me.UltraLabel35.Name = "UltraLabel35"
        Me.UltraLabel35.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel35.TabIndex = 0
        Me.UltraLabel35.Text = "Издвоени парични средства"
        '
        'UltraLabel18
        '
        Appearance9.TextHAlignAsString = "Center"
        Me.UltraLabel18.Appearance = Appearance9
        Me.UltraLabel18.Location = New System.Drawing.Point(639, 261)
        Me.UltraLabel18.Name = "UltraLabel18"
        Me.UltraLabel18.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel18.TabIndex = 0
        Me.UltraLabel18.Text = "119"
        '
        'UltraLabel33
        '
        Me.UltraLabel33.Location = New System.Drawing.Point(3, 501)
        Me.UltraLabel33.Name = "UltraLabel33"
        Me.UltraLabel33.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel33.TabIndex = 0
        Me.UltraLabel33.Text = "Благајна"
        '
        'bs114
        '
        Me.bs114.Location = New System.Drawing.Point(851, 111)
        Me.bs114.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs114.Name = "bs114"
        Me.bs114.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs114.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs114.Size = New System.Drawing.Size(136, 24)
        Me.bs114.TabIndex = 1
        '
        'UltraLabel31
        '
        Me.UltraLabel31.Location = New System.Drawing.Point(3, 471)
        Me.UltraLabel31.Name = "UltraLabel31"
        Me.UltraLabel31.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel31.TabIndex = 0
        Me.UltraLabel31.Text = " " & Global.Microsoft.VisualBasic.ChrW(127) & "Сметка"
        '
        'UltraLabel16
        '
        Appearance10.TextHAlignAsString = "Center"
        Me.UltraLabel16.Appearance = Appearance10
        Me.UltraLabel16.Location = New System.Drawing.Point(639, 231)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel16.TabIndex = 0
        Me.UltraLabel16.Text = "118"
        '
        'UltraLabel29
        '
        Me.UltraLabel29.Location = New System.Drawing.Point(3, 441)
        Me.UltraLabel29.Name = "UltraLabel29"
        Me.UltraLabel29.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel29.TabIndex = 0
        Me.UltraLabel29.Text = "I. ПАРИЧНИ СРЕДСТВА (126 до 133)"
        '
        'pbs114
        '
        Me.pbs114.Location = New System.Drawing.Point(709, 111)
        Me.pbs114.MaskInput = "nnn,nnn,nnn,nnn"
        Me.pbs114.Name = "pbs114"
        Me.pbs114.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.pbs114.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.pbs114.Size = New System.Drawing.Size(136, 24)
        Me.pbs114.TabIndex = 1
        '
        'UltraLabel27
        '
        Me.UltraLabel27.Location = New System.Drawing.Point(3, 411)
        Me.UltraLabel27.Name = "UltraLabel27"
        Me.UltraLabel27.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel27.TabIndex = 0
        Me.UltraLabel27.Text = "ПАРИЧНИ СРЕДСТВА И ПОБАРУВАЊА (125+134+135+140+141+142+143+144+145+146)"
        '
        'UltraLabel14
        '
        Appearance11.TextHAlignAsString = "Center"
        Me.UltraLabel14.Appearance = Appearance11
        Me.UltraLabel14.Location = New System.Drawing.Point(639, 201)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel14.TabIndex = 0
        Me.UltraLabel14.Text = "117"
        '
        'UltraLabel25
        '
        Me.UltraLabel25.Location = New System.Drawing.Point(3, 381)
        Me.UltraLabel25.Name = "UltraLabel25"
        Me.UltraLabel25.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel25.TabIndex = 0
        Me.UltraLabel25.Text = "IV.ДОЛГОРОЧНИ КРЕДИТИ И ПОЗАЈМИЦИ ДАДЕНИ ВО ЗЕМЈАТА И СТРАНСТВО И ОРОЧЕН" & _
    "И СРЕДСТВА"
        '
        'bs113
        '
        Me.bs113.Location = New System.Drawing.Point(851, 81)
        Me.bs113.MaskInput = "nnn,nnn,nnn,nnn"
        Me.bs113.Name = "bs113"
        Me.bs113.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.bs113.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.bs113.Size = New System.Drawing.Size(136, 24)
        Me.bs113.TabIndex = 1
        '
        'UltraLabel23
        '
        Me.UltraLabel23.Location = New System.Drawing.Point(3, 351)
        Me.UltraLabel23.Name = "UltraLabel23"
        Me.UltraLabel23.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel23.TabIndex = 0
        Me.UltraLabel23.Text = " III -1. МАТЕРИЈАЛНИ СРЕДСТВА  ВО ПОДГОТОВКА"
        '
        'UltraLabel12
        '
        Appearance12.TextHAlignAsString = "Center"
        Me.UltraLabel12.Appearance = Appearance12
        Me.UltraLabel12.Location = New System.Drawing.Point(639, 171)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(64, 23)
        Me.UltraLabel12.TabIndex = 0
        Me.UltraLabel12.Text = "116"
        '
        'UltraLabel21
        '
        Me.UltraLabel21.Location = New System.Drawing.Point(3, 321)
        Me.UltraLabel21.Name = "UltraLabel21"
        Me.UltraLabel21.Size = New System.Drawing.Size(630, 23)
        Me.UltraLabel21.TabIndex = 0
        Me.UltraLabel21.Text = " Аванси за материјални средств" & Global.Microsoft.VisualBasic.ChrW(9)
        '
        'pbs113
        '
        Me.pbs113.Location = New System.Drawing.Point(709, 81)
    End Sub

End Class
