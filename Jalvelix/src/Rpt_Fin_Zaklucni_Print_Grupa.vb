' Defines a landscape A4 Telerik report that lists one row per data record, with a code, a name
' and eight right-aligned amounts formatted with thousands separators and no decimals.
' InitializeComponent builds every section. It sets RptSQL as the data source but gives it no
' connection or query, so the caller must configure RptSQL before rendering. The single group has
' no grouping expression added, so its header repeats on every page and its footer totals all
' rows. The constructor then replaces the heading captions if the print-language setting asks for
' it.
Option Compare Text

Public Class Rpt_Fin_Zaklucni_Print_Grupa
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' The report's DataSource. Its rows must supply every Fields.Zakl_Print_List_* name bound
    ''' below.
    ''' </summary>
    Friend WithEvents RptSQL As Telerik.Reporting.SqlDataSource
    ''' <summary>
    ''' Printed on every page, so the column headings repeat after each page break.
    ''' </summary>
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' Each SUM box here sits at the same X offset as its detail column and totals the
    ''' Zakl_Print_List_* field over the group.
    ''' </summary>
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents textBox28 As Telerik.Reporting.TextBox
    Friend WithEvents textBox27 As Telerik.Reporting.TextBox
    Friend WithEvents textBox26 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' This label is right-aligned and ends at 24.67 cm, where the page-number box starts. The "/"
    ''' box and the page-count box follow at 25.44 cm and 25.68 cm, so the page header reads "label
    ''' n / m".
    ''' </summary>
    Friend WithEvents j_Strana As Telerik.Reporting.TextBox
    Friend WithEvents j_Grupa As Telerik.Reporting.TextBox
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
    ''' <summary>
    ''' Each heading's X offset matches its detail and footer column (for example 3.267 in for
    ''' opening debit). Move all three together.
    ''' </summary>
    Friend WithEvents j_P_D As Telerik.Reporting.TextBox
    Friend WithEvents j_P_P As Telerik.Reporting.TextBox
    Friend WithEvents j_T_D As Telerik.Reporting.TextBox
    Friend WithEvents j_t_p As Telerik.Reporting.TextBox
    Friend WithEvents j_v_d As Telerik.Reporting.TextBox
    Friend WithEvents j_v_p As Telerik.Reporting.TextBox
    Friend WithEvents j_s_d As Telerik.Reporting.TextBox
    Friend WithEvents j_s_P As Telerik.Reporting.TextBox
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    ''' <summary>
    ''' Shows the literal "EDB", as does txt_edb, until a caller assigns a value.
    ''' </summary>
    Friend WithEvents emrifirmes As Telerik.Reporting.TextBox
    Friend WithEvents txt_edb As Telerik.Reporting.TextBox
    Friend WithEvents j_Edb As Telerik.Reporting.TextBox
    Friend WithEvents j_Titulli As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Short-date format "{0:d}" takes effect only once a date is assigned. The initial value is a
    ''' single space.
    ''' </summary>
    Friend WithEvents tdatumod As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Like tdatumod, this shows a blank space until a date is assigned.
    ''' </summary>
    Friend WithEvents tdatumdo As Telerik.Reporting.TextBox
    Friend WithEvents j_Od As Telerik.Reporting.TextBox
    Friend WithEvents j_Do As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Has a bottom border only, so it draws a 21 cm rule across the lower edge of the totals row.
    ''' It is positioned in centimetres, while the totals around it are positioned in inches.
    ''' </summary>
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    ''' <summary>
    ''' This right-aligned caption spans 1.260 to 3.264 in, so it ends just before the first total
    ''' at 3.267 in.
    ''' </summary>
    Friend WithEvents j_Vkupno As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Although declared last, this box totals Vkup_Dolzi at 7.049 in, which puts it between the
    ''' current-credit and total-credit totals. The eight columns step about 0.945 in from 3.267 in,
    ''' so the last one ends at about 10.827 in, the report width.
    ''' </summary>
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.j_Vkupno = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.j_Grupa = New Telerik.Reporting.TextBox()
        Me.j_Ime = New Telerik.Reporting.TextBox()
        Me.j_P_D = New Telerik.Reporting.TextBox()
        Me.j_P_P = New Telerik.Reporting.TextBox()
        Me.j_T_D = New Telerik.Reporting.TextBox()
        Me.j_v_d = New Telerik.Reporting.TextBox()
        Me.j_v_p = New Telerik.Reporting.TextBox()
        Me.j_s_d = New Telerik.Reporting.TextBox()
        Me.j_s_P = New Telerik.Reporting.TextBox()
        Me.j_t_p = New Telerik.Reporting.TextBox()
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
        Me.labelsGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.26878657937049866R)
        Me.labelsGroupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1, Me.j_Vkupno, Me.TextBox11, Me.TextBox10, Me.TextBox9, Me.TextBox8, Me.TextBox6, Me.TextBox5, Me.TextBox4, Me.TextBox3})
        Me.labelsGroupFooterSection.Name = "labelsGroupFooterSection"
        Me.labelsGroupFooterSection.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.labelsGroupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.labelsGroupFooterSection.Style.Visible = True
        '
        'Panel1
        '
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.499691963195801R), Telerik.Reporting.Drawing.Unit.Cm(0.42353355884552R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.99989891052246R), Telerik.Reporting.Drawing.Unit.Cm(0.13830187916755676R))
        Me.Panel1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'j_Vkupno
        '
        Me.j_Vkupno.Format = "{0:N0}"
        Me.j_Vkupno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.2598425149917603R), Telerik.Reporting.Drawing.Unit.Inch(7.883707439759746E-05R))
        Me.j_Vkupno.Name = "j_Vkupno"
        Me.j_Vkupno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.0043890476226807R), Telerik.Reporting.Drawing.Unit.Inch(0.17492760717868805R))
        Me.j_Vkupno.Style.Font.Bold = True
        Me.j_Vkupno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.j_Vkupno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Vkupno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Vkupno.TextWrap = False
        Me.j_Vkupno.Value = "Вкупно  :"
        '
        'TextBox11
        '
        Me.TextBox11.Format = "{0:N0}"
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.2672672271728516R), Telerik.Reporting.Drawing.Unit.Inch(7.883707439759746E-05R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.944881021976471R), Telerik.Reporting.Drawing.Unit.Inch(0.17492760717868805R))
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.TextWrap = False
        Me.TextBox11.Value = "=SUM(Fields.Zakl_Print_List_Poc_Dolzi)"
        '
        'TextBox10
        '
        Me.TextBox10.Format = "{0:N0}"
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.215183734893799R), Telerik.Reporting.Drawing.Unit.Inch(7.883707439759746E-05R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9448818564414978R), Telerik.Reporting.Drawing.Unit.Inch(0.17488819360733032R))
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.TextWrap = False
        Me.TextBox10.Value = "=SUM(Fields.Zakl_Print_List_Poc_Pob)"
        '
        'TextBox9
        '
        Me.TextBox9.Format = "{0:N0}"
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.163100719451904R), Telerik.Reporting.Drawing.Unit.Inch(7.883707439759746E-05R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.944881021976471R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.TextWrap = False
        Me.TextBox9.Value = "=SUM(Fields.Zakl_Print_List_Tek_Dolzi)"
        '
        'TextBox8
        '
        Me.TextBox8.Format = "{0:N0}"
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.100600719451904R), Telerik.Reporting.Drawing.Unit.Inch(7.883707439759746E-05R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9448806047439575R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.TextWrap = False
        Me.TextBox8.Value = "=SUM(Fields.Zakl_Print_List_Tek_Pob)"
        '
        'TextBox6
        '
        Me.TextBox6.Format = "{0:N0}"
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.996433734893799R), Telerik.Reporting.Drawing.Unit.Inch(7.883707439759746E-05R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9448807835578918R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.TextWrap = False
        Me.TextBox6.Value = "=SUM(Fields.Zakl_Print_List_Vkup_Pob)"
        '
        'TextBox5
        '
        Me.TextBox5.Format = "{0:N0}"
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(8.933934211730957R), Telerik.Reporting.Drawing.Unit.Inch(7.883707439759746E-05R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9448791146278381R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.TextWrap = False
        Me.TextBox5.Value = "=SUM(Fields.Zakl_Print_List_Saldo_Dolzi)"
        '
        'TextBox4
        '
        Me.TextBox4.Format = "{0:N0}"
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(9.881850242614746R), Telerik.Reporting.Drawing.Unit.Inch(7.883707439759746E-05R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9448814392089844R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.TextWrap = False
        Me.TextBox4.Value = "=SUM(Fields.Zakl_Print_List_Saldo_Pob)"
        '
        'TextBox3
        '
        Me.TextBox3.Format = "{0:N0}"
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.048517227172852R), Telerik.Reporting.Drawing.Unit.Inch(7.883707439759746E-05R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9448808431625366R), Telerik.Reporting.Drawing.Unit.Inch(0.17492760717868805R))
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.TextWrap = False
        Me.TextBox3.Value = "=SUM(Fields.Zakl_Print_List_Vkup_Dolzi)"
        '
        'labelsGroupHeaderSection
        '
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.2649470865726471R)
        Me.labelsGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.j_Grupa, Me.j_Ime, Me.j_P_D, Me.j_P_P, Me.j_T_D, Me.j_v_d, Me.j_v_p, Me.j_s_d, Me.j_s_P, Me.j_t_p})
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        Me.labelsGroupHeaderSection.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.labelsGroupHeaderSection.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.labelsGroupHeaderSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'j_Grupa
        '
        Me.j_Grupa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.9365557313431054E-05R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.j_Grupa.Name = "j_Grupa"
        Me.j_Grupa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5905117988586426R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.j_Grupa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Grupa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Grupa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Grupa.Value = "Група"
        '
        'j_Ime
        '
        Me.j_Ime.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.5906299948692322R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.j_Ime.Name = "j_Ime"
        Me.j_Ime.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.6764273643493652R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.j_Ime.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Ime.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Ime.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Ime.Value = "Именување"
        '
        'j_P_D
        '
        Me.j_P_D.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.2671360969543457R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.j_P_D.Name = "j_P_D"
        Me.j_P_D.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9448808431625366R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.j_P_D.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_P_D.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_P_D.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_P_D.Value = "Почетно Должи"
        '
        'j_P_P
        '
        Me.j_P_P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.212095737457275R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.j_P_P.Name = "j_P_P"
        Me.j_P_P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9448816180229187R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.j_P_P.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_P_P.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_P_P.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_P_P.Value = "Почетно Побарува"
        '
        'j_T_D
        '
        Me.j_T_D.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.15705680847168R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.j_T_D.Name = "j_T_D"
        Me.j_T_D.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9448807835578918R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.j_T_D.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_T_D.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_T_D.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_T_D.Value = "Тековно Должи"
        '
        'j_v_d
        '
        Me.j_v_d.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.0469746589660645R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.j_v_d.Name = "j_v_d"
        Me.j_v_d.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9448808431625366R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.j_v_d.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_v_d.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_v_d.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_v_d.Value = "Вкупно Должи"
        '
        'j_v_p
        '
        Me.j_v_p.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.991933822631836R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.j_v_p.Name = "j_v_p"
        Me.j_v_p.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9448807835578918R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.j_v_p.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_v_p.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_v_p.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_v_p.Value = "Вкупно Побарува"
        '
        'j_s_d
        '
        Me.j_s_d.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(8.936893463134766R), Telerik.Reporting.Drawing.Unit.Inch(0.000118255615234375R))
        Me.j_s_d.Name = "j_s_d"
        Me.j_s_d.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9448807835578918R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.j_s_d.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_s_d.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_s_d.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_s_d.Value = "Салдо Должи"
        '
        'j_s_P
        '
        Me.j_s_P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(9.881852149963379R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.j_s_P.Name = "j_s_P"
        Me.j_s_P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9448807835578918R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.j_s_P.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_s_P.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_s_P.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_s_P.Value = "Салдо Побарува"
        '
        'j_t_p
        '
        Me.j_t_p.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.102015972137451R), Telerik.Reporting.Drawing.Unit.Inch(0.0R))
        Me.j_t_p.Name = "j_t_p"
        Me.j_t_p.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9448812007904053R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.j_t_p.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_t_p.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_t_p.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_t_p.Value = "Тековно Побарува"
        '
        'RptSQL
        '
        Me.RptSQL.Name = "RptSQL"
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Inch(0.15748031437397003R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.textBox28, Me.textBox27, Me.textBox26, Me.j_Strana})
        Me.pageHeader.Name = "pageHeader"
        '
        'textBox28
        '
        Me.textBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.437292098999023R), Telerik.Reporting.Drawing.Unit.Cm(-5.677342329590829E-08R))
        Me.textBox28.Name = "textBox28"
        Me.textBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25360050797462463R), Telerik.Reporting.Drawing.Unit.Cm(0.29999974370002747R))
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
        Me.textBox26.Value = "= PageNumber"
        '
        'j_Strana
        '
        Me.j_Strana.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.599998474121094R), Telerik.Reporting.Drawing.Unit.Cm(-5.677342329590829E-08R))
        Me.j_Strana.Name = "j_Strana"
        Me.j_Strana.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.069799900054932R), Telerik.Reporting.Drawing.Unit.Cm(0.2999996244907379R))
        Me.j_Strana.Style.Font.Name = "Tahoma"
        Me.j_Strana.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Strana.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Strana.Value = "Страна :"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.17492760717868805R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox17, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox24, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox23})
        Me.detail.Name = "detail"
        Me.detail.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.04343922808766365R), Telerik.Reporting.Drawing.Unit.Inch(3.941853719879873E-05R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5471118688583374R), Telerik.Reporting.Drawing.Unit.Inch(0.17488819360733032R))
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.TextWrap = False
        Me.TextBox17.Value = "=Fields.Zakl_Print_List_Grupa"
        '
        'TextBox19
        '
        Me.TextBox19.Format = "{0:N0}"
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.2671360969543457R), Telerik.Reporting.Drawing.Unit.Inch(0.0R))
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
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.212095737457275R), Telerik.Reporting.Drawing.Unit.Inch(0.0R))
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
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.15705680847168R), Telerik.Reporting.Drawing.Unit.Inch(3.963046765420586E-05R))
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
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.102015972137451R), Telerik.Reporting.Drawing.Unit.Inch(0.0R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9448806047439575R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.TextWrap = False
        Me.TextBox22.Value = "=Fields.Zakl_Print_List_Tek_Pob"
        '
        'TextBox24
        '
        Me.TextBox24.Format = "{0:N0}"
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.991933822631836R), Telerik.Reporting.Drawing.Unit.Inch(3.963046765420586E-05R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9448807835578918R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.TextWrap = False
        Me.TextBox24.Value = "=Fields.Zakl_Print_List_Vkup_Pob"
        '
        'TextBox29
        '
        Me.TextBox29.Format = "{0:N0}"
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(8.936893463134766R), Telerik.Reporting.Drawing.Unit.Inch(3.963046765420586E-05R))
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
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(9.881852149963379R), Telerik.Reporting.Drawing.Unit.Inch(3.963046765420586E-05R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9448814392089844R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.TextWrap = False
        Me.TextBox30.Value = "=Fields.Zakl_Print_List_Saldo_Pob"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.5906299948692322R), Telerik.Reporting.Drawing.Unit.Inch(0.0R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.676427125930786R), Telerik.Reporting.Drawing.Unit.Inch(0.17492760717868805R))
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.TextWrap = False
        Me.TextBox31.Value = "=Fields.Zakl_Print_List_Konto_emri"
        '
        'TextBox23
        '
        Me.TextBox23.Format = "{0:N0}"
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.046975135803223R), Telerik.Reporting.Drawing.Unit.Inch(3.963046765420586E-05R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9448808431625366R), Telerik.Reporting.Drawing.Unit.Inch(0.17492760717868805R))
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.TextWrap = False
        Me.TextBox23.Value = "=Fields.Zakl_Print_List_Vkup_Dolzi"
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
        Me.j_Titulli.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5083997845649719R))
        Me.j_Titulli.Name = "j_Titulli"
        Me.j_Titulli.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R))
        Me.j_Titulli.Style.Font.Bold = True
        Me.j_Titulli.Style.Font.Name = "Tahoma"
        Me.j_Titulli.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        Me.j_Titulli.Value = "ЗАКЛУЧЕН ЛИСТ"
        '
        'tdatumod
        '
        Me.tdatumod.Format = "{0:d}"
        Me.tdatumod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.72999382019043R), Telerik.Reporting.Drawing.Unit.Cm(0.0001998424413613975R))
        Me.tdatumod.Name = "tdatumod"
        Me.tdatumod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.367018699645996R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.tdatumod.Style.Font.Name = "Tahoma"
        Me.tdatumod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tdatumod.Value = " "
        '
        'tdatumdo
        '
        Me.tdatumdo.Format = "{0:d}"
        Me.tdatumdo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.900001525878906R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.tdatumdo.Name = "tdatumdo"
        Me.tdatumdo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.423673391342163R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.tdatumdo.Style.Font.Name = "Tahoma"
        Me.tdatumdo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tdatumdo.Value = " "
        '
        'j_Od
        '
        Me.j_Od.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.0001998424413613975R))
        Me.j_Od.Name = "j_Od"
        Me.j_Od.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4297938346862793R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.j_Od.Style.Font.Name = "Tahoma"
        Me.j_Od.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Od.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Od.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Od.Value = "ОД :"
        '
        'j_Do
        '
        Me.j_Do.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.097213745117188R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.j_Do.Name = "j_Do"
        Me.j_Do.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8025875091552734R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.j_Do.Style.Font.Name = "Tahoma"
        Me.j_Do.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Do.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Do.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Do.Value = "ДО:"
        '
        'Rpt_Fin_Zaklucni_Print_Grupa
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
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        StyleRule1.Style.Color = System.Drawing.Color.Black
        StyleRule1.Style.Font.Bold = True
        StyleRule1.Style.Font.Italic = False
        StyleRule1.Style.Font.Name = "Tahoma"
        StyleRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        StyleRule1.Style.Font.Strikeout = False
        StyleRule1.Style.Font.Underline = False
        StyleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption")})
        StyleRule2.Style.Color = System.Drawing.Color.Black
        StyleRule2.Style.Font.Name = "Tahoma"
        StyleRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        StyleRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        StyleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data")})
        StyleRule3.Style.Font.Name = "Tahoma"
        StyleRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        StyleRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        StyleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        StyleRule4.Style.Font.Name = "Tahoma"
        StyleRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        StyleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1, StyleRule2, StyleRule3, StyleRule4})
        Me.Width = Telerik.Reporting.Drawing.Unit.Inch(10.82677173614502R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    ''' <summary>
    ''' Builds the layout first, then applies any language override to the heading labels only.
    ''' Data-bound boxes and SUM expressions are left unchanged.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Select Case follows Option Compare Text, so any casing of "MKSQ" matches. Any other
        ' value keeps the Macedonian headings set in InitializeComponent. This must run after
        ' InitializeComponent, which would otherwise overwrite these labels.
        Select Case My.Settings.Prg_Print_Jazik
            Case "MKSQ"
                ' The _MKSQ_* values are defined outside this class. Each one replaces the literal
                ' caption that InitializeComponent gave the same box.
                j_Titulli.Value = _MKSQ_ZaklucenList
                j_Edb.Value = _MKSQ_EDB
                j_Od.Value = _MKSQ_DatumOD
                j_Do.Value = _MKSQ_DatumDO
                j_Titulli.Value = _MKSQ_ZaklucenList
                j_Ime.Value = _MKSQ_Ime2Line
                j_Strana.Value = _MKSQ_Strana
                j_P_D.Value = _MKSQ_PocetnoDolzi
                j_P_P.Value = _MKSQ_PocetnoPobaruva
                j_T_D.Value = _MKSQ_TekovnoDolzi
                j_t_p.Value = _MKSQ_TekovnoPobaruva
                j_v_d.Value = _MKSQ_VkupnoDolzi
                j_v_p.Value = _MKSQ_VkupnoPobaruva
                j_s_d.Value = _MKSQ_SaldoDolzi
                j_s_P.Value = _MKSQ_SaldoPobaruva
                j_Vkupno.Value = _MKSQ_VkupnoLine
                j_Grupa.Value = _MKSQ_Grupa2Line
        End Select

    End Sub
End Class
