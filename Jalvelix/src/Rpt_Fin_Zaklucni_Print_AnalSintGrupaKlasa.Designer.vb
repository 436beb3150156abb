Partial Class Rpt_Fin_Zaklucni_Print_AnalSintGrupaKlasa
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.txt_Fusha1 = New Telerik.Reporting.TextBox()
        Me.J_Ime = New Telerik.Reporting.TextBox()
        Me.J_P_D = New Telerik.Reporting.TextBox()
        Me.j_P_P = New Telerik.Reporting.TextBox()
        Me.j_T_D = New Telerik.Reporting.TextBox()
        Me.j_V_D = New Telerik.Reporting.TextBox()
        Me.j_V_P = New Telerik.Reporting.TextBox()
        Me.j_S_D = New Telerik.Reporting.TextBox()
        Me.j_S_P = New Telerik.Reporting.TextBox()
        Me.j_T_P = New Telerik.Reporting.TextBox()
        Me.txt_Fusha2 = New Telerik.Reporting.TextBox()
        Me.RptSQL = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.textBox28 = New Telerik.Reporting.TextBox()
        Me.textBox27 = New Telerik.Reporting.TextBox()
        Me.textBox26 = New Telerik.Reporting.TextBox()
        Me.j_Strana = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txt_Fusha1Vlera = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.txt_Fusha2Vlera = New Telerik.Reporting.TextBox()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.emrifirmes = New Telerik.Reporting.TextBox()
        Me.txt_edb = New Telerik.Reporting.TextBox()
        Me.j_Edb = New Telerik.Reporting.TextBox()
        Me.j_Titulli = New Telerik.Reporting.TextBox()
        Me.tdatumod = New Telerik.Reporting.TextBox()
        Me.tdatumdo = New Telerik.Reporting.TextBox()
        Me.j_Od = New Telerik.Reporting.TextBox()
        Me.j_Do = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'labelsGroupFooterSection
        '
        Me.labelsGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.3868967592716217R)
        Me.labelsGroupFooterSection.Name = "labelsGroupFooterSection"
        Me.labelsGroupFooterSection.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.labelsGroupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.labelsGroupFooterSection.Style.Visible = True
        '
        'labelsGroupHeaderSection
        '
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.2649470865726471R)
        Me.labelsGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_Fusha1, Me.J_Ime, Me.J_P_D, Me.j_P_P, Me.j_T_D, Me.j_V_D, Me.j_V_P, Me.j_S_D, Me.j_S_P, Me.j_T_P, Me.txt_Fusha2})
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        Me.labelsGroupHeaderSection.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.labelsGroupHeaderSection.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.labelsGroupHeaderSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        'txt_Fusha1
        '
        Me.txt_Fusha1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.9365557313431054E-05R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.txt_Fusha1.Name = "txt_Fusha1"
        Me.txt_Fusha1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5117716789245605R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.txt_Fusha1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_Fusha1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_Fusha1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Fusha1.Value = "Класа"
        '
        'J_Ime
        '
        Me.J_Ime.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.4566929340362549R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.J_Ime.Name = "J_Ime"
        Me.J_Ime.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.755324125289917R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.J_Ime.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.J_Ime.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.J_Ime.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.J_Ime.Value = "Именување"
        '
        'J_P_D
        '
        Me.J_P_D.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.212095737457275R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.J_P_D.Name = "J_P_D"
        Me.J_P_D.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.8271955251693726R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.J_P_D.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.J_P_D.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.J_P_D.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.J_P_D.Value = "Почетно Должи"
        '
        'j_P_P
        '
        Me.j_P_P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.039370059967041R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.j_P_P.Name = "j_P_P"
        Me.j_P_P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.8266927599906921R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.j_P_P.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.j_P_P.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_P_P.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_P_P.Value = "Почетно Побарува"
        '
        'j_T_D
        '
        Me.j_T_D.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.8661417961120605R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.j_T_D.Name = "j_T_D"
        Me.j_T_D.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.8266931772232056R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.j_T_D.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.j_T_D.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_T_D.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_T_D.Value = "Тековно Должи"
        '
        'j_V_D
        '
        Me.j_V_D.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.5196852684021R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.j_V_D.Name = "j_V_D"
        Me.j_V_D.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.8266932368278503R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.j_V_D.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.j_V_D.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_V_D.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_V_D.Value = "Вкупно Должи"
        '
        'j_V_P
        '
        Me.j_V_P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(8.346457481384277R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.j_V_P.Name = "j_V_P"
        Me.j_V_P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.8266925811767578R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.j_V_P.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.j_V_P.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_V_P.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_V_P.Value = "Вкупно Побарува"
        '
        'j_S_D
        '
        Me.j_S_D.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(9.17322826385498R), Telerik.Reporting.Drawing.Unit.Inch(0.000118255615234375R))
        Me.j_S_D.Name = "j_S_D"
        Me.j_S_D.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.8266925811767578R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.j_S_D.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.j_S_D.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_S_D.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_S_D.Value = "Салдо Должи"
        '
        'j_S_P
        '
        Me.j_S_P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(10.0R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.j_S_P.Name = "j_S_P"
        Me.j_S_P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.8267332315444946R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.j_S_P.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.j_S_P.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_S_P.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_S_P.Value = "Салдо Побарува"
        '
        'j_T_P
        '
        Me.j_T_P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.69291353225708R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.j_T_P.Name = "j_T_P"
        Me.j_T_P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.8266923427581787R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.j_T_P.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.j_T_P.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_T_P.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_T_P.Value = "Тековно Побарува"
        '
        'txt_Fusha2
        '
        Me.txt_Fusha2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.5118897557258606R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.txt_Fusha2.Name = "txt_Fusha2"
        Me.txt_Fusha2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9447243809700012R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.txt_Fusha2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_Fusha2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_Fusha2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Fusha2.Value = "Синтетика"
        '
        'RptSQL
        '
        Me.RptSQL.Name = "RptSQL"
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Inch(0.20000018179416656R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.textBox28, Me.textBox27, Me.textBox26, Me.j_Strana})
        Me.pageHeader.Name = "pageHeader"
        '
        'textBox28
        '
        Me.textBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.437292098999023R), Telerik.Reporting.Drawing.Unit.Cm(-5.677342329590829E-08R))
        Me.textBox28.Name = "textBox28"
        Me.textBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25360050797462463R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.textBox28.Style.Font.Name = "Tahoma"
        Me.textBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox28.Value = "/"
        '
        'textBox27
        '
        Me.textBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.675416946411133R), Telerik.Reporting.Drawing.Unit.Cm(-5.677342329590829E-08R))
        Me.textBox27.Name = "textBox27"
        Me.textBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.29999977350234985R))
        Me.textBox27.Style.Font.Name = "Tahoma"
        Me.textBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox27.Value = "= PageCount"
        '
        'textBox26
        '
        Me.textBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.670000076293945R), Telerik.Reporting.Drawing.Unit.Cm(-5.677342329590829E-08R))
        Me.textBox26.Name = "textBox26"
        Me.textBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.29999977350234985R))
        Me.textBox26.Style.Font.Name = "Tahoma"
        Me.textBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.textBox26.Value = "= PageNumber"
        '
        'j_Strana
        '
        Me.j_Strana.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.099998474121094R), Telerik.Reporting.Drawing.Unit.Cm(-5.677342329590829E-08R))
        Me.j_Strana.Name = "j_Strana"
        Me.j_Strana.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5697999000549316R), Telerik.Reporting.Drawing.Unit.Cm(0.2999996244907379R))
        Me.j_Strana.Style.Font.Name = "Tahoma"
        Me.j_Strana.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Strana.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Strana.Value = "Страна :"
        '
        'detail
        '
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("=fields.Zakl_Print_List_konto IS Null OR fields.Zakl_Print_List_konto = ''", Telerik.Reporting.FilterOperator.Equal, "= True"))
        formattingRule1.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        formattingRule1.Style.Font.Bold = True
        Me.detail.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.17492760717868805R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_Fusha1Vlera, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox24, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox23, Me.txt_Fusha2Vlera})
        Me.detail.Name = "detail"
        Me.detail.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        'txt_Fusha1Vlera
        '
        Me.txt_Fusha1Vlera.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.04343922808766365R), Telerik.Reporting.Drawing.Unit.Inch(3.941853719879873E-05R))
        Me.txt_Fusha1Vlera.Name = "txt_Fusha1Vlera"
        Me.txt_Fusha1Vlera.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.46837174892425537R), Telerik.Reporting.Drawing.Unit.Inch(0.17488819360733032R))
        Me.txt_Fusha1Vlera.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_Fusha1Vlera.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_Fusha1Vlera.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Fusha1Vlera.TextWrap = False
        Me.txt_Fusha1Vlera.Value = "=Fields.Zakl_Print_List_Sint"
        '
        'TextBox19
        '
        Me.TextBox19.Format = "{0:N0}"
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.212095737457275R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.8271957039833069R), Telerik.Reporting.Drawing.Unit.Inch(0.17492760717868805R))
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.TextWrap = False
        Me.TextBox19.Value = "=Fields.Zakl_Print_List_Poc_Dolzi"
        '
        'TextBox20
        '
        Me.TextBox20.Format = "{0:N0}"
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.039370059967041R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.8266923427581787R), Telerik.Reporting.Drawing.Unit.Inch(0.17488819360733032R))
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.TextWrap = False
        Me.TextBox20.Value = "=Fields.Zakl_Print_List_Poc_Pob"
        '
        'TextBox21
        '
        Me.TextBox21.Format = "{0:N0}"
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.8661417961120605R), Telerik.Reporting.Drawing.Unit.Inch(3.963046765420586E-05R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.8266934156417847R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.TextWrap = False
        Me.TextBox21.Value = "=Fields.Zakl_Print_List_Tek_Dolzi"
        '
        'TextBox22
        '
        Me.TextBox22.Format = "{0:N0}"
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.692914009094238R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.8266924023628235R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.TextWrap = False
        Me.TextBox22.Value = "=Fields.Zakl_Print_List_Tek_Pob"
        '
        'TextBox24
        '
        Me.TextBox24.Format = "{0:N0}"
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(8.346457481384277R), Telerik.Reporting.Drawing.Unit.Inch(3.963046765420586E-05R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.8266925811767578R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.TextWrap = False
        Me.TextBox24.Value = "=Fields.Zakl_Print_List_Vkup_Pob"
        '
        'TextBox29
        '
        Me.TextBox29.Format = "{0:N0}"
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(9.17322826385498R), Telerik.Reporting.Drawing.Unit.Inch(3.963046765420586E-05R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.8266928195953369R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.TextWrap = False
        Me.TextBox29.Value = "=Fields.Zakl_Print_List_Saldo_Dolzi"
        '
        'TextBox30
        '
        Me.TextBox30.Format = "{0:N0}"
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(10.0R), Telerik.Reporting.Drawing.Unit.Inch(3.963046765420586E-05R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.8267338871955872R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.TextWrap = False
        Me.TextBox30.Value = "=Fields.Zakl_Print_List_Saldo_Pob"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.4566929340362549R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.755323886871338R), Telerik.Reporting.Drawing.Unit.Inch(0.17492760717868805R))
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.TextWrap = False
        Me.TextBox31.Value = "=Fields.Zakl_Print_List_Konto_emri"
        '
        'TextBox23
        '
        Me.TextBox23.Format = "{0:N0}"
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.5196852684021R), Telerik.Reporting.Drawing.Unit.Inch(3.963046765420586E-05R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.8266932368278503R), Telerik.Reporting.Drawing.Unit.Inch(0.17492760717868805R))
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.TextWrap = False
        Me.TextBox23.Value = "=Fields.Zakl_Print_List_Vkup_Dolzi"
        '
        'txt_Fusha2Vlera
        '
        Me.txt_Fusha2Vlera.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.5118897557258606R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.txt_Fusha2Vlera.Name = "txt_Fusha2Vlera"
        Me.txt_Fusha2Vlera.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9447243809700012R), Telerik.Reporting.Drawing.Unit.Inch(0.17488819360733032R))
        Me.txt_Fusha2Vlera.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_Fusha2Vlera.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_Fusha2Vlera.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Fusha2Vlera.TextWrap = False
        Me.txt_Fusha2Vlera.Value = "=Fields.Zakl_Print_List_konto"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Inch(0.5086613893508911R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.emrifirmes, Me.txt_edb, Me.j_Edb, Me.j_Titulli, Me.tdatumod, Me.tdatumdo, Me.j_Od, Me.j_Do})
        Me.reportHeader.Name = "reportHeader"
        Me.reportHeader.Style.BackgroundColor = System.Drawing.Color.Empty
        '
        'emrifirmes
        '
        Me.emrifirmes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.11033564060926437R), Telerik.Reporting.Drawing.Unit.Cm(0.0001998424413613975R))
        Me.emrifirmes.Name = "emrifirmes"
        Me.emrifirmes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.446000099182129R), Telerik.Reporting.Drawing.Unit.Cm(0.5080001354217529R))
        Me.emrifirmes.Style.Font.Bold = True
        Me.emrifirmes.Style.Font.Name = "Tahoma"
        Me.emrifirmes.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.emrifirmes.Value = "EDB"
        '
        'txt_edb
        '
        Me.txt_edb.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.6000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.5084001421928406R))
        Me.txt_edb.Name = "txt_edb"
        Me.txt_edb.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3000006675720215R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.txt_edb.Style.Font.Name = "Tahoma"
        Me.txt_edb.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_edb.Value = "EDB"
        '
        'j_Edb
        '
        Me.j_Edb.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1922917664051056R), Telerik.Reporting.Drawing.Unit.Cm(0.5084001421928406R))
        Me.j_Edb.Name = "j_Edb"
        Me.j_Edb.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.j_Edb.Style.Font.Name = "Tahoma"
        Me.j_Edb.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Edb.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Edb.Value = "ЕДБ :"
        '
        'j_Titulli
        '
        Me.j_Titulli.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.5084006786346436R))
        Me.j_Titulli.Name = "j_Titulli"
        Me.j_Titulli.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.999801635742188R), Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R))
        Me.j_Titulli.Style.Font.Bold = True
        Me.j_Titulli.Style.Font.Name = "Tahoma"
        Me.j_Titulli.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        Me.j_Titulli.Value = "ЗАКЛУЧЕН ЛИСТ"
        '
        'tdatumod
        '
        Me.tdatumod.Format = "{0:d}"
        Me.tdatumod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.832782745361328R), Telerik.Reporting.Drawing.Unit.Cm(0.0001998424413613975R))
        Me.tdatumod.Name = "tdatumod"
        Me.tdatumod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.367018699645996R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.tdatumod.Style.Font.Name = "Tahoma"
        Me.tdatumod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tdatumod.Value = " "
        '
        'tdatumdo
        '
        Me.tdatumdo.Format = "{0:d}"
        Me.tdatumdo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.tdatumdo.Name = "tdatumdo"
        Me.tdatumdo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.423673391342163R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.tdatumdo.Style.Font.Name = "Tahoma"
        Me.tdatumdo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tdatumdo.Value = " "
        '
        'j_Od
        '
        Me.j_Od.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.0001998424413613975R))
        Me.j_Od.Name = "j_Od"
        Me.j_Od.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5325827598571777R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.j_Od.Style.Font.Name = "Tahoma"
        Me.j_Od.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Od.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Od.Value = "ОД :"
        '
        'j_Do
        '
        Me.j_Do.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.j_Do.Name = "j_Do"
        Me.j_Do.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.299799680709839R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.j_Do.Style.Font.Name = "Tahoma"
        Me.j_Do.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Do.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Do.Value = "ДО:"
        '
        'Rpt_Mat_Kalkulacii_Stavki
        '
        Me.DataSource = Me.RptSQL
        Group1.GroupFooter = Me.labelsGroupFooterSection
        Group1.GroupHeader = Me.labelsGroupHeaderSection
        Group1.Name = "labelsGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.pageHeader, Me.reportHeader, Me.detail})
        Me.Name = "Rpt_Mat_Kalkulacii_Stavki"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        styleRule1.Style.Color = System.Drawing.Color.Black
        styleRule1.Style.Font.Bold = True
        styleRule1.Style.Font.Italic = False
        styleRule1.Style.Font.Name = "Tahoma"
        styleRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        styleRule1.Style.Font.Strikeout = False
        styleRule1.Style.Font.Underline = False
        styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption")})
        styleRule2.Style.Color = System.Drawing.Color.Black
        styleRule2.Style.Font.Name = "Tahoma"
        styleRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        styleRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        styleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data")})
        styleRule3.Style.Font.Name = "Tahoma"
        styleRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        styleRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        styleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        styleRule4.Style.Font.Name = "Tahoma"
        styleRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        styleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1, styleRule2, styleRule3, styleRule4})
        Me.Width = Telerik.Reporting.Drawing.Unit.Inch(10.82677173614502R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents RptSQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents textBox28 As Telerik.Reporting.TextBox
    Friend WithEvents textBox27 As Telerik.Reporting.TextBox
    Friend WithEvents textBox26 As Telerik.Reporting.TextBox
    Friend WithEvents j_Strana As Telerik.Reporting.TextBox
    Friend WithEvents txt_Fusha1 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Fusha1Vlera As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents J_Ime As Telerik.Reporting.TextBox
    Friend WithEvents J_P_D As Telerik.Reporting.TextBox
    Friend WithEvents j_P_P As Telerik.Reporting.TextBox
    Friend WithEvents j_T_D As Telerik.Reporting.TextBox
    Friend WithEvents j_T_P As Telerik.Reporting.TextBox
    Friend WithEvents j_V_D As Telerik.Reporting.TextBox
    Friend WithEvents j_V_P As Telerik.Reporting.TextBox
    Friend WithEvents j_S_D As Telerik.Reporting.TextBox
    Friend WithEvents j_S_P As Telerik.Reporting.TextBox
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents emrifirmes As Telerik.Reporting.TextBox
    Friend WithEvents txt_edb As Telerik.Reporting.TextBox
    Friend WithEvents j_Edb As Telerik.Reporting.TextBox
    Friend WithEvents j_Titulli As Telerik.Reporting.TextBox
    Friend WithEvents tdatumod As Telerik.Reporting.TextBox
    Friend WithEvents tdatumdo As Telerik.Reporting.TextBox
    Friend WithEvents j_Od As Telerik.Reporting.TextBox
    Friend WithEvents j_Do As Telerik.Reporting.TextBox
    Friend WithEvents txt_Fusha2 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Fusha2Vlera As Telerik.Reporting.TextBox
End Class
