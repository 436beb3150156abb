Partial Class Fin_Bilans_Org_Formulari
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance197 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance217 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance319 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance339 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance360 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance380 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Me.UltraTabPageControl27.SuspendLayout()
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
        Me.UltraTabPageControl25.SuspendLayout()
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
        Me.UltraTabPageControl26.SuspendLayout()
        CType(Me.d43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d400, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl28.SuspendLayout()
        CType(Me.d51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d44, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.bu213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu218, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu217, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu208, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu207, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu204, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu203, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu201, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.bu231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu235, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu234, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu233, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu232, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu226, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu225, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu224, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu219, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl4.SuspendLayout()
        CType(Me.bu249, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu248, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu252, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu247, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu251, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu246, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu250, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu245, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu244, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu243, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu242, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu241, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu240, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu239, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu238, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu237, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu236, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl8.SuspendLayout()
        CType(Me.bs014, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs018, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs013, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs017, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs012, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs016, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs011, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs015, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs010, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs009, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs008, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs007, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs006, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs005, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs004, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs003, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs002, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs001, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl9.SuspendLayout()
        CType(Me.bs031, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs035, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs030, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs034, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs029, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs033, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs028, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs032, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs027, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs026, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs025, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs024, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs023, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs022, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs021, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs020, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs019, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl10.SuspendLayout()
        CType(Me.bs049, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs048, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs053, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs052, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs047, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs051, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs046, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs050, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs045, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs044, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs043, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs042, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs041, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs040, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs039, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs038, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs037, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs036, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl11.SuspendLayout()
        CType(Me.bs067, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs066, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs070, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs065, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs069, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs064, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs068, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs063, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs062, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs061, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs060, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs059, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs058, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs057, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs056, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs055, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs054, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl13.SuspendLayout()
        CType(Me.c614, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c613, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c612, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp614, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp611, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp613, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp610, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp612, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp609, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp608, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp607, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp606, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp605, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp604, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp603, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp602, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp601, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl14.SuspendLayout()
        CType(Me.c628, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c627, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c626, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c625, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c624, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c623, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c622, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c621, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c620, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c619, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c618, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c617, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c616, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c615, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp628, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp624, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp627, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp623, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp626, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp622, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp625, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp621, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp620, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp619, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp618, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp617, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp616, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp615, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl15.SuspendLayout()
        CType(Me.c639, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c638, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c636, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c635, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c634, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c633, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c630, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c629, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp640, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp639, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp638, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp637, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp636, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp635, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp634, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp633, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp632, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp631, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp630, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pp629, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl23.SuspendLayout()
        CType(Me.Ultratabkontrola1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ultratabkontrola1.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.UltraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl2.SuspendLayout()
        Me.UltraTabPageControl5.SuspendLayout()
        CType(Me.bu364, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu363, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu362, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu366, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu361, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu365, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu360, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu359, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu358, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu357, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu356, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu355, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu354, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu353, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu352, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bu351, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl7.SuspendLayout()
        CType(Me.UltraTabControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl3.SuspendLayout()
        Me.UltraTabPageControl12.SuspendLayout()
        CType(Me.UltraTabControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl4.SuspendLayout()
        Me.UltraTabPageControl6.SuspendLayout()
        CType(Me.SPD_ID4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPD_ID3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPD_ID2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPD_ID1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPD_SHUMA4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPD_SHUMA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPD_SHUMA2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPD_SHUMA1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPD_EMRI4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPD_EMRI3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPD_EMRI2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPD_EMRI1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl16.SuspendLayout()
        CType(Me.UltraTabControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl5.SuspendLayout()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl24
        '
        Me.UltraTabPageControl24.Controls.Add(Me.d16)
        Me.UltraTabPageControl24.Controls.Add(Me.d15)
        Me.UltraTabPageControl24.Controls.Add(Me.d14)
        Me.UltraTabPageControl24.Controls.Add(Me.d13)
        Me.UltraTabPageControl24.Controls.Add(Me.d12)
        Me.UltraTabPageControl24.Controls.Add(Me.d11)
        Me.UltraTabPageControl24.Controls.Add(Me.d10)
        Me.UltraTabPageControl24.Controls.Add(Me.d09)
        Me.UltraTabPageControl24.Controls.Add(Me.d08)
        Me.UltraTabPageControl24.Controls.Add(Me.d07)
        Me.UltraTabPageControl24.Controls.Add(Me.d06)
        Me.UltraTabPageControl24.Controls.Add(Me.d05)
        Me.UltraTabPageControl24.Controls.Add(Me.d04)
        Me.UltraTabPageControl24.Controls.Add(Me.d03)
        Me.UltraTabPageControl24.Controls.Add(Me.d01)
        Me.UltraTabPageControl24.Controls.Add(Me.d02)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel637)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel646)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel665)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel666)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel667)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel668)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel669)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel670)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel671)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel672)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel673)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel674)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel675)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel676)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel677)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel678)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel679)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel680)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel681)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel682)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel683)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel684)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel685)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel686)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel687)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel688)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel689)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel690)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel691)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel692)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel693)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel694)
        Me.UltraTabPageControl24.Location = New System.Drawing.Point(2, 22)
        Me.UltraTabPageControl24.Name = "UltraTabPageControl24"
        Me.UltraTabPageControl24.Size = New System.Drawing.Size(956, 544)
        '
        'd16
        '
        Me.d16.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.ScenicRibbon
        Me.d16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d16.Location = New System.Drawing.Point(702, 514)
        Me.d16.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d16.Name = "d16"
        Me.d16.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d16.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d16.Size = New System.Drawing.Size(148, 23)
        Me.d16.TabIndex = 1
        '
        'd15
        '
        Me.d15.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.ScenicRibbon
        Me.d15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d15.Location = New System.Drawing.Point(702, 481)
        Me.d15.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d15.Name = "d15"
        Me.d15.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d15.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d15.Size = New System.Drawing.Size(148, 23)
        Me.d15.TabIndex = 1
        '
        'd14
        '
        Me.d14.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.ScenicRibbon
        Me.d14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d14.Location = New System.Drawing.Point(702, 448)
        Me.d14.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d14.Name = "d14"
        Me.d14.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d14.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d14.Size = New System.Drawing.Size(148, 23)
        Me.d14.TabIndex = 1
        '
        'd13
        '
        Me.d13.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.ScenicRibbon
        Me.d13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d13.Location = New System.Drawing.Point(702, 415)
        Me.d13.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d13.Name = "d13"
        Me.d13.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d13.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d13.Size = New System.Drawing.Size(148, 23)
        Me.d13.TabIndex = 1
        '
        'd12
        '
        Me.d12.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.ScenicRibbon
        Me.d12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d12.Location = New System.Drawing.Point(702, 382)
        Me.d12.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d12.Name = "d12"
        Me.d12.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d12.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d12.Size = New System.Drawing.Size(148, 23)
        Me.d12.TabIndex = 1
        '
        'd11
        '
        Me.d11.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.ScenicRibbon
        Me.d11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d11.Location = New System.Drawing.Point(702, 349)
        Me.d11.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d11.Name = "d11"
        Me.d11.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d11.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d11.Size = New System.Drawing.Size(148, 23)
        Me.d11.TabIndex = 1
        '
        'd10
        '
        Me.d10.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.ScenicRibbon
        Me.d10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d10.Location = New System.Drawing.Point(702, 316)
        Me.d10.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d10.Name = "d10"
        Me.d10.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d10.Size = New System.Drawing.Size(148, 23)
        Me.d10.TabIndex = 1
        '
        'd09
        '
        Me.d09.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.ScenicRibbon
        Me.d09.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d09.Location = New System.Drawing.Point(702, 283)
        Me.d09.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d09.Name = "d09"
        Me.d09.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d09.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d09.Size = New System.Drawing.Size(148, 23)
        Me.d09.TabIndex = 1
        '
        'd08
        '
        Me.d08.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.ScenicRibbon
        Me.d08.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d08.Location = New System.Drawing.Point(702, 250)
        Me.d08.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d08.Name = "d08"
        Me.d08.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d08.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d08.Size = New System.Drawing.Size(148, 23)
        Me.d08.TabIndex = 1
        '
        'd07
        '
        Me.d07.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.ScenicRibbon
        Me.d07.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d07.Location = New System.Drawing.Point(702, 217)
        Me.d07.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d07.Name = "d07"
        Me.d07.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d07.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d07.Size = New System.Drawing.Size(148, 23)
        Me.d07.TabIndex = 1
        '
        'd06
        '
        Me.d06.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.ScenicRibbon
        Me.d06.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d06.Location = New System.Drawing.Point(702, 184)
        Me.d06.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d06.Name = "d06"
        Me.d06.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d06.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d06.Size = New System.Drawing.Size(148, 23)
        Me.d06.TabIndex = 1
        '
        'd05
        '
        Me.d05.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.ScenicRibbon
        Me.d05.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d05.Location = New System.Drawing.Point(702, 151)
        Me.d05.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d05.Name = "d05"
        Me.d05.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d05.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d05.Size = New System.Drawing.Size(148, 23)
        Me.d05.TabIndex = 1
        '
        'd04
        '
        Me.d04.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.ScenicRibbon
        Me.d04.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d04.Location = New System.Drawing.Point(702, 118)
        Me.d04.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d04.Name = "d04"
        Me.d04.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d04.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d04.Size = New System.Drawing.Size(148, 23)
        Me.d04.TabIndex = 1
        '
        'd03
        '
        Me.d03.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.ScenicRibbon
        Me.d03.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d03.Location = New System.Drawing.Point(702, 85)
        Me.d03.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d03.Name = "d03"
        Me.d03.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d03.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d03.Size = New System.Drawing.Size(148, 23)
        Me.d03.TabIndex = 1
        '
        'd01
        '
        Me.d01.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.ScenicRibbon
        Me.d01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d01.Location = New System.Drawing.Point(702, 19)
        Me.d01.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d01.Name = "d01"
        Me.d01.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d01.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d01.Size = New System.Drawing.Size(148, 23)
        Me.d01.TabIndex = 1
        '
        'd02
        '
        Me.d02.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.ScenicRibbon
        Me.d02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d02.Location = New System.Drawing.Point(702, 52)
        Me.d02.MaskInput = "{LOC}nnn,nnn,nnn"
        Me.d02.Name = "d02"
        Me.d02.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d02.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d02.Size = New System.Drawing.Size(148, 23)
        Me.d02.TabIndex = 1
        '
        'UltraLabel637
        '
        Me.UltraLabel637.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel637.Location = New System.Drawing.Point(669, 511)
        Me.UltraLabel637.Name = "UltraLabel637"
        Me.UltraLabel637.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel637.TabIndex = 0
        Me.UltraLabel637.Text = "16"
        '
        'UltraLabel646
        '
        Me.UltraLabel646.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel646.Location = New System.Drawing.Point(5, 510)
        Me.UltraLabel646.Name = "UltraLabel646"
        Me.UltraLabel646.Size = New System.Drawing.Size(656, 27)
        Me.UltraLabel646.TabIndex = 0
        Me.UltraLabel646.Text = "15. Парични и даночни казни, пенали и казнени камати за ненавремена уплата на јав" & _
            "ни давачки и на"
        '
        'UltraLabel665
        '
        Me.UltraLabel665.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel665.Location = New System.Drawing.Point(669, 478)
        Me.UltraLabel665.Name = "UltraLabel665"
        Me.UltraLabel665.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel665.TabIndex = 0
        Me.UltraLabel665.Text = "15"
        '
        'UltraLabel666
        '
        Me.UltraLabel666.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel666.Location = New System.Drawing.Point(5, 477)
        Me.UltraLabel666.Name = "UltraLabel666"
        Me.UltraLabel666.Size = New System.Drawing.Size(656, 27)
        Me.UltraLabel666.TabIndex = 0
        Me.UltraLabel666.Text = "14. Даноци по задршка (одбивка) исплатени во име на трети лица кои се на товар на " & _
            "трошоците на"
        '
        'UltraLabel667
        '
        Appearance153.TextVAlignAsString = "Middle"
        Me.UltraLabel667.Appearance = Appearance153
        Me.UltraLabel667.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel667.Location = New System.Drawing.Point(669, 445)
        Me.UltraLabel667.Name = "UltraLabel667"
        Me.UltraLabel667.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel667.TabIndex = 0
        Me.UltraLabel667.Text = "14"
        '
        'UltraLabel668
        '
        Me.UltraLabel668.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel668.Location = New System.Drawing.Point(5, 444)
        Me.UltraLabel668.Name = "UltraLabel668"
        Me.UltraLabel668.Size = New System.Drawing.Size(656, 27)
        Me.UltraLabel668.TabIndex = 0
        Me.UltraLabel668.Text = "13. Осигурителни премии кои ги плаќа работодавачот во корист на членови на органи" & _
            " на управување и на "
        '
        'UltraLabel669
        '
        Appearance197.TextHAlignAsString = "Center"
        Appearance197.TextVAlignAsString = "Middle"
        Me.UltraLabel669.Appearance = Appearance197
        Me.UltraLabel669.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel669.Location = New System.Drawing.Point(667, 412)
        Me.UltraLabel669.Name = "UltraLabel669"
        Me.UltraLabel669.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel669.TabIndex = 0
        Me.UltraLabel669.Text = "13"
        '
        'UltraLabel670
        '
        Me.UltraLabel670.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel670.Location = New System.Drawing.Point(3, 411)
        Me.UltraLabel670.Name = "UltraLabel670"
        Me.UltraLabel670.Size = New System.Drawing.Size(656, 27)
        Me.UltraLabel670.TabIndex = 0
        Me.UltraLabel670.Text = "12. Трошоци по основ на камати по кредити кои не се користат за вршење на дејност" & _
            "а на обврзникот"
        '
        'UltraLabel671
        '
        Appearance217.TextHAlignAsString = "Center"
        Appearance217.TextVAlignAsString = "Middle"
        Me.UltraLabel671.Appearance = Appearance217
        Me.UltraLabel671.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel671.Location = New System.Drawing.Point(667, 379)
        Me.UltraLabel671.Name = "UltraLabel671"
        Me.UltraLabel671.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel671.TabIndex = 0
        Me.UltraLabel671.Text = "12"
        '
        'UltraLabel672
        '
        Me.UltraLabel672.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel672.Location = New System.Drawing.Point(3, 378)
        Me.UltraLabel672.Name = "UltraLabel672"
        Me.UltraLabel672.Size = New System.Drawing.Size(656, 27)
        Me.UltraLabel672.TabIndex = 0
        Me.UltraLabel672.Text = "11. Трошоци за спонзорства во согласност со Законот за донации и спонзорства во ј" & _
            "авните дејности над 3%"
        '
        'UltraLabel673
        '
        Appearance319.TextHAlignAsString = "Center"
        Appearance319.TextVAlignAsString = "Middle"
        Me.UltraLabel673.Appearance = Appearance319
        Me.UltraLabel673.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel673.Location = New System.Drawing.Point(667, 346)
        Me.UltraLabel673.Name = "UltraLabel673"
        Me.UltraLabel673.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel673.TabIndex = 0
        Me.UltraLabel673.Text = "11"
        '
        'UltraLabel674
        '
        Me.UltraLabel674.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel674.Location = New System.Drawing.Point(3, 345)
        Me.UltraLabel674.Name = "UltraLabel674"
        Me.UltraLabel674.Size = New System.Drawing.Size(656, 27)
        Me.UltraLabel674.TabIndex = 0
        Me.UltraLabel674.Text = "10. Трошоци за донации во согласност со Законот за донации и спонзорства во јавни" & _
            "те дејности, над 5% од"
        '
        'UltraLabel675
        '
        Appearance339.TextHAlignAsString = "Center"
        Appearance339.TextVAlignAsString = "Middle"
        Me.UltraLabel675.Appearance = Appearance339
        Me.UltraLabel675.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel675.Location = New System.Drawing.Point(669, 313)
        Me.UltraLabel675.Name = "UltraLabel675"
        Me.UltraLabel675.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel675.TabIndex = 0
        Me.UltraLabel675.Text = "10"
        '
        'UltraLabel676
        '
        Me.UltraLabel676.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel676.Location = New System.Drawing.Point(5, 312)
        Me.UltraLabel676.Name = "UltraLabel676"
        Me.UltraLabel676.Size = New System.Drawing.Size(656, 27)
        Me.UltraLabel676.TabIndex = 0
        Me.UltraLabel676.Text = "9. Трошоци за репрезентација"
        '
        'UltraLabel677
        '
        Appearance360.TextHAlignAsString = "Center"
        Appearance360.TextVAlignAsString = "Middle"
        Me.UltraLabel677.Appearance = Appearance360
        Me.UltraLabel677.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel677.Location = New System.Drawing.Point(669, 280)
        Me.UltraLabel677.Name = "UltraLabel677"
        Me.UltraLabel677.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel677.TabIndex = 0
        Me.UltraLabel677.Text = "09"
        '
        'UltraLabel678
        '
        Me.UltraLabel678.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel678.Location = New System.Drawing.Point(5, 279)
        Me.UltraLabel678.Name = "UltraLabel678"
        Me.UltraLabel678.Size = New System.Drawing.Size(656, 27)
        Me.UltraLabel678.TabIndex = 0
        Me.UltraLabel678.Text = "8. Скриени исплати на добивки"
        '
        'UltraLabel679
        '
        Appearance380.TextHAlignAsString = "Center"
        Appearance380.TextVAlignAsString = "Middle"
        Me.UltraLabel679.Appearance = Appearance380
    End Sub
End Class
