' Builds a landscape Telerik report that lists delivery notes, bound to an SQL data source whose
' FinDok_Print_* columns fill one detail row per record. A single group with no grouping
' expression wraps all rows, giving a caption header and a totals footer that sums the three
' amount columns over the entire data set. The constructor runs InitializeComponent to lay out
' every band with Macedonian captions, then reads the print-language setting and may overwrite
' those captions with strings from Gjuhet_MKSQ. Column alignment depends on matching x positions
' across the header, detail and footer bands.
Option Compare Text

Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

''' <summary>
''' Landscape A4 list of delivery notes, with one row per note and grand totals at the end of the
''' list.
''' </summary>
Public Class Rpt_MAT_Ispratnica_Print
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' This is the report's data source. Every Fields.FinDok_Print_* expression reads from its
    ''' rows.
    ''' </summary>
    Friend WithEvents RptSQL As Telerik.Reporting.SqlDataSource
    ''' <summary>
    ''' Captions repeat on every page because this header has PrintOnEveryPage set. The group has no
    ''' grouping expression, so all rows fall into one group.
    ''' </summary>
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' Because there is one group, its SUM boxes total the whole data set. They sit at the same x
    ''' positions as the detail amount columns.
    ''' </summary>
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' Holds the "Страна :" label, then PageNumber, "/" and PageCount, placed left to right at
    ''' about 20.2, 24.67, 25.44 and 25.68 cm.
    ''' </summary>
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents textBox28 As Telerik.Reporting.TextBox
    Friend WithEvents textBox27 As Telerik.Reporting.TextBox
    Friend WithEvents textBox26 As Telerik.Reporting.TextBox
    Friend WithEvents j_Strana As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Troshoci As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Dobavuvacime As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Brfak As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Opis As Telerik.Reporting.TextBox
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents emrifirmes As Telerik.Reporting.TextBox
    Friend WithEvents txt_edb As Telerik.Reporting.TextBox
    Friend WithEvents j_Edb As Telerik.Reporting.TextBox
    Friend WithEvents j_Titulli As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Holds a single space, so the {0:d} format only takes effect once a date is assigned.
    ''' </summary>
    Friend WithEvents tdatumod As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Uses the same single-space placeholder and {0:d} format as tdatumod, sitting to the right of
    ''' the j_Do label.
    ''' </summary>
    Friend WithEvents tdatumdo As Telerik.Reporting.TextBox
    Friend WithEvents j_Od As Telerik.Reporting.TextBox
    Friend WithEvents j_Do As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Data As Telerik.Reporting.TextBox
    Friend WithEvents t_J_tipDok As Telerik.Reporting.TextBox
    Friend WithEvents t_J_brDok As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Dobavuvac As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Caption for the column at about 7.913 in, above TextBox16 in the detail band and TextBox31
    ''' in the footer; moving one of these needs the others moved too.
    ''' </summary>
    Friend WithEvents t_J_NabDDV As Telerik.Reporting.TextBox
    Friend WithEvents t_J_nabDDV2 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' TextBox15 shows the per-row ProdDDV5 amount with {0:N0}, rounded to a whole number with the
    ''' current culture's digit grouping; for example, 1234.6 prints as 1,235 under a comma-grouping
    ''' culture.
    ''' </summary>
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Label ends near 7.864 in, just left of the first SUM box at 7.913 in; in MKSQ mode its text
    ''' is replaced by _MKSQ_VkupnoLine.
    ''' </summary>
    Friend WithEvents t_J_Vkupno1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_NabVkup1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Caption above TextBox2, both at 6.535 in and about 1.378 in wide, between the description
    ''' and amount columns.
    ''' </summary>
    Friend WithEvents t_J_Komercialist As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.t_J_Vkupno1 = New Telerik.Reporting.TextBox()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.t_J_Troshoci = New Telerik.Reporting.TextBox()
        Me.t_J_Dobavuvacime = New Telerik.Reporting.TextBox()
        Me.t_J_Brfak = New Telerik.Reporting.TextBox()
        Me.t_J_Opis = New Telerik.Reporting.TextBox()
        Me.t_J_Data = New Telerik.Reporting.TextBox()
        Me.t_J_tipDok = New Telerik.Reporting.TextBox()
        Me.t_J_brDok = New Telerik.Reporting.TextBox()
        Me.t_J_Dobavuvac = New Telerik.Reporting.TextBox()
        Me.t_J_NabDDV = New Telerik.Reporting.TextBox()
        Me.t_J_nabDDV2 = New Telerik.Reporting.TextBox()
        Me.t_J_NabVkup1 = New Telerik.Reporting.TextBox()
        Me.RptSQL = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.textBox28 = New Telerik.Reporting.TextBox()
        Me.textBox27 = New Telerik.Reporting.TextBox()
        Me.textBox26 = New Telerik.Reporting.TextBox()
        Me.j_Strana = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.emrifirmes = New Telerik.Reporting.TextBox()
        Me.txt_edb = New Telerik.Reporting.TextBox()
        Me.j_Edb = New Telerik.Reporting.TextBox()
        Me.j_Titulli = New Telerik.Reporting.TextBox()
        Me.tdatumod = New Telerik.Reporting.TextBox()
        Me.tdatumdo = New Telerik.Reporting.TextBox()
        Me.j_Od = New Telerik.Reporting.TextBox()
        Me.j_Do = New Telerik.Reporting.TextBox()
        Me.t_J_Komercialist = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'labelsGroupFooterSection
        '
        Me.labelsGroupFooterSection.Height = Unit.Inch(0.19685043394565582R)
        Me.labelsGroupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.t_J_Vkupno1})
        Me.labelsGroupFooterSection.Name = "labelsGroupFooterSection"
        Me.labelsGroupFooterSection.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.labelsGroupFooterSection.Style.BorderStyle.Bottom = BorderType.[Double]
        Me.labelsGroupFooterSection.Style.BorderStyle.Top = BorderType.[Double]
        Me.labelsGroupFooterSection.Style.Visible = True
        '
        'TextBox31
        '
        Me.TextBox31.Format = "{0:N0}"
        Me.TextBox31.Location = New PointU(Unit.Inch(7.913387775421143R), Unit.Inch(7.883707439759746E-05R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New SizeU(Unit.Inch(0.9841721653938293R), Unit.Inch(0.1712733954191208R))
        Me.TextBox31.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox31.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox31.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox31.Value = "=SUM(Fields.FinDok_Print_ProdOsn)"
        '
        'TextBox32
        '
        Me.TextBox32.Format = "{0:N0}"
        Me.TextBox32.Location = New PointU(Unit.Inch(8.897639274597168R), Unit.Inch(7.883707439759746E-05R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New SizeU(Unit.Inch(0.9841727614402771R), Unit.Inch(0.1712733954191208R))
        Me.TextBox32.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox32.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox32.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox32.Value = "=SUM(Fields.FinDok_Print_ProdDDV5)"
        '
        'TextBox33
        '
        Me.TextBox33.Format = "{0:N0}"
        Me.TextBox33.Location = New PointU(Unit.Inch(9.881890296936035R), Unit.Inch(7.883707439759746E-05R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New SizeU(Unit.Inch(0.9840946793556213R), Unit.Inch(0.1712733954191208R))
        Me.TextBox33.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox33.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox33.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox33.Value = "=SUM(Fields.FinDok_Print_ProdVkup)"
        '
        't_J_Vkupno1
        '
        Me.t_J_Vkupno1.Format = "{0:N0}"
        Me.t_J_Vkupno1.Location = New PointU(Unit.Inch(6.732284069061279R), Unit.Inch(7.883707439759746E-05R))
        Me.t_J_Vkupno1.Name = "t_J_Vkupno1"
        Me.t_J_Vkupno1.Size = New SizeU(Unit.Inch(1.1319694519042969R), Unit.Inch(0.1712733954191208R))
        Me.t_J_Vkupno1.Style.Font.Size = Unit.Point(8.0R)
        Me.t_J_Vkupno1.Style.TextAlign = HorizontalAlign.Right
        Me.t_J_Vkupno1.Style.VerticalAlign = VerticalAlign.Middle
        Me.t_J_Vkupno1.Value = "Вкупно :"
        '
        'labelsGroupHeaderSection
        '
        Me.labelsGroupHeaderSection.Height = Unit.Inch(0.2649470865726471R)
        Me.labelsGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_J_Troshoci, Me.t_J_Dobavuvacime, Me.t_J_Brfak, Me.t_J_Opis, Me.t_J_Data, Me.t_J_tipDok, Me.t_J_brDok, Me.t_J_Dobavuvac, Me.t_J_NabDDV, Me.t_J_nabDDV2, Me.t_J_NabVkup1, Me.t_J_Komercialist})
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        Me.labelsGroupHeaderSection.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.labelsGroupHeaderSection.Style.BorderStyle.Bottom = BorderType.[Double]
        Me.labelsGroupHeaderSection.Style.BorderStyle.Top = BorderType.[Double]
        '
        't_J_Troshoci
        '
        Me.t_J_Troshoci.Location = New PointU(Unit.Inch(0.0R), Unit.Inch(7.867813110351562E-05R))
        Me.t_J_Troshoci.Name = "t_J_Troshoci"
        Me.t_J_Troshoci.Size = New SizeU(Unit.Inch(0.5118110179901123R), Unit.Inch(0.2580645978450775R))
        Me.t_J_Troshoci.Style.Font.Bold = True
        Me.t_J_Troshoci.Style.Font.Size = Unit.Point(8.0R)
        Me.t_J_Troshoci.Style.TextAlign = HorizontalAlign.Center
        Me.t_J_Troshoci.Style.VerticalAlign = VerticalAlign.Middle
        Me.t_J_Troshoci.Value = "Орг. Единица"
        '
        't_J_Dobavuvacime
        '
        Me.t_J_Dobavuvacime.Location = New PointU(Unit.Inch(2.634918451309204R), Unit.Inch(7.867813110351562E-05R))
        Me.t_J_Dobavuvacime.Name = "t_J_Dobavuvacime"
        Me.t_J_Dobavuvacime.Size = New SizeU(Unit.Inch(1.6171292066574097R), Unit.Inch(0.2580645978450775R))
        Me.t_J_Dobavuvacime.Style.Font.Bold = True
        Me.t_J_Dobavuvacime.Style.Font.Size = Unit.Point(7.0R)
        Me.t_J_Dobavuvacime.Style.TextAlign = HorizontalAlign.Center
        Me.t_J_Dobavuvacime.Style.VerticalAlign = VerticalAlign.Middle
        Me.t_J_Dobavuvacime.Value = "Име Купувач"
        '
        't_J_Brfak
        '
        Me.t_J_Brfak.Location = New PointU(Unit.Inch(4.252126693725586R), Unit.Inch(7.867813110351562E-05R))
        Me.t_J_Brfak.Name = "t_J_Brfak"
        Me.t_J_Brfak.Size = New SizeU(Unit.Inch(0.7874018549919128R), Unit.Inch(0.2580645978450775R))
        Me.t_J_Brfak.Style.Font.Bold = True
        Me.t_J_Brfak.Style.Font.Size = Unit.Point(7.0R)
        Me.t_J_Brfak.Style.TextAlign = HorizontalAlign.Center
        Me.t_J_Brfak.Style.VerticalAlign = VerticalAlign.Middle
        Me.t_J_Brfak.Value = "Испратница"
        '
        't_J_Opis
        '
        Me.t_J_Opis.Location = New PointU(Unit.Inch(5.039607524871826R), Unit.Inch(7.867813110351562E-05R))
        Me.t_J_Opis.Name = "t_J_Opis"
        Me.t_J_Opis.Size = New SizeU(Unit.Inch(1.4957472085952759R), Unit.Inch(0.2580645978450775R))
        Me.t_J_Opis.Style.Font.Bold = True
        Me.t_J_Opis.Style.Font.Size = Unit.Point(7.0R)
        Me.t_J_Opis.Style.TextAlign = HorizontalAlign.Center
        Me.t_J_Opis.Style.VerticalAlign = VerticalAlign.Middle
        Me.t_J_Opis.Value = "Опис"
        '
        't_J_Data
        '
        Me.t_J_Data.Location = New PointU(Unit.Inch(0.5118897557258606R), Unit.Inch(0.0R))
        Me.t_J_Data.Name = "t_J_Data"
        Me.t_J_Data.Size = New SizeU(Unit.Inch(0.5904725790023804R), Unit.Inch(0.2580645978450775R))
        Me.t_J_Data.Style.Font.Bold = True
        Me.t_J_Data.Style.Font.Size = Unit.Point(8.0R)
        Me.t_J_Data.Style.TextAlign = HorizontalAlign.Center
        Me.t_J_Data.Style.VerticalAlign = VerticalAlign.Middle
        Me.t_J_Data.Value = "Датум"
        '
        't_J_tipDok
        '
        Me.t_J_tipDok.Location = New PointU(Unit.Inch(1.1024411916732788R), Unit.Inch(0.0R))
        Me.t_J_tipDok.Name = "t_J_tipDok"
        Me.t_J_tipDok.Size = New SizeU(Unit.Inch(0.6298422813415527R), Unit.Inch(0.2580645978450775R))
        Me.t_J_tipDok.Style.Font.Bold = True
        Me.t_J_tipDok.Style.Font.Size = Unit.Point(8.0R)
        Me.t_J_tipDok.Style.TextAlign = HorizontalAlign.Center
        Me.t_J_tipDok.Style.VerticalAlign = VerticalAlign.Middle
        Me.t_J_tipDok.Value = "Тип Док"
        '
        't_J_brDok
        '
        Me.t_J_brDok.Location = New PointU(Unit.Inch(1.7323622703552246R), Unit.Inch(0.0R))
        Me.t_J_brDok.Name = "t_J_brDok"
        Me.t_J_brDok.Size = New SizeU(Unit.Inch(0.39370110630989075R), Unit.Inch(0.2580645978450775R))
        Me.t_J_brDok.Style.Font.Bold = True
        Me.t_J_brDok.Style.Font.Size = Unit.Point(7.5R)
        Me.t_J_brDok.Style.TextAlign = HorizontalAlign.Center
        Me.t_J_brDok.Style.VerticalAlign = VerticalAlign.Middle
        Me.t_J_brDok.Value = "Бр. Док."
        '
        't_J_Dobavuvac
        '
        Me.t_J_Dobavuvac.Location = New PointU(Unit.Inch(2.1261422634124756R), Unit.Inch(0.0R))
        Me.t_J_Dobavuvac.Name = "t_J_Dobavuvac"
        Me.t_J_Dobavuvac.Size = New SizeU(Unit.Inch(0.5086973905563354R), Unit.Inch(0.2580645978450775R))
        Me.t_J_Dobavuvac.Style.Font.Bold = True
        Me.t_J_Dobavuvac.Style.Font.Size = Unit.Point(8.0R)
        Me.t_J_Dobavuvac.Style.TextAlign = HorizontalAlign.Center
        Me.t_J_Dobavuvac.Style.VerticalAlign = VerticalAlign.Middle
        Me.t_J_Dobavuvac.Value = "Купувач"
        '
        't_J_NabDDV
        '
        Me.t_J_NabDDV.Location = New PointU(Unit.Inch(7.913546085357666R), Unit.Inch(7.867813110351562E-05R))
        Me.t_J_NabDDV.Name = "t_J_NabDDV"
        Me.t_J_NabDDV.Size = New SizeU(Unit.Inch(0.9840933084487915R), Unit.Inch(0.2580645978450775R))
        Me.t_J_NabDDV.Style.Font.Bold = True
        Me.t_J_NabDDV.Style.Font.Size = Unit.Point(7.0R)
        Me.t_J_NabDDV.Style.TextAlign = HorizontalAlign.Center
        Me.t_J_NabDDV.Style.VerticalAlign = VerticalAlign.Middle
        Me.t_J_NabDDV.Value = "Прод вред. без ДДВ"
        '
        't_J_nabDDV2
        '
        Me.t_J_nabDDV2.Location = New PointU(Unit.Inch(8.89771842956543R), Unit.Inch(7.867813110351562E-05R))
        Me.t_J_nabDDV2.Name = "t_J_nabDDV2"
        Me.t_J_nabDDV2.Size = New SizeU(Unit.Inch(0.9840933084487915R), Unit.Inch(0.2580645978450775R))
        Me.t_J_nabDDV2.Style.Font.Bold = True
        Me.t_J_nabDDV2.Style.Font.Size = Unit.Point(7.0R)
        Me.t_J_nabDDV2.Style.TextAlign = HorizontalAlign.Center
        Me.t_J_nabDDV2.Style.VerticalAlign = VerticalAlign.Middle
        Me.t_J_nabDDV2.Value = "ДДВ"
        '
        't_J_NabVkup1
        '
        Me.t_J_NabVkup1.Location = New PointU(Unit.Inch(9.881890296936035R), Unit.Inch(7.867813110351562E-05R))
        Me.t_J_NabVkup1.Name = "t_J_NabVkup1"
        Me.t_J_NabVkup1.Size = New SizeU(Unit.Inch(0.9840933084487915R), Unit.Inch(0.2580645978450775R))
        Me.t_J_NabVkup1.Style.Font.Bold = True
        Me.t_J_NabVkup1.Style.Font.Size = Unit.Point(7.0R)
        Me.t_J_NabVkup1.Style.TextAlign = HorizontalAlign.Center
        Me.t_J_NabVkup1.Style.VerticalAlign = VerticalAlign.Middle
        Me.t_J_NabVkup1.Value = "Вкупно"
        '
        'RptSQL
        '
        Me.RptSQL.Name = "RptSQL"
        '
        'pageHeader
        '
        Me.pageHeader.Height = Unit.Inch(0.11811023205518723R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.textBox28, Me.textBox27, Me.textBox26, Me.j_Strana})
        Me.pageHeader.Name = "pageHeader"
        '
        'textBox28
        '
        Me.textBox28.Location = New PointU(Unit.Cm(25.437292098999023R), Unit.Cm(-5.677342329590829E-08R))
        Me.textBox28.Name = "textBox28"
        Me.textBox28.Size = New SizeU(Unit.Cm(0.25360050797462463R), Unit.Cm(0.2999996244907379R))
        Me.textBox28.Style.Font.Name = "Tahoma"
        Me.textBox28.Style.Font.Size = Unit.Point(8.0R)
        Me.textBox28.Value = "/"
        '
        'textBox27
        '
        Me.textBox27.Location = New PointU(Unit.Cm(25.675416946411133R), Unit.Cm(-5.677342329590829E-08R))
        Me.textBox27.Name = "textBox27"
        Me.textBox27.Size = New SizeU(Unit.Cm(0.7617994546890259R), Unit.Cm(0.29999977350234985R))
        Me.textBox27.Style.Font.Name = "Tahoma"
        Me.textBox27.Style.Font.Size = Unit.Point(8.0R)
        Me.textBox27.Value = "= PageCount"
        '
        'textBox26
        '
        Me.textBox26.Location = New PointU(Unit.Cm(24.670000076293945R), Unit.Cm(-5.677342329590829E-08R))
        Me.textBox26.Name = "textBox26"
        Me.textBox26.Size = New SizeU(Unit.Cm(0.7617994546890259R), Unit.Cm(0.29999977350234985R))
        Me.textBox26.Style.Font.Name = "Tahoma"
        Me.textBox26.Style.Font.Size = Unit.Point(8.0R)
        Me.textBox26.Style.TextAlign = HorizontalAlign.Right
        Me.textBox26.Value = "= PageNumber"
        '
        'j_Strana
        '
        Me.j_Strana.Location = New PointU(Unit.Cm(20.19999885559082R), Unit.Cm(-5.677342329590829E-08R))
        Me.j_Strana.Name = "j_Strana"
        Me.j_Strana.Size = New SizeU(Unit.Cm(4.469799518585205R), Unit.Cm(0.2999996244907379R))
        Me.j_Strana.Style.Font.Name = "Tahoma"
        Me.j_Strana.Style.Font.Size = Unit.Point(8.0R)
        Me.j_Strana.Style.TextAlign = HorizontalAlign.Right
        Me.j_Strana.Value = "Страна :"
        '
        'detail
        '
        Me.detail.Height = Unit.Inch(0.1712733954191208R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.TextBox2})
        Me.detail.Name = "detail"
        Me.detail.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.detail.Style.BorderStyle.Bottom = BorderType.Dashed
        '
        'TextBox14
        '
        Me.TextBox14.Format = "{0:N0}"
        Me.TextBox14.Location = New PointU(Unit.Inch(9.881890296936035R), Unit.Inch(0.0R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New SizeU(Unit.Inch(0.984093964099884R), Unit.Inch(0.1712733954191208R))
        Me.TextBox14.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox14.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox14.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox14.Value = "=Fields.FinDok_Print_ProdVkup"
        '
        'TextBox15
        '
        Me.TextBox15.Format = "{0:N0}"
        Me.TextBox15.Location = New PointU(Unit.Inch(8.897639274597168R), Unit.Inch(0.0R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New SizeU(Unit.Inch(0.9841721653938293R), Unit.Inch(0.1712733954191208R))
        Me.TextBox15.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox15.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox15.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox15.Value = "=Fields.FinDok_Print_ProdDDV5"
        '
        'TextBox16
        '
        Me.TextBox16.Format = "{0:N0}"
        Me.TextBox16.Location = New PointU(Unit.Inch(7.9134674072265625R), Unit.Inch(0.0R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New SizeU(Unit.Inch(0.9840933680534363R), Unit.Inch(0.1712733954191208R))
        Me.TextBox16.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox16.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox16.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox16.Value = "=Fields.FinDok_Print_ProdOsn"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New PointU(Unit.Inch(2.1261422634124756R), Unit.Inch(0.0R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New SizeU(Unit.Inch(0.5086973905563354R), Unit.Inch(0.1712733954191208R))
        Me.TextBox17.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox17.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox17.Value = "=Fields.FinDok_Print_Dobavuvac "
        '
        'TextBox18
        '
        Me.TextBox18.Location = New PointU(Unit.Inch(1.7393337488174438R), Unit.Inch(0.0R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New SizeU(Unit.Inch(0.3867294490337372R), Unit.Inch(0.1712733954191208R))
        Me.TextBox18.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox18.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox18.Value = "=Fields.FinDok_Print_BrDok"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New PointU(Unit.Inch(1.1080188751220703R), Unit.Inch(0.0R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New SizeU(Unit.Inch(0.6242645382881165R), Unit.Inch(0.1712733954191208R))
        Me.TextBox19.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox19.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox19.Value = "=Fields.FinDok_Print_TipDok"
        '
        'TextBox20
        '
        Me.TextBox20.Format = "{0:d}"
        Me.TextBox20.Location = New PointU(Unit.Inch(0.5118897557258606R), Unit.Inch(0.0R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New SizeU(Unit.Inch(0.5904725193977356R), Unit.Inch(0.1712733954191208R))
        Me.TextBox20.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox20.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox20.Value = "=Fields.FinDok_Print_Datum "
        '
        'TextBox22
        '
        Me.TextBox22.Format = "{0:N0}"
        Me.TextBox22.Location = New PointU(Unit.Inch(5.040588855743408R), Unit.Inch(0.0R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New SizeU(Unit.Inch(1.4947656393051147R), Unit.Inch(0.1712733954191208R))
        Me.TextBox22.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox22.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox22.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox22.Value = "=Fields.FinDok_Print_Opis"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New PointU(Unit.Inch(4.253108501434326R), Unit.Inch(0.0R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New SizeU(Unit.Inch(0.7874018549919128R), Unit.Inch(0.1712733954191208R))
        Me.TextBox23.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox23.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox23.Value = "=Fields.FinDok_Print_BrFaktura"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New PointU(Unit.Inch(2.634918451309204R), Unit.Inch(0.0R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New SizeU(Unit.Inch(1.6181108951568604R), Unit.Inch(0.1712733954191208R))
        Me.TextBox24.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox24.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox24.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox24.Value = "=Fields.FinDok_Print_ImeDobavuvac "
        '
        'TextBox25
        '
        Me.TextBox25.Location = New PointU(Unit.Inch(0.0R), Unit.Inch(0.0R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New SizeU(Unit.Inch(0.5118110179901123R), Unit.Inch(0.1712733954191208R))
        Me.TextBox25.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox25.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox25.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox25.Value = "=Fields.FinDok_Print_OE"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Unit.Inch(0.5086613893508911R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.emrifirmes, Me.txt_edb, Me.j_Edb, Me.j_Titulli, Me.tdatumod, Me.tdatumdo, Me.j_Od, Me.j_Do})
        Me.reportHeader.Name = "reportHeader"
        Me.reportHeader.Style.BackgroundColor = System.Drawing.Color.Empty
        '
        'emrifirmes
        '
        Me.emrifirmes.Location = New PointU(Unit.Cm(0.11033564060926437R), Unit.Cm(0.0001998424413613975R))
        Me.emrifirmes.Name = "emrifirmes"
        Me.emrifirmes.Size = New SizeU(Unit.Cm(12.446000099182129R), Unit.Cm(0.5080001354217529R))
        Me.emrifirmes.Style.Font.Bold = True
        Me.emrifirmes.Style.Font.Name = "Tahoma"
        Me.emrifirmes.Style.Font.Size = Unit.Point(12.0R)
        Me.emrifirmes.Value = "EDB"
        '
        'txt_edb
        '
        Me.txt_edb.Location = New PointU(Unit.Cm(2.6000001430511475R), Unit.Cm(0.5084001421928406R))
        Me.txt_edb.Name = "txt_edb"
        Me.txt_edb.Size = New SizeU(Unit.Cm(5.3000006675720215R), Unit.Cm(0.3915998637676239R))
        Me.txt_edb.Style.Font.Name = "Tahoma"
        Me.txt_edb.Style.Font.Size = Unit.Point(8.0R)
        Me.txt_edb.Style.VerticalAlign = VerticalAlign.Middle
        Me.txt_edb.Value = "EDB"
        '
        'j_Edb
        '
        Me.j_Edb.Location = New PointU(Unit.Cm(0.1922917664051056R), Unit.Cm(0.5084001421928406R))
        Me.j_Edb.Name = "j_Edb"
        Me.j_Edb.Size = New SizeU(Unit.Cm(2.3999996185302734R), Unit.Cm(0.3915998637676239R))
        Me.j_Edb.Style.Font.Name = "Tahoma"
        Me.j_Edb.Style.Font.Size = Unit.Point(8.0R)
        Me.j_Edb.Style.TextAlign = HorizontalAlign.Right
        Me.j_Edb.Style.VerticalAlign = VerticalAlign.Middle
        Me.j_Edb.Value = "ЕДБ :"
        '
        'j_Titulli
        '
        Me.j_Titulli.Location = New PointU(Unit.Cm(8.199999809265137R), Unit.Cm(0.5084006786346436R))
        Me.j_Titulli.Name = "j_Titulli"
        Me.j_Titulli.Size = New SizeU(Unit.Cm(12.999801635742188R), Unit.Cm(0.5999999046325684R))
        Me.j_Titulli.Style.Font.Bold = True
        Me.j_Titulli.Style.Font.Name = "Tahoma"
        Me.j_Titulli.Style.Font.Size = Unit.Point(12.0R)
        Me.j_Titulli.Style.TextAlign = HorizontalAlign.Center
        Me.j_Titulli.Style.VerticalAlign = VerticalAlign.Middle
        Me.j_Titulli.Value = "Листа на Испратници"
        '
        'tdatumod
        '
        Me.tdatumod.Format = "{0:d}"
        Me.tdatumod.Location = New PointU(Unit.Cm(18.832782745361328R), Unit.Cm(0.0001998424413613975R))
        Me.tdatumod.Name = "tdatumod"
        Me.tdatumod.Size = New SizeU(Unit.Cm(2.367018699645996R), Unit.Cm(0.5080004930496216R))
        Me.tdatumod.Style.Font.Name = "Tahoma"
        Me.tdatumod.Style.VerticalAlign = VerticalAlign.Middle
        Me.tdatumod.Value = " "
        '
        'tdatumdo
        '
        Me.tdatumdo.Format = "{0:d}"
        Me.tdatumdo.Location = New PointU(Unit.Cm(24.5R), Unit.Cm(0.0R))
        Me.tdatumdo.Name = "tdatumdo"
        Me.tdatumdo.Size = New SizeU(Unit.Cm(2.423673391342163R), Unit.Cm(0.5080004930496216R))
        Me.tdatumdo.Style.Font.Name = "Tahoma"
        Me.tdatumdo.Style.VerticalAlign = VerticalAlign.Middle
        Me.tdatumdo.Value = " "
        '
        'j_Od
        '
        Me.j_Od.Location = New PointU(Unit.Cm(15.300000190734863R), Unit.Cm(0.0001998424413613975R))
        Me.j_Od.Name = "j_Od"
        Me.j_Od.Size = New SizeU(Unit.Cm(3.4327826499938965R), Unit.Cm(0.5080004930496216R))
        Me.j_Od.Style.Font.Name = "Tahoma"
        Me.j_Od.Style.Font.Size = Unit.Point(8.0R)
        Me.j_Od.Style.TextAlign = HorizontalAlign.Right
        Me.j_Od.Style.VerticalAlign = VerticalAlign.Middle
        Me.j_Od.Value = "ОД :"
        '
        'j_Do
        '
        Me.j_Do.Location = New PointU(Unit.Cm(21.200000762939453R), Unit.Cm(0.0R))
        Me.j_Do.Name = "j_Do"
        Me.j_Do.Size = New SizeU(Unit.Cm(3.1999995708465576R), Unit.Cm(0.5080004930496216R))
        Me.j_Do.Style.Font.Name = "Tahoma"
        Me.j_Do.Style.Font.Size = Unit.Point(8.0R)
        Me.j_Do.Style.TextAlign = HorizontalAlign.Right
        Me.j_Do.Style.VerticalAlign = VerticalAlign.Middle
        Me.j_Do.Value = "ДО:"
        '
        't_J_Komercialist
        '
        Me.t_J_Komercialist.Location = New PointU(Unit.Inch(6.535433292388916R), Unit.Inch(0.0R))
        Me.t_J_Komercialist.Name = "t_J_Komercialist"
        Me.t_J_Komercialist.Size = New SizeU(Unit.Inch(1.378033995628357R), Unit.Inch(0.2580645978450775R))
        Me.t_J_Komercialist.Style.Font.Bold = True
        Me.t_J_Komercialist.Style.Font.Size = Unit.Point(7.0R)
        Me.t_J_Komercialist.Style.TextAlign = HorizontalAlign.Center
        Me.t_J_Komercialist.Style.VerticalAlign = VerticalAlign.Middle
        Me.t_J_Komercialist.Value = "Комерциалист"
        '
        'TextBox2
        '
        Me.TextBox2.Format = "{0:N0}"
        Me.TextBox2.Location = New PointU(Unit.Inch(6.535433292388916R), Unit.Inch(0.0R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New SizeU(Unit.Inch(1.3779550790786743R), Unit.Inch(0.1712733954191208R))
        Me.TextBox2.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox2.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox2.Value = "=Fields.FinDok_Print_Komercialist"
        '
        'Rpt_MAT_Ispratnica_Print
        '
        Me.DataSource = Me.RptSQL
        Group1.GroupFooter = Me.labelsGroupFooterSection
        Group1.GroupHeader = Me.labelsGroupHeaderSection
        Group1.Name = "labelsGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.pageHeader, Me.reportHeader, Me.detail})
        Me.Name = "Rpt_Mat_Kalkulacii_Stavki"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New MarginsU(Unit.Mm(10.0R), Unit.Mm(10.0R), Unit.Mm(10.0R), Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        StyleRule1.Style.Color = System.Drawing.Color.Black
        StyleRule1.Style.Font.Bold = True
        StyleRule1.Style.Font.Italic = False
        StyleRule1.Style.Font.Name = "Tahoma"
        StyleRule1.Style.Font.Size = Unit.Point(18.0R)
        StyleRule1.Style.Font.Strikeout = False
        StyleRule1.Style.Font.Underline = False
        StyleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption")})
        StyleRule2.Style.Color = System.Drawing.Color.Black
        StyleRule2.Style.Font.Name = "Tahoma"
        StyleRule2.Style.Font.Size = Unit.Point(10.0R)
        StyleRule2.Style.VerticalAlign = VerticalAlign.Middle
        StyleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data")})
        StyleRule3.Style.Font.Name = "Tahoma"
        StyleRule3.Style.Font.Size = Unit.Point(9.0R)
        StyleRule3.Style.VerticalAlign = VerticalAlign.Middle
        StyleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        StyleRule4.Style.Font.Name = "Tahoma"
        StyleRule4.Style.Font.Size = Unit.Point(8.0R)
        StyleRule4.Style.VerticalAlign = VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1, StyleRule2, StyleRule3, StyleRule4})
        Me.Width = Unit.Inch(10.905512809753418R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    'Required by the Telerik Reporting designer
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Dim _PrgJazik As String = My.Settings.Prg_Print_Jazik
        ' This must run after InitializeComponent, which sets the Macedonian captions first.
        ' Option Compare Text makes the match case-insensitive. Any other value, including an
        ' empty setting, keeps the Macedonian captions.
        Select Case _PrgJazik

            Case "MKSQ"

                ' Each assignment overwrites a caption that InitializeComponent has already set.
                ' Field expressions, formats and the page-number boxes are left untouched, so only
                ' the label text changes.
                j_Edb.Value = Gjuhet_MKSQ._MKSQ_EDB
                j_Od.Value = Gjuhet_MKSQ._MKSQ_DatumOD
                j_Do.Value = Gjuhet_MKSQ._MKSQ_DatumDO
                j_Strana.Value = Gjuhet_MKSQ._MKSQ_Strana
                j_Titulli.Value = Gjuhet_MKSQ._MKSQ_IspratniciListi
                t_J_Troshoci.Value = Gjuhet_MKSQ._MKSQ_Org_Ed2Line
                t_J_Data.Value = Gjuhet_MKSQ._MKSQ_Data2Line
                t_J_tipDok.Value = Gjuhet_MKSQ._MKSQ_TipDok2Line
                t_J_brDok.Value = Gjuhet_MKSQ._MKSQ_Brdok
                t_J_Dobavuvac.Value = Gjuhet_MKSQ._MKSQ_Kupuvac2L
                ' In this mode the buyer and buyer-name columns share one caption.
                t_J_Dobavuvacime.Value = Gjuhet_MKSQ._MKSQ_Kupuvac2L
                t_J_Komercialist.Value = Gjuhet_MKSQ._MKSQ_komercialist2L
                t_J_Opis.Value = Gjuhet_MKSQ._MKSQ_Opis2Line
                t_J_Brfak.Value = Gjuhet_MKSQ._MKSQ_BrIsp2L
                t_J_NabDDV.Value = Gjuhet_MKSQ._MKSQ_ProdVredbezDDV
                t_J_nabDDV2.Value = Gjuhet_MKSQ._MKSQ_ProdDDV2L
                t_J_NabVkup1.Value = Gjuhet_MKSQ._MKSQ_ProdVkup2L
                t_J_Vkupno1.Value = Gjuhet_MKSQ._MKSQ_VkupnoLine
        End Select

    End Sub
End Class
