' Prints outgoing invoices as a Telerik report: a header with company fields and column labels,
' one detail row per record from RptSQL, and totals in the report footer. RptSQL reads its query
' from the class resources, and every detail and footer box pulls its value from a Fields
' expression evaluated against that query's columns. The constructor must run InitializeComponent
' before it retitles the labels, because that call creates the boxes. Label text then comes either
' from the designer or, under the MKSQ print-language setting, from Gjuhet_MKSQ.
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
''' <summary>
''' Outgoing-invoice report: a company header, one row per invoice, and column totals in the report
''' footer.
''' </summary>
Public Class Rpt_Mat_Izlezni_Fakturi_Print_Browse
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' InitializeComponent runs first because the Select Case writes into boxes it creates;
    ''' assigning before it would throw a NullReferenceException on j_titulli.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Dim get_Gjuha As String = My.Settings.Prg_Print_Jazik

        ' Under Option Compare Text this match ignores case. Any other setting value keeps the
        ' designer's labels.
        Select Case get_Gjuha
            Case Is = "MKSQ"
                j_titulli.Value = Gjuhet_MKSQ._MKSQ_IzlezniFakturi
                j_edb.Value = Gjuhet_MKSQ._MKSQ_EDB
                j_od.Value = Gjuhet_MKSQ._MKSQ_DatumOD
                j_Do.Value = Gjuhet_MKSQ._MKSQ_DatumDO
                j_Vkupno.Value = Gjuhet_MKSQ._MKSQ_VkupnoLine
                j_strana.Value = Gjuhet_MKSQ._MKSQ_Strana
                j_Mesto.Value = Gjuhet_MKSQ._MKSQ_Mesto

                ' J_Datum and j_datum2 get the same text, and so do j_Br2 and J_brDok, so those
                ' column pairs carry identical headings under MKSQ.
                j_OegEd.Value = Gjuhet_MKSQ._MKSQ_Org_Ed2Line
                J_Datum.Value = Gjuhet_MKSQ._MKSQ_Data2Line
                j_Rok.Value = Gjuhet_MKSQ._MKSQ_Rok
                j_datum2.Value = Gjuhet_MKSQ._MKSQ_Data2Line
                j_Br2.Value = Gjuhet_MKSQ._MKSQ_BrNaNalog2Line
                J_brDok.Value = Gjuhet_MKSQ._MKSQ_BrNaNalog2Line
                j_Kupuvac.Value = Gjuhet_MKSQ._MKSQ_Kupuvac
                j_Ime.Value = Gjuhet_MKSQ._MKSQ_Ime2Line
                j_prodVred.Value = Gjuhet_MKSQ._MKSQ_ProdVred
                j_prodVredBezDDV.Value = Gjuhet_MKSQ._MKSQ_ProdVredbezDDV
                j_DDV5.Value = Gjuhet_MKSQ._MKSQ_DDV5Posto
                j_DDV118.Value = Gjuhet_MKSQ._MKSQ_DDV18Posto
                ' j_deponent and j_Ziro have no MKSQ case, so they keep their designer text under
                ' every setting.
                j_Usluga.Value = Gjuhet_MKSQ._MKSQ_Usluga

        End Select
    End Sub

    ''' <summary>
    ''' Each detail row ends with a dashed bottom border, which separates the invoices on the page.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents PageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    ''' <summary>
    ''' Page-header label; together with textBox26, textBox28 and textBox27 it prints as "PageNumber
    ''' / PageCount", e.g. 2 / 5.
    ''' </summary>
    Friend WithEvents j_strana As Telerik.Reporting.TextBox
    Friend WithEvents textBox26 As Telerik.Reporting.TextBox
    Friend WithEvents textBox27 As Telerik.Reporting.TextBox
    Friend WithEvents textBox28 As Telerik.Reporting.TextBox
    Friend WithEvents j_Do As Telerik.Reporting.TextBox
    ''' <summary>
    ''' This box and txt_Datum_Od use the {0:d} short-date format but start as " ", so they print
    ''' blank until given a value.
    ''' </summary>
    Friend WithEvents txt_datumDo As Telerik.Reporting.TextBox
    Friend WithEvents txt_Datum_Od As Telerik.Reporting.TextBox
    Friend WithEvents j_od As Telerik.Reporting.TextBox
    Friend WithEvents j_titulli As Telerik.Reporting.TextBox
    Friend WithEvents j_deponent As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Each txt_ box here and below starts as a single space, so the header shows empty company
    ''' fields until they are set.
    ''' </summary>
    Friend WithEvents txt_banka As Telerik.Reporting.TextBox
    Friend WithEvents j_edb As Telerik.Reporting.TextBox
    Friend WithEvents txt_edb As Telerik.Reporting.TextBox
    Friend WithEvents j_Ziro As Telerik.Reporting.TextBox
    Friend WithEvents txt_Zsmetka As Telerik.Reporting.TextBox
    Friend WithEvents j_Mesto As Telerik.Reporting.TextBox
    Friend WithEvents txt_Mesto As Telerik.Reporting.TextBox
    Friend WithEvents txt_EmriFirme As Telerik.Reporting.TextBox
    ''' <summary>
    ''' No image is set in InitializeComponent; Stretch sizing scales any assigned image to the box,
    ''' ignoring its aspect ratio.
    ''' </summary>
    Friend WithEvents pictureBox1 As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' Its ConnectionString is empty in InitializeComponent, so it must be assigned before the
    ''' report can fetch rows.
    ''' </summary>
    Friend WithEvents RptSQL As Telerik.Reporting.SqlDataSource
    ''' <summary>
    ''' Each detail box evaluates one Fields expression per row; the two dates drop their time part
    ''' via .Date before {0:d} formats them.
    ''' </summary>
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Shows VkupIznos + UslugaIznos for each invoice, e.g. 1000 + 200 prints 1200.
    ''' </summary>
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Prints VkupIznos + UslugaIznos with {0:N0}, so 1000 + 200.6 shows 1,201, rounded to no
    ''' decimals.
    ''' </summary>
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The bracketed field name passes the whole ProdVred5 + ProdVred18 sum to the data source as
    ''' one column name, e.g. 800 + 150 prints 950.
    ''' </summary>
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Each column label here shares its X position and width with the detail box under it, so a
    ''' column is moved or resized in both places.
    ''' </summary>
    Friend WithEvents j_OegEd As Telerik.Reporting.TextBox
    Friend WithEvents J_Datum As Telerik.Reporting.TextBox
    Friend WithEvents j_Rok As Telerik.Reporting.TextBox
    Friend WithEvents j_datum2 As Telerik.Reporting.TextBox
    Friend WithEvents j_Br2 As Telerik.Reporting.TextBox
    Friend WithEvents j_Kupuvac As Telerik.Reporting.TextBox
    Friend WithEvents j_Ime As Telerik.Reporting.TextBox
    Friend WithEvents j_prodVred As Telerik.Reporting.TextBox
    Friend WithEvents j_prodVredBezDDV As Telerik.Reporting.TextBox
    Friend WithEvents j_DDV5 As Telerik.Reporting.TextBox
    Friend WithEvents j_Usluga As Telerik.Reporting.TextBox
    ''' <summary>
    ''' An empty box with only a double bottom border, drawn across the full 7.09-inch width as a
    ''' rule above the column labels.
    ''' </summary>
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    ''' <summary>
    ''' Footer caption; the sum boxes after it sit under their detail columns, with slightly
    ''' adjusted X positions and widths.
    ''' </summary>
    Friend WithEvents j_Vkupno As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Sums the same expression as the per-row sale value, so the two must change together or the
    ''' total stops matching the rows.
    ''' </summary>
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Each footer Sum repeats its detail box's expression, so TextBox1 must match TextBox29,
    ''' TextBox69 TextBox30, TextBox68 TextBox31, and TextBox67 TextBox33.
    ''' </summary>
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents J_brDok As Telerik.Reporting.TextBox
    Friend WithEvents j_DDV118 As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rpt_Mat_Izlezni_Fakturi_Print_Browse))
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.j_strana = New Telerik.Reporting.TextBox()
        Me.textBox26 = New Telerik.Reporting.TextBox()
        Me.textBox27 = New Telerik.Reporting.TextBox()
        Me.textBox28 = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.j_Do = New Telerik.Reporting.TextBox()
        Me.txt_datumDo = New Telerik.Reporting.TextBox()
        Me.txt_Datum_Od = New Telerik.Reporting.TextBox()
        Me.j_od = New Telerik.Reporting.TextBox()
        Me.j_titulli = New Telerik.Reporting.TextBox()
        Me.j_deponent = New Telerik.Reporting.TextBox()
        Me.txt_banka = New Telerik.Reporting.TextBox()
        Me.j_edb = New Telerik.Reporting.TextBox()
        Me.txt_edb = New Telerik.Reporting.TextBox()
        Me.j_Ziro = New Telerik.Reporting.TextBox()
        Me.txt_Zsmetka = New Telerik.Reporting.TextBox()
        Me.j_Mesto = New Telerik.Reporting.TextBox()
        Me.txt_Mesto = New Telerik.Reporting.TextBox()
        Me.txt_EmriFirme = New Telerik.Reporting.TextBox()
        Me.pictureBox1 = New Telerik.Reporting.PictureBox()
        Me.j_OegEd = New Telerik.Reporting.TextBox()
        Me.J_Datum = New Telerik.Reporting.TextBox()
        Me.j_Rok = New Telerik.Reporting.TextBox()
        Me.j_datum2 = New Telerik.Reporting.TextBox()
        Me.j_Br2 = New Telerik.Reporting.TextBox()
        Me.j_Kupuvac = New Telerik.Reporting.TextBox()
        Me.j_Ime = New Telerik.Reporting.TextBox()
        Me.j_prodVred = New Telerik.Reporting.TextBox()
        Me.j_prodVredBezDDV = New Telerik.Reporting.TextBox()
        Me.j_DDV5 = New Telerik.Reporting.TextBox()
        Me.j_Usluga = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.J_brDok = New Telerik.Reporting.TextBox()
        Me.j_DDV118 = New Telerik.Reporting.TextBox()
        Me.RptSQL = New Telerik.Reporting.SqlDataSource()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.j_Vkupno = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.1653544157743454R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox23, Me.TextBox24, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox33})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.000039418537198798731R), Telerik.Reporting.Drawing.Unit.Inch(0.00003941853719879873R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.38315504789352417R), Telerik.Reporting.Drawing.Unit.Inch(0.15744082629680634R))
        Me.TextBox15.Style.Font.Name = "Tahoma"
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(8)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.TextWrap = False
        Me.TextBox15.Value = "= Fields.Mat_FinDok_Out_ProdMesto"
        '
        'TextBox16
        '
        Me.TextBox16.Format = "{0:d}"
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.3832731246948242R), Telerik.Reporting.Drawing.Unit.Inch(0.000039418537198798731R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.3831551671028137R), Telerik.Reporting.Drawing.Unit.Inch(0.15744082629680634R))
        Me.TextBox16.Style.Font.Name = "Tahoma"
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(8)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.TextWrap = False
        Me.TextBox16.Value = "= Fields.Mat_FinDok_Out_DataDok.Date.Date"
        '
        'TextBox17
        '
        Me.TextBox17.Format = "{0}"
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.7665071487426758R), Telerik.Reporting.Drawing.Unit.Inch(0.000039418537198798731R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.25941136479377747R), Telerik.Reporting.Drawing.Unit.Inch(0.15744082629680634R))
        Me.TextBox17.Style.Font.Name = "Tahoma"
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(8)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.TextWrap = False
        Me.TextBox17.Value = "= Fields.Mat_FinDok_Out_Dena"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.44642174243927R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.31496065855026245R), Telerik.Reporting.Drawing.Unit.Inch(0.15748023986816406R))
        Me.TextBox18.Style.Font.Name = "Tahoma"
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(8)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.TextWrap = False
        Me.TextBox18.Value = "= Fields.Mat_FinDok_Out_BrDok"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.1551618576049805R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4723621904850006R), Telerik.Reporting.Drawing.Unit.Inch(0.15748023986816406R))
        Me.TextBox19.Style.Font.Name = "Tahoma"
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(8)
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.TextWrap = False
        Me.TextBox19.Value = "= Fields.Mat_FinDok_Out_Kupuvac"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.6276028156280518R), Telerik.Reporting.Drawing.Unit.Inch(0.0078741712495684624R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.653464913368225R), Telerik.Reporting.Drawing.Unit.Inch(0.14960606396198273R))
        Me.TextBox20.Style.Font.Name = "Tahoma"
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(8)
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.TextWrap = False
        Me.TextBox20.Value = "= Fields.Anal_Emri"
        '
        'TextBox21
        '
        Me.TextBox21.Format = "{0:d}"
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.0289533138275146R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4173896312713623R), Telerik.Reporting.Drawing.Unit.Inch(0.15748023986816406R))
        Me.TextBox21.Style.Font.Name = "Tahoma"
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(8)
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.TextWrap = False
        Me.TextBox21.Value = "= Fields.Mat_FinDok_Out_DataDO.Date.Date"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.7614612579345703R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.3936217725276947R), Telerik.Reporting.Drawing.Unit.Inch(0.15748023986816406R))
        Me.TextBox23.Style.Font.Name = "Tahoma"
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(8)
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.TextWrap = False
        Me.TextBox23.Value = "= Fields.Mat_FinDok_Out_BrFakt"
        '
        'TextBox24
        '
        Me.TextBox24.Format = "{0:N0}"
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.281147003173828R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5947151184082031R), Telerik.Reporting.Drawing.Unit.Inch(0.15748023986816406R))
        Me.TextBox24.Style.Font.Name = "Tahoma"
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(8)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.TextWrap = False
        Me.TextBox24.Value = "= Fields.Mat_FinDok_Out_VkupIznos + Fields.Mat_FinDok_Out_UslugaIznos"
        '
        'TextBox29
        '
        Me.TextBox29.Format = "{0:N0}"
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.875940799713135R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5947151184082031R), Telerik.Reporting.Drawing.Unit.Inch(0.15748023986816406R))
        Me.TextBox29.Style.Font.Name = "Tahoma"
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(8)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.TextWrap = False
        Me.TextBox29.Value = "= Fields.[mat_findok_out.Mat_FinDok_Out_ProdVred5 + mat_findok_out.Mat_FinDok_Out" &
    "_ProdVred18]"
        '
        'TextBox30
        '
        Me.TextBox30.Format = "{0:N0}"
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.4707350730896R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5158926844596863R), Telerik.Reporting.Drawing.Unit.Inch(0.157479926943779R))
        Me.TextBox30.Style.Font.Name = "Tahoma"
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(8)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.TextWrap = False
        Me.TextBox30.Value = "= Fields.Mat_FinDok_Out_DDV5"
        '
        'TextBox31
        '
        Me.TextBox31.Format = "{0:N0}"
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.986706256866455R), Telerik.Reporting.Drawing.Unit.Inch(0.00003941853719879873R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5158926844596863R), Telerik.Reporting.Drawing.Unit.Inch(0.15744049847126007R))
        Me.TextBox31.Style.Font.Name = "Tahoma"
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(8)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.TextWrap = False
        Me.TextBox31.Value = "= Fields.Mat_FinDok_Out_DDV18"
        '
        'TextBox33
        '
        Me.TextBox33.Format = "{0:N0}"
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.531351566314697R), Telerik.Reporting.Drawing.Unit.Inch(0.003937085624784231R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5552622675895691R), Telerik.Reporting.Drawing.Unit.Inch(0.15354283154010773R))
        Me.TextBox33.Style.Font.Name = "Tahoma"
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(8)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.TextWrap = False
        Me.TextBox33.Value = "= Fields.Mat_FinDok_Out_UslugaIznos"
        '
        'PageHeaderSection1
        '
        Me.PageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.20000019669532776R)
        Me.PageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.j_strana, Me.textBox26, Me.textBox27, Me.textBox28})
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        '
        'j_strana
        '
        Me.j_strana.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.j_strana.Name = "j_strana"
        Me.j_strana.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4325811862945557R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.j_strana.Style.Font.Name = "Tahoma"
        Me.j_strana.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.j_strana.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_strana.Value = "Страна :"
        '
        'textBox26
        '
        Me.textBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.232784271240234R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox26.Name = "textBox26"
        Me.textBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.textBox26.Style.Font.Name = "Tahoma"
        Me.textBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.textBox26.Value = "= PageNumber"
        '
        'textBox27
        '
        Me.textBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.23819923400879R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox27.Name = "textBox27"
        Me.textBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.textBox27.Style.Font.Name = "Tahoma"
        Me.textBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.textBox27.Value = "= PageCount"
        '
        'textBox28
        '
        Me.textBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.00007438659668R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.textBox28.Name = "textBox28"
        Me.textBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25360050797462463R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.textBox28.Style.Font.Name = "Tahoma"
        Me.textBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.textBox28.Value = "/"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(1.3502756357192993R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.j_Do, Me.txt_datumDo, Me.txt_Datum_Od, Me.j_od, Me.j_titulli, Me.j_deponent, Me.txt_banka, Me.j_edb, Me.txt_edb, Me.j_Ziro, Me.txt_Zsmetka, Me.j_Mesto, Me.txt_Mesto, Me.txt_EmriFirme, Me.pictureBox1, Me.j_OegEd, Me.J_Datum, Me.j_Rok, Me.j_datum2, Me.j_Br2, Me.j_Kupuvac, Me.j_Ime, Me.j_prodVred, Me.j_prodVredBezDDV, Me.j_DDV5, Me.j_Usluga, Me.TextBox62, Me.J_brDok, Me.j_DDV118})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.ReportHeaderSection1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2)
        '
        'j_Do
        '
        Me.j_Do.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.60081672668457R), Telerik.Reporting.Drawing.Unit.Cm(1.999999761581421R))
        Me.j_Do.Name = "j_Do"
        Me.j_Do.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5993831157684326R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.j_Do.Style.Font.Name = "Tahoma"
        Me.j_Do.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.j_Do.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Do.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Do.Value = "До :"
        '
        'txt_datumDo
        '
        Me.txt_datumDo.Format = "{0:d}"
        Me.txt_datumDo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.200400352478027R), Telerik.Reporting.Drawing.Unit.Cm(1.999999761581421R))
        Me.txt_datumDo.Name = "txt_datumDo"
        Me.txt_datumDo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0993998050689697R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.txt_datumDo.Style.Font.Name = "Tahoma"
        Me.txt_datumDo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txt_datumDo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_datumDo.Value = " "
        '
        'txt_Datum_Od
        '
        Me.txt_Datum_Od.Format = "{0:d}"
        Me.txt_Datum_Od.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.330459594726562R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.txt_Datum_Od.Name = "txt_Datum_Od"
        Me.txt_Datum_Od.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2701573371887207R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.txt_Datum_Od.Style.Font.Name = "Tahoma"
        Me.txt_Datum_Od.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txt_Datum_Od.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Datum_Od.Value = " "
        '
        'j_od
        '
        Me.j_od.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.900000095367432R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.j_od.Name = "j_od"
        Me.j_od.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.430259108543396R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.j_od.Style.Font.Name = "Tahoma"
        Me.j_od.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.j_od.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_od.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_od.Value = "Од :"
        '
        'j_titulli
        '
        Me.j_titulli.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.90000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R))
        Me.j_titulli.Name = "j_titulli"
        Me.j_titulli.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.399800777435303R), Telerik.Reporting.Drawing.Unit.Cm(1.2997994422912598R))
        Me.j_titulli.Style.Font.Bold = True
        Me.j_titulli.Style.Font.Name = "Tahoma"
        Me.j_titulli.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14)
        Me.j_titulli.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_titulli.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_titulli.Value = "ИЗЛЕЗНИ ФАКТУРИ"
        '
        'j_deponent
        '
        Me.j_deponent.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2058332860469818R), Telerik.Reporting.Drawing.Unit.Cm(2.110833168029785R))
        Me.j_deponent.Name = "j_deponent"
        Me.j_deponent.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.j_deponent.Style.Font.Name = "Tahoma"
        Me.j_deponent.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.j_deponent.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_deponent.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_deponent.Value = "Банка :"
        '
        'txt_banka
        '
        Me.txt_banka.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.613541603088379R), Telerik.Reporting.Drawing.Unit.Cm(2.110833168029785R))
        Me.txt_banka.Name = "txt_banka"
        Me.txt_banka.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8864586353302R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.txt_banka.Style.Font.Name = "Tahoma"
        Me.txt_banka.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txt_banka.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_banka.Value = " "
        '
        'j_edb
        '
        Me.j_edb.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2058332860469818R), Telerik.Reporting.Drawing.Unit.Cm(1.608124852180481R))
        Me.j_edb.Name = "j_edb"
        Me.j_edb.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.j_edb.Style.Font.Name = "Tahoma"
        Me.j_edb.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.j_edb.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_edb.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_edb.Value = "ЕДБ :"
        '
        'txt_edb
        '
        Me.txt_edb.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.613541603088379R), Telerik.Reporting.Drawing.Unit.Cm(1.608124852180481R))
        Me.txt_edb.Name = "txt_edb"
        Me.txt_edb.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8864586353302R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.txt_edb.Style.Font.Name = "Tahoma"
        Me.txt_edb.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txt_edb.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_edb.Value = " "
        '
        'j_Ziro
        '
        Me.j_Ziro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2058332860469818R), Telerik.Reporting.Drawing.Unit.Cm(1.1054165363311768R))
        Me.j_Ziro.Name = "j_Ziro"
        Me.j_Ziro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.j_Ziro.Style.Font.Name = "Tahoma"
        Me.j_Ziro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.j_Ziro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Ziro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Ziro.Value = "Жиро С-ка :"
        '
        'txt_Zsmetka
        '
        Me.txt_Zsmetka.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.613541603088379R), Telerik.Reporting.Drawing.Unit.Cm(1.1054165363311768R))
        Me.txt_Zsmetka.Name = "txt_Zsmetka"
        Me.txt_Zsmetka.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8864586353302R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.txt_Zsmetka.Style.Font.Name = "Tahoma"
        Me.txt_Zsmetka.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txt_Zsmetka.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Zsmetka.Value = " "
        '
        'j_Mesto
        '
        Me.j_Mesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2058332860469818R), Telerik.Reporting.Drawing.Unit.Cm(0.6027082800865173R))
        Me.j_Mesto.Name = "j_Mesto"
        Me.j_Mesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.j_Mesto.Style.Font.Name = "Tahoma"
        Me.j_Mesto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.j_Mesto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Mesto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Mesto.Value = "Место :"
        '
        'txt_Mesto
        '
        Me.txt_Mesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.613541603088379R), Telerik.Reporting.Drawing.Unit.Cm(0.6027082800865173R))
        Me.txt_Mesto.Name = "txt_Mesto"
        Me.txt_Mesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8864586353302R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.txt_Mesto.Style.Font.Name = "Tahoma"
        Me.txt_Mesto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.txt_Mesto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Mesto.Value = " "
        '
        'txt_EmriFirme
        '
        Me.txt_EmriFirme.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.09999994933605194R), Telerik.Reporting.Drawing.Unit.Cm(0.000099921024229843169R))
        Me.txt_EmriFirme.Name = "txt_EmriFirme"
        Me.txt_EmriFirme.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.446000099182129R), Telerik.Reporting.Drawing.Unit.Cm(0.6079001426696777R))
        Me.txt_EmriFirme.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.txt_EmriFirme.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txt_EmriFirme.Style.Font.Bold = True
        Me.txt_EmriFirme.Style.Font.Name = "Tahoma"
        Me.txt_EmriFirme.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12)
        Me.txt_EmriFirme.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_EmriFirme.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_EmriFirme.Value = " "
        '
        'pictureBox1
        '
        Me.pictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.6299214363098145R), Telerik.Reporting.Drawing.Unit.Inch(0.00003936555731343105R))
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.3857479095458984R), Telerik.Reporting.Drawing.Unit.Inch(0.9916669726371765R))
        Me.pictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'j_OegEd
        '
        Me.j_OegEd.CanGrow = False
        Me.j_OegEd.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.000039418537198798731R), Telerik.Reporting.Drawing.Unit.Inch(1.1023621559143066R))
        Me.j_OegEd.Name = "j_OegEd"
        Me.j_OegEd.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.38315504789352417R), Telerik.Reporting.Drawing.Unit.Inch(0.23614168167114258R))
        Me.j_OegEd.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_OegEd.Style.Font.Name = "Tahoma"
        Me.j_OegEd.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(7)
        Me.j_OegEd.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_OegEd.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_OegEd.TextWrap = True
        Me.j_OegEd.Value = "Орган. Единица"
        '
        'J_Datum
        '
        Me.J_Datum.CanGrow = False
        Me.J_Datum.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.3832731246948242R), Telerik.Reporting.Drawing.Unit.Inch(1.1023621559143066R))
        Me.J_Datum.Name = "J_Datum"
        Me.J_Datum.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.3831551671028137R), Telerik.Reporting.Drawing.Unit.Inch(0.23614168167114258R))
        Me.J_Datum.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.J_Datum.Style.Font.Name = "Tahoma"
        Me.J_Datum.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(7)
        Me.J_Datum.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.J_Datum.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.J_Datum.TextWrap = True
        Me.J_Datum.Value = "Датум на издавање"
        '
        'j_Rok
        '
        Me.j_Rok.CanGrow = False
        Me.j_Rok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.7665071487426758R), Telerik.Reporting.Drawing.Unit.Inch(1.1023621559143066R))
        Me.j_Rok.Name = "j_Rok"
        Me.j_Rok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.25941136479377747R), Telerik.Reporting.Drawing.Unit.Inch(0.23614168167114258R))
        Me.j_Rok.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_Rok.Style.Font.Name = "Tahoma"
        Me.j_Rok.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(7)
        Me.j_Rok.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Rok.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Rok.TextWrap = True
        Me.j_Rok.Value = "Рок дена"
        '
        'j_datum2
        '
        Me.j_datum2.CanGrow = False
        Me.j_datum2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.0289533138275146R), Telerik.Reporting.Drawing.Unit.Inch(1.1023226976394653R))
        Me.j_datum2.Name = "j_datum2"
        Me.j_datum2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4173896312713623R), Telerik.Reporting.Drawing.Unit.Inch(0.2361810952425003R))
        Me.j_datum2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_datum2.Style.Font.Name = "Tahoma"
        Me.j_datum2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(7)
        Me.j_datum2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_datum2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_datum2.TextWrap = True
        Me.j_datum2.Value = "Доспева до"
        '
        'j_Br2
        '
        Me.j_Br2.CanGrow = False
        Me.j_Br2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.7614612579345703R), Telerik.Reporting.Drawing.Unit.Inch(1.1023226976394653R))
        Me.j_Br2.Name = "j_Br2"
        Me.j_Br2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.3936217725276947R), Telerik.Reporting.Drawing.Unit.Inch(0.2361810952425003R))
        Me.j_Br2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_Br2.Style.Font.Name = "Tahoma"
        Me.j_Br2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(7)
        Me.j_Br2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Br2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Br2.TextWrap = True
        Me.j_Br2.Value = "Бр. на Фактура"
        '
        'j_Kupuvac
        '
        Me.j_Kupuvac.CanGrow = False
        Me.j_Kupuvac.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.1551618576049805R), Telerik.Reporting.Drawing.Unit.Inch(1.106259822845459R))
        Me.j_Kupuvac.Name = "j_Kupuvac"
        Me.j_Kupuvac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4723621904850006R), Telerik.Reporting.Drawing.Unit.Inch(0.2322441190481186R))
        Me.j_Kupuvac.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_Kupuvac.Style.Font.Name = "Tahoma"
        Me.j_Kupuvac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(7)
        Me.j_Kupuvac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Kupuvac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Kupuvac.TextWrap = True
        Me.j_Kupuvac.Value = "Конто Купувач"
        '
        'j_Ime
        '
        Me.j_Ime.CanGrow = False
        Me.j_Ime.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.6276028156280518R), Telerik.Reporting.Drawing.Unit.Inch(1.1141339540481567R))
        Me.j_Ime.Name = "j_Ime"
        Me.j_Ime.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.653464913368225R), Telerik.Reporting.Drawing.Unit.Inch(0.22436994314193726R))
        Me.j_Ime.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_Ime.Style.Font.Name = "Tahoma"
        Me.j_Ime.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(7)
        Me.j_Ime.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Ime.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Ime.TextWrap = True
        Me.j_Ime.Value = "Име на Купувач"
        '
        'j_prodVred
        '
        Me.j_prodVred.CanGrow = False
        Me.j_prodVred.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.28114652633667R), Telerik.Reporting.Drawing.Unit.Inch(1.1023225784301758R))
        Me.j_prodVred.Name = "j_prodVred"
        Me.j_prodVred.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5947151184082031R), Telerik.Reporting.Drawing.Unit.Inch(0.23618119955062866R))
        Me.j_prodVred.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_prodVred.Style.Font.Name = "Tahoma"
        Me.j_prodVred.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(7)
        Me.j_prodVred.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_prodVred.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_prodVred.TextWrap = True
        Me.j_prodVred.Value = "Продажна вредност"
        '
        'j_prodVredBezDDV
        '
        Me.j_prodVredBezDDV.CanGrow = False
        Me.j_prodVredBezDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.875940799713135R), Telerik.Reporting.Drawing.Unit.Inch(1.1023224592208862R))
        Me.j_prodVredBezDDV.Name = "j_prodVredBezDDV"
        Me.j_prodVredBezDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5947151184082031R), Telerik.Reporting.Drawing.Unit.Inch(0.2361813187599182R))
        Me.j_prodVredBezDDV.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_prodVredBezDDV.Style.Font.Name = "Tahoma"
        Me.j_prodVredBezDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(7)
        Me.j_prodVredBezDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_prodVredBezDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_prodVredBezDDV.TextWrap = True
        Me.j_prodVredBezDDV.Value = "Прод.Вред. без ДДВ"
        '
        'j_DDV5
        '
        Me.j_DDV5.CanGrow = False
        Me.j_DDV5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.471850872039795R), Telerik.Reporting.Drawing.Unit.Inch(1.1023228168487549R))
        Me.j_DDV5.Name = "j_DDV5"
        Me.j_DDV5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.514776885509491R), Telerik.Reporting.Drawing.Unit.Inch(0.23618078231811523R))
        Me.j_DDV5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_DDV5.Style.Font.Name = "Tahoma"
        Me.j_DDV5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(7)
        Me.j_DDV5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_DDV5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_DDV5.TextWrap = True
        Me.j_DDV5.Value = "ДДВ 5 % "
        '
        'j_Usluga
        '
        Me.j_Usluga.CanGrow = False
        Me.j_Usluga.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.531351566314697R), Telerik.Reporting.Drawing.Unit.Inch(1.1023229360580444R))
        Me.j_Usluga.Name = "j_Usluga"
        Me.j_Usluga.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5552622675895691R), Telerik.Reporting.Drawing.Unit.Inch(0.23618055880069733R))
        Me.j_Usluga.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_Usluga.Style.Font.Name = "Tahoma"
        Me.j_Usluga.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(7)
        Me.j_Usluga.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Usluga.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Usluga.TextWrap = True
        Me.j_Usluga.Value = "Услуга"
        '
        'TextBox62
        '
        Me.TextBox62.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.000039418537198798731R), Telerik.Reporting.Drawing.Unit.Inch(1.0501999855041504R))
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(7.0865349769592285R), Telerik.Reporting.Drawing.Unit.Inch(0.0520833320915699R))
        Me.TextBox62.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox62.Value = " "
        '
        'J_brDok
        '
        Me.J_brDok.CanGrow = False
        Me.J_brDok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.4464216232299805R), Telerik.Reporting.Drawing.Unit.Inch(1.1042914390563965R))
        Me.J_brDok.Name = "J_brDok"
        Me.J_brDok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.31496086716651917R), Telerik.Reporting.Drawing.Unit.Inch(0.2361810952425003R))
        Me.J_brDok.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.J_brDok.Style.Font.Name = "Tahoma"
        Me.J_brDok.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(7)
        Me.J_brDok.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.J_brDok.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.J_brDok.TextWrap = True
        Me.J_brDok.Value = "Бр. на Док."
        '
        'j_DDV118
        '
        Me.j_DDV118.CanGrow = False
        Me.j_DDV118.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.986706256866455R), Telerik.Reporting.Drawing.Unit.Inch(1.1023224592208862R))
        Me.j_DDV118.Name = "j_DDV118"
        Me.j_DDV118.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.514776885509491R), Telerik.Reporting.Drawing.Unit.Inch(0.23618078231811523R))
        Me.j_DDV118.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.j_DDV118.Style.Font.Name = "Tahoma"
        Me.j_DDV118.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(7)
        Me.j_DDV118.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_DDV118.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_DDV118.TextWrap = True
        Me.j_DDV118.Value = "ДДВ 18 % "
        '
        'RptSQL
        '
        Me.RptSQL.ConnectionString = ""
        Me.RptSQL.Name = "RptSQL"
        Me.RptSQL.SelectCommand = resources.GetString("RptSQL.SelectCommand")
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.25287359952926636R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.j_Vkupno, Me.TextBox64, Me.TextBox67, Me.TextBox68, Me.TextBox69, Me.TextBox1})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        '
        'j_Vkupno
        '
        Me.j_Vkupno.Format = "{0:N0}"
        Me.j_Vkupno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.9133856296539307R), Telerik.Reporting.Drawing.Unit.Inch(0.015865644440054893R))
        Me.j_Vkupno.Name = "j_Vkupno"
        Me.j_Vkupno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.259925127029419R), Telerik.Reporting.Drawing.Unit.Inch(0.15748023986816406R))
        Me.j_Vkupno.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.j_Vkupno.Style.Font.Bold = True
        Me.j_Vkupno.Style.Font.Name = "Tahoma"
        Me.j_Vkupno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(8)
        Me.j_Vkupno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Vkupno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Vkupno.TextWrap = False
        Me.j_Vkupno.Value = "ВКУПНО :"
        '
        'TextBox64
        '
        Me.TextBox64.Format = "{0:N0}"
        Me.TextBox64.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.173389911651611R), Telerik.Reporting.Drawing.Unit.Inch(0.015865644440054893R))
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.7085005044937134R), Telerik.Reporting.Drawing.Unit.Inch(0.15748023986816406R))
        Me.TextBox64.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox64.Style.Font.Bold = True
        Me.TextBox64.Style.Font.Name = "Tahoma"
        Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(8)
        Me.TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox64.TextWrap = False
        Me.TextBox64.Value = "=Sum(Fields.Mat_FinDok_Out_VkupIznos + Fields.Mat_FinDok_Out_UslugaIznos)"
        '
        'TextBox67
        '
        Me.TextBox67.Format = "{0:N0}"
        Me.TextBox67.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.502677917480469R), Telerik.Reporting.Drawing.Unit.Inch(0.015865644440054893R))
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5839360356330872R), Telerik.Reporting.Drawing.Unit.Inch(0.15748023986816406R))
        Me.TextBox67.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox67.Style.Font.Bold = True
        Me.TextBox67.Style.Font.Name = "Tahoma"
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(8)
        Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox67.TextWrap = False
        Me.TextBox67.Value = "=Sum(Fields.Mat_FinDok_Out_UslugaIznos)"
        '
        'TextBox68
        '
        Me.TextBox68.Format = "{0:N0}"
        Me.TextBox68.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.986706256866455R), Telerik.Reporting.Drawing.Unit.Inch(0.015865644440054893R))
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5158926844596863R), Telerik.Reporting.Drawing.Unit.Inch(0.15748023986816406R))
        Me.TextBox68.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox68.Style.Font.Bold = True
        Me.TextBox68.Style.Font.Name = "Tahoma"
        Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(8)
        Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox68.TextWrap = False
        Me.TextBox68.Value = "=Sum(Fields.Mat_FinDok_Out_DDV18)"
        '
        'TextBox69
        '
        Me.TextBox69.Format = "{0:N0}"
        Me.TextBox69.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.471850872039795R), Telerik.Reporting.Drawing.Unit.Inch(0.015865644440054893R))
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.514776885509491R), Telerik.Reporting.Drawing.Unit.Inch(0.157479926943779R))
        Me.TextBox69.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox69.Style.Font.Bold = True
        Me.TextBox69.Style.Font.Name = "Tahoma"
        Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(8)
        Me.TextBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox69.TextWrap = False
        Me.TextBox69.Value = "=Sum(Fields.Mat_FinDok_Out_DDV5)"
        '
        'TextBox1
        '
        Me.TextBox1.Format = "{0:N0}"
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.881968975067139R), Telerik.Reporting.Drawing.Unit.Inch(0.015865644440054893R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5886865854263306R), Telerik.Reporting.Drawing.Unit.Inch(0.15748023986816406R))
        Me.TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Name = "Tahoma"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(8)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.TextWrap = False
        Me.TextBox1.Value = "=Sum(Fields.[mat_findok_out.Mat_FinDok_Out_ProdVred5 + mat_findok_out.Mat_FinDok_" &
    "Out_ProdVred18])"
        '
        'Rpt_Mat_Izlezni_Fakturi_Print_Browse
        '
        Me.DataSource = Me.RptSQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.PageHeaderSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "Rpt_Mat_Kalkulacii_Browse"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(15.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(180R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
