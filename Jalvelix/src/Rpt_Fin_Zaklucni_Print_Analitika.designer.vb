Partial Class Rpt_Fin_Zaklucni_Print_Analitika
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.j_Vkupno = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.j_Analitika = New Telerik.Reporting.TextBox()
        Me.j_Ime = New Telerik.Reporting.TextBox()
        Me.j_PocetnoDolzi = New Telerik.Reporting.TextBox()
        Me.j_PocetnoPobaruva = New Telerik.Reporting.TextBox()
        Me.j_TekovnoDolzi = New Telerik.Reporting.TextBox()
        Me.j_VkupnoDolzi = New Telerik.Reporting.TextBox()
        Me.J_Vkupno_Pobaruva = New Telerik.Reporting.TextBox()
        Me.J_SaldoDolzi = New Telerik.Reporting.TextBox()
        Me.J_SaldoPobaruva = New Telerik.Reporting.TextBox()
        Me.j_TekovnoPobaruva = New Telerik.Reporting.TextBox()
        Me.RptSQL = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.textBox28 = New Telerik.Reporting.TextBox()
        Me.textBox27 = New Telerik.Reporting.TextBox()
        Me.textBox26 = New Telerik.Reporting.TextBox()
        Me.j_Strana = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.emrifirmes = New Telerik.Reporting.TextBox()
        Me.txt_edb = New Telerik.Reporting.TextBox()
        Me.j_EDB = New Telerik.Reporting.TextBox()
        Me.j_Titulli = New Telerik.Reporting.TextBox()
        Me.tdatumod = New Telerik.Reporting.TextBox()
        Me.tdatumdo = New Telerik.Reporting.TextBox()
        Me.J_Od = New Telerik.Reporting.TextBox()
        Me.j_Do = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'labelsGroupFooterSection
        '
        Me.labelsGroupFooterSection.Height = New Telerik.Reporting.Drawing.Unit(0.30815675854682922R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.labelsGroupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.j_Vkupno, Me.Panel1})
        Me.labelsGroupFooterSection.Name = "labelsGroupFooterSection"
        Me.labelsGroupFooterSection.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.labelsGroupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.labelsGroupFooterSection.Style.Visible = True
        '
        'TextBox3
        '
        Me.TextBox3.Format = "{0:N0}"
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.046974182128906R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.94488084316253662R), Telerik.Reporting.Drawing.Unit.Inch(0.17492760717868805R))
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.TextWrap = False
        Me.TextBox3.Value = "=SUM(Fields.Zakl_Print_List_Vkup_Dolzi)"
        '
        'TextBox4
        '
        Me.TextBox4.Format = "{0:N0}"
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(9.8818511962890625R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9448814392089844R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.TextWrap = False
        Me.TextBox4.Value = "=SUM(Fields.Zakl_Print_List_Saldo_Pob)"
        '
        'TextBox5
        '
        Me.TextBox5.Format = "{0:N0}"
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(8.9368934631347656R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.94487911462783813R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.TextWrap = False
        Me.TextBox5.Value = "=SUM(Fields.Zakl_Print_List_Saldo_Dolzi)"
        '
        'TextBox6
        '
        Me.TextBox6.Format = "{0:N0}"
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.9919338226318359R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.94488078355789185R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.TextWrap = False
        Me.TextBox6.Value = "=SUM(Fields.Zakl_Print_List_Vkup_Pob)"
        '
        'TextBox8
        '
        Me.TextBox8.Format = "{0:N0}"
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.102014541625977R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.94488060474395752R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.TextWrap = False
        Me.TextBox8.Value = "=SUM(Fields.Zakl_Print_List_Tek_Pob)"
        '
        'TextBox9
        '
        Me.TextBox9.Format = "{0:N0}"
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.157054901123047R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.944881021976471R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.TextWrap = False
        Me.TextBox9.Value = "=SUM(Fields.Zakl_Print_List_Tek_Dolzi)"
        '
        'TextBox10
        '
        Me.TextBox10.Format = "{0:N0}"
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.2120938301086426R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9448818564414978R), Telerik.Reporting.Drawing.Unit.Inch(0.17488819360733032R))
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.TextWrap = False
        Me.TextBox10.Value = "=SUM(Fields.Zakl_Print_List_Poc_Pob)"
        '
        'TextBox11
        '
        Me.TextBox11.Format = "{0:N0}"
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.2671363353729248R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.944881021976471R), Telerik.Reporting.Drawing.Unit.Inch(0.17492760717868805R))
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.TextWrap = False
        Me.TextBox11.Value = "=SUM(Fields.Zakl_Print_List_Poc_Dolzi)"
        '
        'j_Vkupno
        '
        Me.j_Vkupno.Format = "{0:N0}"
        Me.j_Vkupno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.7322834730148315R), Telerik.Reporting.Drawing.Unit.Inch(7.8678131103515625E-05R))
        Me.j_Vkupno.Name = "j_Vkupno"
        Me.j_Vkupno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.5347734689712524R), Telerik.Reporting.Drawing.Unit.Inch(0.17492760717868805R))
        Me.j_Vkupno.Style.Font.Bold = True
        Me.j_Vkupno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.j_Vkupno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Vkupno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Vkupno.TextWrap = False
        Me.j_Vkupno.Value = "Вкупно  :"
        '
        'Panel1
        '
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.500000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.4444156885147095R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.99989891052246R), Telerik.Reporting.Drawing.Unit.Cm(0.13830187916755676R))
        Me.Panel1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'labelsGroupHeaderSection
        '
        Me.labelsGroupHeaderSection.Height = New Telerik.Reporting.Drawing.Unit(0.26494708657264709R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.labelsGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.j_Analitika, Me.j_Ime, Me.j_PocetnoDolzi, Me.j_PocetnoPobaruva, Me.j_TekovnoDolzi, Me.j_VkupnoDolzi, Me.J_Vkupno_Pobaruva, Me.J_SaldoDolzi, Me.J_SaldoPobaruva, Me.j_TekovnoPobaruva})
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        Me.labelsGroupHeaderSection.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.labelsGroupHeaderSection.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.labelsGroupHeaderSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'j_Analitika
        '
        Me.j_Analitika.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.9365557313431054E-05R), Telerik.Reporting.Drawing.Unit.Inch(7.8678131103515625E-05R))
        Me.j_Analitika.Name = "j_Analitika"
        Me.j_Analitika.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5905117988586426R), Telerik.Reporting.Drawing.Unit.Inch(0.25806459784507751R))
        Me.j_Analitika.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Analitika.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Analitika.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Analitika.Value = "Аналитика"
        '
        'j_Ime
        '
        Me.j_Ime.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.5906299948692322R), Telerik.Reporting.Drawing.Unit.Inch(7.8678131103515625E-05R))
        Me.j_Ime.Name = "j_Ime"
        Me.j_Ime.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.6764273643493652R), Telerik.Reporting.Drawing.Unit.Inch(0.25806459784507751R))
        Me.j_Ime.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Ime.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Ime.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Ime.Value = "Именување"
        '
        'j_PocetnoDolzi
        '
        Me.j_PocetnoDolzi.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.2671360969543457R), Telerik.Reporting.Drawing.Unit.Inch(7.8678131103515625E-05R))
        Me.j_PocetnoDolzi.Name = "j_PocetnoDolzi"
        Me.j_PocetnoDolzi.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.94488084316253662R), Telerik.Reporting.Drawing.Unit.Inch(0.25806459784507751R))
        Me.j_PocetnoDolzi.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_PocetnoDolzi.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_PocetnoDolzi.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_PocetnoDolzi.Value = "Почетно Должи"
        '
        'j_PocetnoPobaruva
        '
        Me.j_PocetnoPobaruva.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.2120957374572754R), Telerik.Reporting.Drawing.Unit.Inch(7.8678131103515625E-05R))
        Me.j_PocetnoPobaruva.Name = "j_PocetnoPobaruva"
        Me.j_PocetnoPobaruva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9448816180229187R), Telerik.Reporting.Drawing.Unit.Inch(0.25806459784507751R))
        Me.j_PocetnoPobaruva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_PocetnoPobaruva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_PocetnoPobaruva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_PocetnoPobaruva.Value = "Почетно Побарува"
        '
        'j_TekovnoDolzi
        '
        Me.j_TekovnoDolzi.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.1570568084716797R), Telerik.Reporting.Drawing.Unit.Inch(7.8678131103515625E-05R))
        Me.j_TekovnoDolzi.Name = "j_TekovnoDolzi"
        Me.j_TekovnoDolzi.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.94488078355789185R), Telerik.Reporting.Drawing.Unit.Inch(0.25806459784507751R))
        Me.j_TekovnoDolzi.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_TekovnoDolzi.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_TekovnoDolzi.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_TekovnoDolzi.Value = "Тековно Должи"
        '
        'j_VkupnoDolzi
        '
        Me.j_VkupnoDolzi.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.0469746589660645R), Telerik.Reporting.Drawing.Unit.Inch(7.8678131103515625E-05R))
        Me.j_VkupnoDolzi.Name = "j_VkupnoDolzi"
        Me.j_VkupnoDolzi.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.94488084316253662R), Telerik.Reporting.Drawing.Unit.Inch(0.25806459784507751R))
        Me.j_VkupnoDolzi.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_VkupnoDolzi.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_VkupnoDolzi.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_VkupnoDolzi.Value = "Вкупно Должи"
        '
        'J_Vkupno_Pobaruva
        '
        Me.J_Vkupno_Pobaruva.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.9919338226318359R), Telerik.Reporting.Drawing.Unit.Inch(7.8678131103515625E-05R))
        Me.J_Vkupno_Pobaruva.Name = "J_Vkupno_Pobaruva"
        Me.J_Vkupno_Pobaruva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.94488078355789185R), Telerik.Reporting.Drawing.Unit.Inch(0.25806459784507751R))
        Me.J_Vkupno_Pobaruva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.J_Vkupno_Pobaruva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.J_Vkupno_Pobaruva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.J_Vkupno_Pobaruva.Value = "Вкупно Побарува"
        '
        'J_SaldoDolzi
        '
        Me.J_SaldoDolzi.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(8.9368934631347656R), Telerik.Reporting.Drawing.Unit.Inch(0.000118255615234375R))
        Me.J_SaldoDolzi.Name = "J_SaldoDolzi"
        Me.J_SaldoDolzi.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.94488078355789185R), Telerik.Reporting.Drawing.Unit.Inch(0.25806459784507751R))
        Me.J_SaldoDolzi.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.J_SaldoDolzi.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.J_SaldoDolzi.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.J_SaldoDolzi.Value = "Салдо Должи"
        '
        'J_SaldoPobaruva
        '
        Me.J_SaldoPobaruva.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(9.8818521499633789R), Telerik.Reporting.Drawing.Unit.Inch(7.8678131103515625E-05R))
        Me.J_SaldoPobaruva.Name = "J_SaldoPobaruva"
        Me.J_SaldoPobaruva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.94488078355789185R), Telerik.Reporting.Drawing.Unit.Inch(0.25806459784507751R))
        Me.J_SaldoPobaruva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.J_SaldoPobaruva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.J_SaldoPobaruva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.J_SaldoPobaruva.Value = "Салдо Побарува"
        '
        'j_TekovnoPobaruva
        '
        Me.j_TekovnoPobaruva.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.1020159721374512R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.j_TekovnoPobaruva.Name = "j_TekovnoPobaruva"
        Me.j_TekovnoPobaruva.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.94488120079040527R), Telerik.Reporting.Drawing.Unit.Inch(0.25806459784507751R))
        Me.j_TekovnoPobaruva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_TekovnoPobaruva.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_TekovnoPobaruva.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_TekovnoPobaruva.Value = "Тековно Побарува"
        '
        'RptSQL
        '
        Me.RptSQL.Name = "RptSQL"
        '
        'pageHeader
        '
        Me.pageHeader.Height = New Telerik.Reporting.Drawing.Unit(0.20000018179416656R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.textBox28, Me.textBox27, Me.textBox26, Me.j_Strana})
        Me.pageHeader.Name = "pageHeader"
        '
        'textBox28
        '
        Me.textBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.437292098999023R), Telerik.Reporting.Drawing.Unit.Cm(-5.677342329590829E-08R))
        Me.textBox28.Name = "textBox28"
        Me.textBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25360050797462463R), Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R))
        Me.textBox28.Style.Font.Name = "Tahoma"
        Me.textBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox28.Value = "/"
        '
        'textBox27
        '
        Me.textBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.675416946411133R), Telerik.Reporting.Drawing.Unit.Cm(-5.677342329590829E-08R))
        Me.textBox27.Name = "textBox27"
        Me.textBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.76179945468902588R), Telerik.Reporting.Drawing.Unit.Cm(0.29999977350234985R))
        Me.textBox27.Style.Font.Name = "Tahoma"
        Me.textBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox27.Value = "= PageCount"
        '
        'textBox26
        '
        Me.textBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.670000076293945R), Telerik.Reporting.Drawing.Unit.Cm(-5.677342329590829E-08R))
        Me.textBox26.Name = "textBox26"
        Me.textBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.76179945468902588R), Telerik.Reporting.Drawing.Unit.Cm(0.29999977350234985R))
        Me.textBox26.Style.Font.Name = "Tahoma"
        Me.textBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.textBox26.Value = "= PageNumber"
        '
        'j_Strana
        '
        Me.j_Strana.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.099998474121094R), Telerik.Reporting.Drawing.Unit.Cm(-5.677342329590829E-08R))
        Me.j_Strana.Name = "j_Strana"
        Me.j_Strana.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5697999000549316R), Telerik.Reporting.Drawing.Unit.Cm(0.29999962449073792R))
        Me.j_Strana.Style.Font.Name = "Tahoma"
        Me.j_Strana.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Strana.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Strana.Value = "Страна :"
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0.17492760717868805R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox17, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox24, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox23})
        Me.detail.Name = "detail"
        Me.detail.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.04343922808766365R), Telerik.Reporting.Drawing.Unit.Inch(3.9418537198798731E-05R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5471118688583374R), Telerik.Reporting.Drawing.Unit.Inch(0.17488819360733032R))
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.TextWrap = False
        Me.TextBox17.Value = "=Fields.Zakl_Print_List_konto"
        '
        'TextBox19
        '
        Me.TextBox19.Format = "{0:N0}"
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.2671360969543457R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.944881021976471R), Telerik.Reporting.Drawing.Unit.Inch(0.17492760717868805R))
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.TextWrap = False
        Me.TextBox19.Value = "=Fields.Zakl_Print_List_Poc_Dolzi"
        '
        'TextBox20
        '
        Me.TextBox20.Format = "{0:N0}"
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.2120957374572754R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9448818564414978R), Telerik.Reporting.Drawing.Unit.Inch(0.17488819360733032R))
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.TextWrap = False
        Me.TextBox20.Value = "=Fields.Zakl_Print_List_Poc_Pob"
        '
        'TextBox21
        '
        Me.TextBox21.Format = "{0:N0}"
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.1570568084716797R), Telerik.Reporting.Drawing.Unit.Inch(3.9630467654205859E-05R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.944881021976471R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.TextWrap = False
        Me.TextBox21.Value = "=Fields.Zakl_Print_List_Tek_Dolzi"
        '
        'TextBox22
        '
        Me.TextBox22.Format = "{0:N0}"
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.1020159721374512R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.94488060474395752R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.TextWrap = False
        Me.TextBox22.Value = "=Fields.Zakl_Print_List_Tek_Pob"
        '
        'TextBox24
        '
        Me.TextBox24.Format = "{0:N0}"
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.9919338226318359R), Telerik.Reporting.Drawing.Unit.Inch(3.9630467654205859E-05R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.94488078355789185R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.TextWrap = False
        Me.TextBox24.Value = "=Fields.Zakl_Print_List_Vkup_Pob"
        '
        'TextBox29
        '
        Me.TextBox29.Format = "{0:N0}"
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(8.9368934631347656R), Telerik.Reporting.Drawing.Unit.Inch(3.9630467654205859E-05R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.944881021976471R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.TextWrap = False
        Me.TextBox29.Value = "=Fields.Zakl_Print_List_Saldo_Dolzi"
        '
        'TextBox30
        '
        Me.TextBox30.Format = "{0:N0}"
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(9.8818521499633789R), Telerik.Reporting.Drawing.Unit.Inch(3.9630467654205859E-05R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.94488143920898438R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.TextWrap = False
        Me.TextBox30.Value = "=Fields.Zakl_Print_List_Saldo_Pob"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.5906299948692322R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.6764271259307861R), Telerik.Reporting.Drawing.Unit.Inch(0.17492760717868805R))
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.TextWrap = True
        Me.TextBox31.Value = "=Fields.Zakl_Print_List_Konto_emri"
        '
        'TextBox23
        '
        Me.TextBox23.Format = "{0:N0}"
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.0469751358032227R), Telerik.Reporting.Drawing.Unit.Inch(3.9630467654205859E-05R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.94488084316253662R), Telerik.Reporting.Drawing.Unit.Inch(0.17492760717868805R))
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.TextWrap = False
        Me.TextBox23.Value = "=Fields.Zakl_Print_List_Vkup_Dolzi"
        '
        'reportHeader
        '
        Me.reportHeader.Height = New Telerik.Reporting.Drawing.Unit(0.50866138935089111R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.emrifirmes, Me.txt_edb, Me.j_EDB, Me.j_Titulli, Me.tdatumod, Me.tdatumdo, Me.J_Od, Me.j_Do})
        Me.reportHeader.Name = "reportHeader"
        Me.reportHeader.Style.BackgroundColor = System.Drawing.Color.Empty
        '
        'emrifirmes
        '
        Me.emrifirmes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.11033564060926437R), Telerik.Reporting.Drawing.Unit.Cm(0.0001998424413613975R))
        Me.emrifirmes.Name = "emrifirmes"
        Me.emrifirmes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.446000099182129R), Telerik.Reporting.Drawing.Unit.Cm(0.50800013542175293R))
        Me.emrifirmes.Style.Font.Bold = True
        Me.emrifirmes.Style.Font.Name = "Tahoma"
        Me.emrifirmes.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.emrifirmes.Value = "EDB"
        '
        'txt_edb
        '
        Me.txt_edb.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.6000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.50840014219284058R))
        Me.txt_edb.Name = "txt_edb"
        Me.txt_edb.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3000006675720215R), Telerik.Reporting.Drawing.Unit.Cm(0.50800049304962158R))
        Me.txt_edb.Style.Font.Name = "Tahoma"
        Me.txt_edb.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_edb.Value = "EDB"
        '
        'j_EDB
        '
        Me.j_EDB.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.19229176640510559R), Telerik.Reporting.Drawing.Unit.Cm(0.50840014219284058R))
        Me.j_EDB.Name = "j_EDB"
        Me.j_EDB.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.50800049304962158R))
        Me.j_EDB.Style.Font.Name = "Tahoma"
        Me.j_EDB.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_EDB.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_EDB.Value = "ЕДБ :"
        '
        'j_Titulli
        '
        Me.j_Titulli.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.900200366973877R), Telerik.Reporting.Drawing.Unit.Cm(0.50840020179748535R))
        Me.j_Titulli.Name = "j_Titulli"
        Me.j_Titulli.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.899800300598145R), Telerik.Reporting.Drawing.Unit.Cm(0.78339993953704834R))
        Me.j_Titulli.Style.Font.Bold = True
        Me.j_Titulli.Style.Font.Name = "Tahoma"
        Me.j_Titulli.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        Me.j_Titulli.Value = "ЗАКЛУЧЕН ЛИСТ"
        '
        'tdatumod
        '
        Me.tdatumod.Format = "{0:d}"
        Me.tdatumod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.22999382019043R), Telerik.Reporting.Drawing.Unit.Cm(0.0001998424413613975R))
        Me.tdatumod.Name = "tdatumod"
        Me.tdatumod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.367018699645996R), Telerik.Reporting.Drawing.Unit.Cm(0.50800049304962158R))
        Me.tdatumod.Style.Font.Name = "Tahoma"
        Me.tdatumod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tdatumod.Value = " "
        '
        'tdatumdo
        '
        Me.tdatumdo.Format = "{0:d}"
        Me.tdatumdo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.013542175292969R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.tdatumdo.Name = "tdatumdo"
        Me.tdatumdo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4236733913421631R), Telerik.Reporting.Drawing.Unit.Cm(0.50800049304962158R))
        Me.tdatumdo.Style.Font.Name = "Tahoma"
        Me.tdatumdo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tdatumdo.Value = " "
        '
        'J_Od
        '
        Me.J_Od.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.0001998424413613975R))
        Me.J_Od.Name = "J_Od"
        Me.J_Od.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0297946929931641R), Telerik.Reporting.Drawing.Unit.Cm(0.50800049304962158R))
        Me.J_Od.Style.Font.Name = "Tahoma"
        Me.J_Od.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.J_Od.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.J_Od.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.J_Od.Value = "ОД :"
        '
        'j_Do
        '
        Me.j_Do.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.597211837768555R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.j_Do.Name = "j_Do"
        Me.j_Do.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3700065612792969R), Telerik.Reporting.Drawing.Unit.Cm(0.50800049304962158R))
        Me.j_Do.Style.Font.Name = "Tahoma"
        Me.j_Do.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Do.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Do.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Do.Value = "ДО:"
        '
        'Rpt_Fin_Zaklucni_Print_Analitika
        '
        Me.DataSource = Me.RptSQL
        group1.GroupFooter = Me.labelsGroupFooterSection
        group1.GroupHeader = Me.labelsGroupHeaderSection
        group1.Name = "labelsGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1})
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
        Me.Width = New Telerik.Reporting.Drawing.Unit(10.82677173614502R, Telerik.Reporting.Drawing.UnitType.Inch)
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
    Friend WithEvents j_Analitika As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents j_Ime As Telerik.Reporting.TextBox
    Friend WithEvents j_PocetnoDolzi As Telerik.Reporting.TextBox
    Friend WithEvents j_PocetnoPobaruva As Telerik.Reporting.TextBox
    Friend WithEvents j_TekovnoDolzi As Telerik.Reporting.TextBox
    Friend WithEvents j_TekovnoPobaruva As Telerik.Reporting.TextBox
    Friend WithEvents j_VkupnoDolzi As Telerik.Reporting.TextBox
    Friend WithEvents J_Vkupno_Pobaruva As Telerik.Reporting.TextBox
    Friend WithEvents J_SaldoDolzi As Telerik.Reporting.TextBox
    Friend WithEvents J_SaldoPobaruva As Telerik.Reporting.TextBox
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents emrifirmes As Telerik.Reporting.TextBox
    Friend WithEvents txt_edb As Telerik.Reporting.TextBox
    Friend WithEvents j_EDB As Telerik.Reporting.TextBox
    Friend WithEvents j_Titulli As Telerik.Reporting.TextBox
    Friend WithEvents tdatumod As Telerik.Reporting.TextBox
    Friend WithEvents tdatumdo As Telerik.Reporting.TextBox
    Friend WithEvents J_Od As Telerik.Reporting.TextBox
    Friend WithEvents j_Do As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents j_Vkupno As Telerik.Reporting.TextBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
End Class
