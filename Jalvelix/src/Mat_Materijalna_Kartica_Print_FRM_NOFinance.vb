' Builds a Telerik A4 portrait report of one article's material card. The header shows company
' details, article code, name, unit, price, date range and sales point. Each detail row binds to
' fields of RptSQL: running number, document number, date, document name, in, out and balance. The
' footer holds totals and a signature line. After InitializeComponent lays everything out, the
' constructor swaps the fixed label texts for Albanian or bilingual ones according to
' My.Settings.Prg_Print_Jazik, taking most of them from Gjuhet_SQ or Gjuhet_MKSQ.
Option Compare Text

Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
'REPORTICA REALIZIRANA SO SQL izraz
Public Class Mat_Materijalna_Kartica_Print_FRM_NOFinance
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' InitializeComponent must run first, because it creates the text boxes that the branches
    ''' below assign to.
    ''' </summary>
    Public Sub New()
        InitializeComponent()


        ' Option Compare Text makes these comparisons case-insensitive, so "mk" or "Sq" also
        ' match. Any value outside the three branches, including an empty setting, keeps the
        ' Macedonian labels set in InitializeComponent.
        If My.Settings.Prg_Print_Jazik = "MK" Then

            ' In Macedonian mode every other label keeps its designer text; only the signature
            ' line is blanked.
            t_J_Potpisnik.Value = ""

        ElseIf My.Settings.Prg_Print_Jazik = "SQ" Then
            ' In Albanian mode t_j_cena is not assigned, so it keeps its designer text "Цена  :".
            t_J_edb.Value = Gjuhet_SQ._SQ_EDB
            t_j_Ziro.Value = Gjuhet_SQ._SQ_Ziro
            t_J_Deponent.Value = Gjuhet_SQ._SQ_Deponent
            ' The Albanian title is a literal here rather than a Gjuhet_SQ entry, so changing
            ' Gjuhet_SQ does not change it.
            t_J_Titulli.Value = "Evidenca materiale e tregëtisë me shumicë"
            t_J_Sifra.Value = Gjuhet_SQ._SQ_Shifra
            ' _SQ_ImeLine also feeds t_J_Ime below, so editing that entry changes both the
            ' article-name label and the name label.
            t_J_EmriArt.Value = Gjuhet_SQ._SQ_ImeLine
            t_J_Edmera.Value = Gjuhet_SQ._SQ_Edmera2Line
            t_J_OdDatum.Value = Gjuhet_SQ._SQ_DatumOD
            t_J_DoDatum.Value = Gjuhet_SQ._SQ_DatumDO
            t_J_OrgEd.Value = Gjuhet_SQ._SQ_Org_EdLine
            t_J_Ime.Value = Gjuhet_SQ._SQ_ImeLine
            t_J_rbr.Value = Gjuhet_SQ._SQ_Rbr
            t_J_Datum2.Value = Gjuhet_SQ._SQ_DataLine
            t_J_Brdok.Value = Gjuhet_SQ._SQ_Brdok
            t_J_NazivDok.Value = Gjuhet_SQ._SQ_NazivDokument
            t_j_vLEZ.Value = Gjuhet_SQ._SQ_Vlez2L
            t_j_izlez.Value = Gjuhet_SQ._SQ_Izlez2L
            ' The designer text of t_j_Sostojba breaks across two lines with CR LF, and the box is
            ' 7.87 mm high with CanGrow False, so the replacement text must fit that height.
            t_j_Sostojba.Value = Gjuhet_SQ._SQ_Saldo2Line
            t_J_Vkupno_Vlez.Value = Gjuhet_SQ._SQ_VkupnoVlez
            t_J_Vkupno_Izlez.Value = Gjuhet_SQ._SQ_VkupnoIzlez
            t_J_VkupZal.Value = Gjuhet_SQ._SQ_VkupnoZaliha
            ' Blanking this removes the form code from the page header in Albanian mode.
            t_J_Obraz.Value = ""
            ' t_J_faqja ends at about 16.26 cm, where the page-number box begins, so the
            ' replacement text has 2.46 cm of width.
            t_J_faqja.Value = Gjuhet_SQ._SQ_Strana
            t_J_Potpisnik.Value = Gjuhet_SQ._SQ_Potpis2Line

        ElseIf My.Settings.Prg_Print_Jazik = "MKSQ" Then

            ' The bilingual branch sets t_j_cena and blanks t_J_Ime, unlike the Albanian branch.
            t_J_edb.Value = Gjuhet_MKSQ._MKSQ_EDB
            t_j_Ziro.Value = Gjuhet_MKSQ._MKSQ_Ziro
            t_J_Deponent.Value = Gjuhet_MKSQ._MKSQ_Deponent
            ' The title is two lines joined by vbNewLine. The box has a fixed height and CanGrow
            ' is False, so both lines must fit inside it.
            t_J_Titulli.Value = "Материјална Евиденција на Трговија на Големо" & vbNewLine & "Evidenca materiale e tregëtisë me shumicë"
            t_J_Sifra.Value = Gjuhet_MKSQ._MKSQ_Shifra
            t_J_EmriArt.Value = Gjuhet_MKSQ._MKSQ_ImeArt
            t_J_Edmera.Value = Gjuhet_MKSQ._MKSQ_Edmera
            t_J_OdDatum.Value = Gjuhet_MKSQ._MKSQ_DatumOD
            t_J_DoDatum.Value = Gjuhet_MKSQ._MKSQ_DatumDO
            t_J_OrgEd.Value = Gjuhet_MKSQ._MKSQ_Org_EdLine
            ' Repeats the assignment made above with the same value, so the label ends up with
            ' _MKSQ_Shifra either way.
            t_J_Sifra.Value = Gjuhet_MKSQ._MKSQ_Shifra
            ' In bilingual mode this label is blanked, while txt_ProdMestoIme next to it is not
            ' changed here.
            t_J_Ime.Value = ""
            'vo mk ovaj del vo mk-sq bea kako headeri drgi raboti
            t_j_cena.Value = Gjuhet_MKSQ._MKSQ_Cena
            ' These column captions are bottom-aligned in 7.87 mm boxes that cannot grow, so
            ' longer two-script text is cut off rather than pushing the detail rows down.
            t_J_rbr.Value = Gjuhet_MKSQ._MKSQ_Rbr
            t_J_Datum2.Value = Gjuhet_MKSQ._MKSQ_DataLine
            t_J_Brdok.Value = Gjuhet_MKSQ._MKSQ_Brdok
            t_J_NazivDok.Value = Gjuhet_MKSQ._MKSQ_NazivDokument2l
            t_j_vLEZ.Value = Gjuhet_MKSQ._MKSQ_Vlez2L
            t_j_izlez.Value = Gjuhet_MKSQ._MKSQ_Izlez2L
            t_j_Sostojba.Value = Gjuhet_MKSQ._MKSQ_Sostojba2l
            t_J_Vkupno_Vlez.Value = Gjuhet_MKSQ._MKSQ_VkupnoVlez
            t_J_Vkupno_Izlez.Value = Gjuhet_MKSQ._MKSQ_CkupnoIzlez
            ' The stock total label here takes _MKSQ_Sostojba, not an entry named for a total.
            t_J_VkupZal.Value = Gjuhet_MKSQ._MKSQ_Sostojba
            ' Both scripts share one line, so the text must fit the 4.07 cm width of t_J_Obraz.
            t_J_Obraz.Value = "Образец: МЕТГ" & " / " & "Formulari EMTSH"
            t_J_faqja.Value = Gjuhet_MKSQ._MKSQ_Strana
            t_J_Potpisnik.Value = Gjuhet_MKSQ._MKSQ_Potpis2Line

        End If



    End Sub

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mat_Materijalna_Kartica_Print_FRM_NOFinance))
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.RptSQL = New Telerik.Reporting.SqlDataSource()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.t_J_faqja = New Telerik.Reporting.TextBox()
        Me.textBox26 = New Telerik.Reporting.TextBox()
        Me.textBox27 = New Telerik.Reporting.TextBox()
        Me.textBox28 = New Telerik.Reporting.TextBox()
        Me.t_J_Obraz = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.t_J_edb = New Telerik.Reporting.TextBox()
        Me.txt_FEDB = New Telerik.Reporting.TextBox()
        Me.t_J_Deponent = New Telerik.Reporting.TextBox()
        Me.txt_FDeponent1 = New Telerik.Reporting.TextBox()
        Me.t_j_Ziro = New Telerik.Reporting.TextBox()
        Me.txt_FZiro1 = New Telerik.Reporting.TextBox()
        Me.txt_FAdresa = New Telerik.Reporting.TextBox()
        Me.txt_FEmriFirme = New Telerik.Reporting.TextBox()
        Me.t_J_Sifra = New Telerik.Reporting.TextBox()
        Me.t_J_Titulli = New Telerik.Reporting.TextBox()
        Me.t_J_EmriArt = New Telerik.Reporting.TextBox()
        Me.t_J_OdDatum = New Telerik.Reporting.TextBox()
        Me.t_J_DoDatum = New Telerik.Reporting.TextBox()
        Me.txt_DoDatum = New Telerik.Reporting.TextBox()
        Me.txt_OdDatum = New Telerik.Reporting.TextBox()
        Me.txt_ArtEmri = New Telerik.Reporting.TextBox()
        Me.txt_ArtSifra = New Telerik.Reporting.TextBox()
        Me.t_J_rbr = New Telerik.Reporting.TextBox()
        Me.t_J_Brdok = New Telerik.Reporting.TextBox()
        Me.t_J_NazivDok = New Telerik.Reporting.TextBox()
        Me.t_j_vLEZ = New Telerik.Reporting.TextBox()
        Me.txt_ProdMesto = New Telerik.Reporting.TextBox()
        Me.t_J_OrgEd = New Telerik.Reporting.TextBox()
        Me.t_J_Ime = New Telerik.Reporting.TextBox()
        Me.txt_ProdMestoIme = New Telerik.Reporting.TextBox()
        Me.t_j_izlez = New Telerik.Reporting.TextBox()
        Me.t_j_Sostojba = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.t_J_Edmera = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.t_J_Datum2 = New Telerik.Reporting.TextBox()
        Me.t_j_cena = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.t_J_Vkupno_Vlez = New Telerik.Reporting.TextBox()
        Me.txt_vkizlez = New Telerik.Reporting.TextBox()
        Me.Txt_Zal = New Telerik.Reporting.TextBox()
        Me.t_J_VkupZal = New Telerik.Reporting.TextBox()
        Me.t_J_Vkupno_Izlez = New Telerik.Reporting.TextBox()
        Me.txt_VkVlez = New Telerik.Reporting.TextBox()
        Me.t_J_Potpisnik = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'RptSQL
        '
        Me.RptSQL.ConnectionString = "Jalvelix.My.MySettings.Lokal_Test_Firma"
        Me.RptSQL.Name = "RptSQL"
        Me.RptSQL.SelectCommand = resources.GetString("RptSQL.SelectCommand")
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.19689051806926727R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox20, Me.TextBox23, Me.TextBox29, Me.TextBox30, Me.TextBox32, Me.TextBox33, Me.TextBox16})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = False
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.021259943023324013R), Telerik.Reporting.Drawing.Unit.Inch(0.0R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.2937006950378418R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504637479782R))
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Value = "=Fields.Art_Kart_Rbr"
        '
        'TextBox23
        '
        Me.TextBox23.CanGrow = False
        Me.TextBox23.Format = "{0:N0}"
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.31496062874794006R), Telerik.Reporting.Drawing.Unit.Inch(0.00003941853719879873R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4724409580230713R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504637479782R))
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "=Fields.Art_Kart_BrDok"
        '
        'TextBox29
        '
        Me.TextBox29.CanGrow = False
        Me.TextBox29.Format = "{0}"
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.4174808263778687R), Telerik.Reporting.Drawing.Unit.Inch(0.00003941853719879873R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.4959052801132202R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504637479782R))
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "=Fields.Art_Kart_BrFakt"
        '
        'TextBox30
        '
        Me.TextBox30.CanGrow = False
        Me.TextBox30.Format = "{0:N2}"
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.952755928039551R), Telerik.Reporting.Drawing.Unit.Inch(0.00003941853719879873R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.252001404762268R), Telerik.Reporting.Drawing.Unit.Inch(0.19685077667236328R))
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.Value = "=Fields.Art_Kart_Vlez"
        '
        'TextBox32
        '
        Me.TextBox32.CanGrow = False
        Me.TextBox32.Format = "{0:N2}"
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.2519683837890625R), Telerik.Reporting.Drawing.Unit.Inch(0.00003973643106292002R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.3306610584259033R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504637479782R))
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.Value = "=Fields.Art_Kart_Izlez"
        '
        'TextBox33
        '
        Me.TextBox33.CanGrow = False
        Me.TextBox33.Format = "{0:N2}"
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.622318744659424R), Telerik.Reporting.Drawing.Unit.Inch(0.00003941853719879873R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.3461852073669434R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504637479782R))
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "=Fields.Art_Kart_Sostojba"
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = False
        Me.TextBox16.Format = "{0:d}"
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.787480354309082R), Telerik.Reporting.Drawing.Unit.Inch(0.0R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.6299216151237488R), Telerik.Reporting.Drawing.Unit.Inch(0.1968504637479782R))
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "=Fields.Art_Kart_Datum.Date"
        '
        'PageHeaderSection1
        '
        Me.PageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.19999997317790985R)
        Me.PageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_J_faqja, Me.textBox26, Me.textBox27, Me.textBox28, Me.t_J_Obraz})
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        '
        't_J_faqja
        '
        Me.t_J_faqja.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.t_J_faqja.Name = "t_J_faqja"
        Me.t_J_faqja.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4557995796203613R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.t_J_faqja.Style.Font.Name = "Tahoma"
        Me.t_J_faqja.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_faqja.Value = "Страна :"
        '
        'textBox26
        '
        Me.textBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.256000518798828R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.textBox26.Name = "textBox26"
        Me.textBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.textBox26.Style.Font.Name = "Tahoma"
        Me.textBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox26.Value = "= PageNumber"
        '
        'textBox27
        '
        Me.textBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.261417388916016R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.textBox27.Name = "textBox27"
        Me.textBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.textBox27.Style.Font.Name = "Tahoma"
        Me.textBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox27.Value = "= PageCount"
        '
        'textBox28
        '
        Me.textBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.023292541503906R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.textBox28.Name = "textBox28"
        Me.textBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25360050797462463R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.textBox28.Style.Font.Name = "Tahoma"
        Me.textBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox28.Value = "/"
        '
        't_J_Obraz
        '
        Me.t_J_Obraz.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.t_J_Obraz.Name = "t_J_Obraz"
        Me.t_J_Obraz.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.069699287414551R), Telerik.Reporting.Drawing.Unit.Cm(0.3998999297618866R))
        Me.t_J_Obraz.Style.Font.Name = "Tahoma"
        Me.t_J_Obraz.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_Obraz.Value = "Образец ""МЕТГ"""
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(2.319685220718384R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.t_J_edb, Me.txt_FEDB, Me.t_J_Deponent, Me.txt_FDeponent1, Me.t_j_Ziro, Me.txt_FZiro1, Me.txt_FAdresa, Me.txt_FEmriFirme, Me.t_J_Sifra, Me.t_J_Titulli, Me.t_J_EmriArt, Me.t_J_OdDatum, Me.t_J_DoDatum, Me.txt_DoDatum, Me.txt_OdDatum, Me.txt_ArtEmri, Me.txt_ArtSifra, Me.t_J_rbr, Me.t_J_Brdok, Me.t_J_NazivDok, Me.t_j_vLEZ, Me.txt_ProdMesto, Me.t_J_OrgEd, Me.t_J_Ime, Me.txt_ProdMestoIme, Me.t_j_izlez, Me.t_j_Sostojba, Me.TextBox12, Me.t_J_Edmera, Me.TextBox46, Me.t_J_Datum2, Me.t_j_cena, Me.TextBox2})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.ReportHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(125.00000762939453R), Telerik.Reporting.Drawing.Unit.Mm(0.0009992122650146484R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(54.197139739990234R), Telerik.Reporting.Drawing.Unit.Mm(29.894081115722656R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        't_J_edb
        '
        Me.t_J_edb.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(19.005416870117188R))
        Me.t_J_edb.Name = "t_J_edb"
        Me.t_J_edb.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.243671417236328R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.t_J_edb.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_edb.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_edb.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_edb.Value = "ЕДБ :"
        '
        'txt_FEDB
        '
        Me.txt_FEDB.CanGrow = False
        Me.txt_FEDB.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.002002716064453R), Telerik.Reporting.Drawing.Unit.Mm(19.005416870117188R))
        Me.txt_FEDB.Name = "txt_FEDB"
        Me.txt_FEDB.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.99800491333008R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.txt_FEDB.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_FEDB.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.txt_FEDB.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.txt_FEDB.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_FEDB.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FEDB.TextWrap = False
        Me.txt_FEDB.Value = " "
        '
        't_J_Deponent
        '
        Me.t_J_Deponent.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(15.830416679382324R))
        Me.t_J_Deponent.Name = "t_J_Deponent"
        Me.t_J_Deponent.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.243671417236328R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.t_J_Deponent.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Deponent.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Deponent.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Deponent.Value = "Депонент:"
        '
        'txt_FDeponent1
        '
        Me.txt_FDeponent1.CanGrow = False
        Me.txt_FDeponent1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.002002716064453R), Telerik.Reporting.Drawing.Unit.Mm(15.830416679382324R))
        Me.txt_FDeponent1.Name = "txt_FDeponent1"
        Me.txt_FDeponent1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.99800491333008R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.txt_FDeponent1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_FDeponent1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.txt_FDeponent1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.txt_FDeponent1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_FDeponent1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FDeponent1.TextWrap = False
        Me.txt_FDeponent1.Value = " "
        '
        't_j_Ziro
        '
        Me.t_j_Ziro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(12.920001983642578R))
        Me.t_j_Ziro.Name = "t_j_Ziro"
        Me.t_j_Ziro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(30.243671417236328R), Telerik.Reporting.Drawing.Unit.Mm(2.9879837036132812R))
        Me.t_j_Ziro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_j_Ziro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_j_Ziro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_j_Ziro.Value = "Ж-сметка:"
        '
        'txt_FZiro1
        '
        Me.txt_FZiro1.CanGrow = False
        Me.txt_FZiro1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.002002716064453R), Telerik.Reporting.Drawing.Unit.Mm(12.920001983642578R))
        Me.txt_FZiro1.Name = "txt_FZiro1"
        Me.txt_FZiro1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(43.99800491333008R), Telerik.Reporting.Drawing.Unit.Mm(2.990000009536743R))
        Me.txt_FZiro1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_FZiro1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Mm(2.0R)
        Me.txt_FZiro1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.txt_FZiro1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_FZiro1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FZiro1.TextWrap = False
        Me.txt_FZiro1.Value = " "
        '
        'txt_FAdresa
        '
        Me.txt_FAdresa.CanGrow = False
        Me.txt_FAdresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R), Telerik.Reporting.Drawing.Unit.Mm(8.996831893920898R))
        Me.txt_FAdresa.Name = "txt_FAdresa"
        Me.txt_FAdresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(118.99699401855469R), Telerik.Reporting.Drawing.Unit.Mm(2.9899861812591553R))
        Me.txt_FAdresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_FAdresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_FAdresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FAdresa.TextWrap = False
        Me.txt_FAdresa.Value = " "
        '
        'txt_FEmriFirme
        '
        Me.txt_FEmriFirme.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.0010012307902798057R), Telerik.Reporting.Drawing.Unit.Mm(0.0009992122650146484R))
        Me.txt_FEmriFirme.Name = "txt_FEmriFirme"
        Me.txt_FEmriFirme.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(119.0R), Telerik.Reporting.Drawing.Unit.Mm(5.996999263763428R))
        Me.txt_FEmriFirme.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txt_FEmriFirme.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txt_FEmriFirme.Style.Font.Bold = True
        Me.txt_FEmriFirme.Style.Font.Name = "Tahoma"
        Me.txt_FEmriFirme.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt_FEmriFirme.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_FEmriFirme.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_FEmriFirme.Value = "TextBox1"
        '
        't_J_Sifra
        '
        Me.t_J_Sifra.CanGrow = False
        Me.t_J_Sifra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.908754289150238R), Telerik.Reporting.Drawing.Unit.Mm(29.897079467773438R))
        Me.t_J_Sifra.Name = "t_J_Sifra"
        Me.t_J_Sifra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(27.940004348754883R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.t_J_Sifra.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_Sifra.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Sifra.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Sifra.TextWrap = True
        Me.t_J_Sifra.Value = "Артикал Шифра :"
        '
        't_J_Titulli
        '
        Me.t_J_Titulli.CanGrow = False
        Me.t_J_Titulli.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(19.000001907348633R), Telerik.Reporting.Drawing.Unit.Mm(21.995403289794922R))
        Me.t_J_Titulli.Name = "t_J_Titulli"
        Me.t_J_Titulli.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(102.80875396728516R), Telerik.Reporting.Drawing.Unit.Mm(7.899674892425537R))
        Me.t_J_Titulli.Style.Font.Bold = True
        Me.t_J_Titulli.Style.Font.Name = "Tahoma"
        Me.t_J_Titulli.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_J_Titulli.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Titulli.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Titulli.TextWrap = True
        Me.t_J_Titulli.Value = "Материјална Евиденција на Трговија на Големо"
        '
        't_J_EmriArt
        '
        Me.t_J_EmriArt.CanGrow = False
        Me.t_J_EmriArt.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.908754289150238R), Telerik.Reporting.Drawing.Unit.Mm(33.8970832824707R))
        Me.t_J_EmriArt.Name = "t_J_EmriArt"
        Me.t_J_EmriArt.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(27.940004348754883R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.t_J_EmriArt.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_EmriArt.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_EmriArt.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_EmriArt.TextWrap = True
        Me.t_J_EmriArt.Value = "Име на артикал :"
        '
        't_J_OdDatum
        '
        Me.t_J_OdDatum.CanGrow = False
        Me.t_J_OdDatum.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.908754289150238R), Telerik.Reporting.Drawing.Unit.Mm(41.91999816894531R))
        Me.t_J_OdDatum.Name = "t_J_OdDatum"
        Me.t_J_OdDatum.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(27.940004348754883R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.t_J_OdDatum.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_OdDatum.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_OdDatum.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_OdDatum.TextWrap = True
        Me.t_J_OdDatum.Value = "Од Датум :"
        '
        't_J_DoDatum
        '
        Me.t_J_DoDatum.CanGrow = False
        Me.t_J_DoDatum.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.908754289150238R), Telerik.Reporting.Drawing.Unit.Mm(45.95125198364258R))
        Me.t_J_DoDatum.Name = "t_J_DoDatum"
        Me.t_J_DoDatum.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(27.940004348754883R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.t_J_DoDatum.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_DoDatum.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_DoDatum.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_DoDatum.TextWrap = True
        Me.t_J_DoDatum.Value = "До Датум :"
        '
        'txt_DoDatum
        '
        Me.txt_DoDatum.CanGrow = False
        Me.txt_DoDatum.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.36875343322754R), Telerik.Reporting.Drawing.Unit.Mm(45.81415939331055R))
        Me.txt_DoDatum.Name = "txt_DoDatum"
        Me.txt_DoDatum.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(26.420005798339844R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.txt_DoDatum.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txt_DoDatum.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_DoDatum.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_DoDatum.TextWrap = True
        Me.txt_DoDatum.Value = "До Датум :"
        '
        'txt_OdDatum
        '
        Me.txt_OdDatum.CanGrow = False
        Me.txt_OdDatum.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.36875343322754R), Telerik.Reporting.Drawing.Unit.Mm(41.81415939331055R))
        Me.txt_OdDatum.Name = "txt_OdDatum"
        Me.txt_OdDatum.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(26.420005798339844R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.txt_OdDatum.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txt_OdDatum.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_OdDatum.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_OdDatum.TextWrap = True
        Me.txt_OdDatum.Value = "Од Датум :"
        '
        'txt_ArtEmri
        '
        Me.txt_ArtEmri.CanGrow = False
        Me.txt_ArtEmri.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.36875343322754R), Telerik.Reporting.Drawing.Unit.Mm(33.8970832824707R))
        Me.txt_ArtEmri.Name = "txt_ArtEmri"
        Me.txt_ArtEmri.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(88.6292495727539R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.txt_ArtEmri.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txt_ArtEmri.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_ArtEmri.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ArtEmri.TextWrap = True
        Me.txt_ArtEmri.Value = "Име на артикал :"
        '
        'txt_ArtSifra
        '
        Me.txt_ArtSifra.CanGrow = False
        Me.txt_ArtSifra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.36875343322754R), Telerik.Reporting.Drawing.Unit.Mm(29.897079467773438R))
        Me.txt_ArtSifra.Name = "txt_ArtSifra"
        Me.txt_ArtSifra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(20.319995880126953R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.txt_ArtSifra.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txt_ArtSifra.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_ArtSifra.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ArtSifra.TextWrap = True
        Me.txt_ArtSifra.Value = "Артикал Шифра :"
        '
        't_J_rbr
        '
        Me.t_J_rbr.CanGrow = False
        Me.t_J_rbr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.5400025248527527R), Telerik.Reporting.Drawing.Unit.Mm(51.04875946044922R))
        Me.t_J_rbr.Name = "t_J_rbr"
        Me.t_J_rbr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(7.459996700286865R), Telerik.Reporting.Drawing.Unit.Mm(7.8692426681518555R))
        Me.t_J_rbr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_rbr.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_rbr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.t_J_rbr.TextWrap = True
        Me.t_J_rbr.Value = "Рбр"
        '
        't_J_Brdok
        '
        Me.t_J_Brdok.CanGrow = False
        Me.t_J_Brdok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(8.0R), Telerik.Reporting.Drawing.Unit.Mm(51.04875946044922R))
        Me.t_J_Brdok.Name = "t_J_Brdok"
        Me.t_J_Brdok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(12.0R), Telerik.Reporting.Drawing.Unit.Mm(7.8692426681518555R))
        Me.t_J_Brdok.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Brdok.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Brdok.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.t_J_Brdok.TextWrap = True
        Me.t_J_Brdok.Value = "Бр. Док."
        '
        't_J_NazivDok
        '
        Me.t_J_NazivDok.CanGrow = False
        Me.t_J_NazivDok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(36.00400161743164R), Telerik.Reporting.Drawing.Unit.Mm(51.049766540527344R))
        Me.t_J_NazivDok.Name = "t_J_NazivDok"
        Me.t_J_NazivDok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(37.99599838256836R), Telerik.Reporting.Drawing.Unit.Mm(7.8692426681518555R))
        Me.t_J_NazivDok.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_NazivDok.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_NazivDok.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.t_J_NazivDok.TextWrap = True
        Me.t_J_NazivDok.Value = "Назив на Документ"
        '
        't_j_vLEZ
        '
        Me.t_j_vLEZ.CanGrow = False
        Me.t_j_vLEZ.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(75.0R), Telerik.Reporting.Drawing.Unit.Mm(51.04875946044922R))
        Me.t_j_vLEZ.Name = "t_j_vLEZ"
        Me.t_j_vLEZ.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(31.80083465576172R), Telerik.Reporting.Drawing.Unit.Mm(7.8692426681518555R))
        Me.t_j_vLEZ.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_j_vLEZ.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_j_vLEZ.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.t_j_vLEZ.TextWrap = True
        Me.t_j_vLEZ.Value = "Влез"
        '
        'txt_ProdMesto
        '
        Me.txt_ProdMesto.CanGrow = False
        Me.txt_ProdMesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(87.3687515258789R), Telerik.Reporting.Drawing.Unit.Mm(41.81415939331055R))
        Me.txt_ProdMesto.Name = "txt_ProdMesto"
        Me.txt_ProdMesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.000001907348633R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.txt_ProdMesto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txt_ProdMesto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_ProdMesto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ProdMesto.TextWrap = True
        Me.txt_ProdMesto.Value = "Од Датум :"
        '
        't_J_OrgEd
        '
        Me.t_J_OrgEd.CanGrow = False
        Me.t_J_OrgEd.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(58.000003814697266R), Telerik.Reporting.Drawing.Unit.Mm(41.81415939331055R))
        Me.t_J_OrgEd.Name = "t_J_OrgEd"
        Me.t_J_OrgEd.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(27.940004348754883R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.t_J_OrgEd.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_OrgEd.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_OrgEd.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_OrgEd.TextWrap = True
        Me.t_J_OrgEd.Value = "Продажно место :"
        '
        't_J_Ime
        '
        Me.t_J_Ime.CanGrow = False
        Me.t_J_Ime.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(58.000003814697266R), Telerik.Reporting.Drawing.Unit.Mm(45.81415939331055R))
        Me.t_J_Ime.Name = "t_J_Ime"
        Me.t_J_Ime.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(27.940004348754883R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.t_J_Ime.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_Ime.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Ime.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Ime.TextWrap = True
        Me.t_J_Ime.Value = "Име:"
        '
        'txt_ProdMestoIme
        '
        Me.txt_ProdMestoIme.CanGrow = False
        Me.txt_ProdMestoIme.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(87.3687515258789R), Telerik.Reporting.Drawing.Unit.Mm(45.81415939331055R))
        Me.txt_ProdMestoIme.Name = "txt_ProdMestoIme"
        Me.txt_ProdMestoIme.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(61.00001525878906R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.txt_ProdMestoIme.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txt_ProdMestoIme.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_ProdMestoIme.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_ProdMestoIme.TextWrap = True
        Me.txt_ProdMestoIme.Value = "Од Датум :"
        '
        't_j_izlez
        '
        Me.t_j_izlez.CanGrow = False
        Me.t_j_izlez.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(108.0R), Telerik.Reporting.Drawing.Unit.Mm(51.049766540527344R))
        Me.t_j_izlez.Name = "t_j_izlez"
        Me.t_j_izlez.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(33.79878616333008R), Telerik.Reporting.Drawing.Unit.Mm(7.8692426681518555R))
        Me.t_j_izlez.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_j_izlez.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_j_izlez.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.t_j_izlez.TextWrap = True
        Me.t_j_izlez.Value = "Излез"
        '
        't_j_Sostojba
        '
        Me.t_j_Sostojba.CanGrow = False
        Me.t_j_Sostojba.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(143.0R), Telerik.Reporting.Drawing.Unit.Mm(51.049766540527344R))
        Me.t_j_Sostojba.Name = "t_j_Sostojba"
        Me.t_j_Sostojba.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(34.1931037902832R), Telerik.Reporting.Drawing.Unit.Mm(7.8692426681518555R))
        Me.t_j_Sostojba.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_j_Sostojba.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_j_Sostojba.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.t_j_Sostojba.TextWrap = True
        Me.t_j_Sostojba.Value = "Состојба" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Материјална"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.00003941853719879873R), Telerik.Reporting.Drawing.Unit.Inch(1.9255776405334473R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(7.095715045928955R), Telerik.Reporting.Drawing.Unit.Inch(0.0520833320915699R))
        Me.TextBox12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox12.Value = " "
        '
        't_J_Edmera
        '
        Me.t_J_Edmera.CanGrow = False
        Me.t_J_Edmera.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(64.0R), Telerik.Reporting.Drawing.Unit.Mm(29.897079467773438R))
        Me.t_J_Edmera.Name = "t_J_Edmera"
        Me.t_J_Edmera.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(23.36675453186035R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.t_J_Edmera.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Edmera.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Edmera.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Edmera.TextWrap = True
        Me.t_J_Edmera.Value = "Ед. Мера :"
        '
        'TextBox46
        '
        Me.TextBox46.CanGrow = False
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(89.81075286865234R), Telerik.Reporting.Drawing.Unit.Mm(29.897079467773438R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(31.998010635375977R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.TextWrap = True
        Me.TextBox46.Value = "=Fields.Art_EdMera"
        '
        't_J_Datum2
        '
        Me.t_J_Datum2.CanGrow = False
        Me.t_J_Datum2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(20.00200080871582R), Telerik.Reporting.Drawing.Unit.Mm(51.049766540527344R))
        Me.t_J_Datum2.Name = "t_J_Datum2"
        Me.t_J_Datum2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.00000762939453R), Telerik.Reporting.Drawing.Unit.Mm(7.8692426681518555R))
        Me.t_J_Datum2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Datum2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Datum2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.t_J_Datum2.TextWrap = True
        Me.t_J_Datum2.Value = "Датум"
        '
        't_j_cena
        '
        Me.t_j_cena.CanGrow = False
        Me.t_j_cena.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(0.908754289150238R), Telerik.Reporting.Drawing.Unit.Mm(37.8970832824707R))
        Me.t_j_cena.Name = "t_j_cena"
        Me.t_j_cena.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(27.940004348754883R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.t_j_cena.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_j_cena.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_j_cena.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_j_cena.TextWrap = True
        Me.t_j_cena.Value = "Цена  :"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.Format = "{0:N2}"
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Mm(30.36875343322754R), Telerik.Reporting.Drawing.Unit.Mm(37.8970832824707R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(27.940004348754883R), Telerik.Reporting.Drawing.Unit.Mm(3.997999429702759R))
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.TextWrap = True
        Me.TextBox2.Value = "=Fields.Art_Kart_Cena"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.6298806071281433R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1, Me.t_J_Potpisnik})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_J_Vkupno_Vlez, Me.txt_vkizlez, Me.Txt_Zal, Me.t_J_VkupZal, Me.t_J_Vkupno_Izlez, Me.txt_VkVlez})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.8503937721252441R), Telerik.Reporting.Drawing.Unit.Inch(0.07869953662157059R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.4409446716308594R), Telerik.Reporting.Drawing.Unit.Inch(0.5511808395385742R))
        Me.Panel1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        't_J_Vkupno_Vlez
        '
        Me.t_J_Vkupno_Vlez.Format = "{0:N2}"
        Me.t_J_Vkupno_Vlez.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.00003931257379008457R), Telerik.Reporting.Drawing.Unit.Inch(0.00003941853719879873R))
        Me.t_J_Vkupno_Vlez.Name = "t_J_Vkupno_Vlez"
        Me.t_J_Vkupno_Vlez.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.45657479763031R), Telerik.Reporting.Drawing.Unit.Inch(0.15748023986816406R))
        Me.t_J_Vkupno_Vlez.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_J_Vkupno_Vlez.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Vkupno_Vlez.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Vkupno_Vlez.Value = "Вкупно Влез :"
        '
        'txt_vkizlez
        '
        Me.txt_vkizlez.Format = "{0:N2}"
        Me.txt_vkizlez.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.496063232421875R), Telerik.Reporting.Drawing.Unit.Inch(0.1575590819120407R))
        Me.txt_vkizlez.Name = "txt_vkizlez"
        Me.txt_vkizlez.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.7874011993408203R), Telerik.Reporting.Drawing.Unit.Inch(0.15748023986816406R))
        Me.txt_vkizlez.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txt_vkizlez.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_vkizlez.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_vkizlez.Value = "TextBox15"
        '
        'Txt_Zal
        '
        Me.Txt_Zal.Format = "{0:N2}"
        Me.Txt_Zal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.496063232421875R), Telerik.Reporting.Drawing.Unit.Inch(0.31802240014076233R))
        Me.Txt_Zal.Name = "Txt_Zal"
        Me.Txt_Zal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.7874011993408203R), Telerik.Reporting.Drawing.Unit.Inch(0.15748023986816406R))
        Me.Txt_Zal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Txt_Zal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_Zal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Zal.Value = "TextBox15"
        '
        't_J_VkupZal
        '
        Me.t_J_VkupZal.Format = "{0:N2}"
        Me.t_J_VkupZal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.00003931257379008457R), Telerik.Reporting.Drawing.Unit.Inch(0.31802240014076233R))
        Me.t_J_VkupZal.Name = "t_J_VkupZal"
        Me.t_J_VkupZal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.45657479763031R), Telerik.Reporting.Drawing.Unit.Inch(0.15748023986816406R))
        Me.t_J_VkupZal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_J_VkupZal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_VkupZal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_VkupZal.Value = "Вкупно Залиха :"
        '
        't_J_Vkupno_Izlez
        '
        Me.t_J_Vkupno_Izlez.Format = "{0:N2}"
        Me.t_J_Vkupno_Izlez.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.00003931257379008457R), Telerik.Reporting.Drawing.Unit.Inch(0.1604633331298828R))
        Me.t_J_Vkupno_Izlez.Name = "t_J_Vkupno_Izlez"
        Me.t_J_Vkupno_Izlez.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.45657479763031R), Telerik.Reporting.Drawing.Unit.Inch(0.15748023986816406R))
        Me.t_J_Vkupno_Izlez.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_J_Vkupno_Izlez.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Vkupno_Izlez.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Vkupno_Izlez.Value = "Вкупно Излез :"
        '
        'txt_VkVlez
        '
        Me.txt_VkVlez.Format = "{0:N2}"
        Me.txt_VkVlez.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.496063232421875R), Telerik.Reporting.Drawing.Unit.Inch(0.0R))
        Me.txt_VkVlez.Name = "txt_VkVlez"
        Me.txt_VkVlez.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.7874011993408203R), Telerik.Reporting.Drawing.Unit.Inch(0.15748023986816406R))
        Me.txt_VkVlez.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txt_VkVlez.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_VkVlez.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_VkVlez.Value = "TextBox15"
        '
        't_J_Potpisnik
        '
        Me.t_J_Potpisnik.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.236220836639404R), Telerik.Reporting.Drawing.Unit.Inch(0.393659383058548R))
        Me.t_J_Potpisnik.Name = "t_J_Potpisnik"
        Me.t_J_Potpisnik.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.7322832345962524R), Telerik.Reporting.Drawing.Unit.Inch(0.23622067272663116R))
        Me.t_J_Potpisnik.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.t_J_Potpisnik.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_J_Potpisnik.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Potpisnik.Value = "М.П.   Овластен потписник"
        '
        'Mat_Materijalna_Kartica_Print_FRM_NOFinance
        '
        Me.DataSource = Me.RptSQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.PageHeaderSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "Mat_Materijalna_Kartica_Print_FRM"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(15.0R))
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
        Me.Width = Telerik.Reporting.Drawing.Unit.Inch(7.095754623413086R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
    ''' <summary>
    ''' Acts as the report's DataSource, so every =Fields expression in the report is resolved
    ''' against its select command, which is loaded from resources.
    ''' </summary>
    Friend WithEvents RptSQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents PageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents t_J_faqja As Telerik.Reporting.TextBox
    ''' <summary>
    ''' textBox26, textBox28 and textBox27 sit side by side and print as "PageNumber / PageCount"
    ''' beside t_J_faqja.
    ''' </summary>
    Friend WithEvents textBox26 As Telerik.Reporting.TextBox
    Friend WithEvents textBox27 As Telerik.Reporting.TextBox
    Friend WithEvents textBox28 As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents t_J_edb As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The txt_F boxes start as a single space and cannot grow or wrap, so long values are clipped
    ''' to 44 mm, or 119 mm for the address.
    ''' </summary>
    Friend WithEvents txt_FEDB As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Deponent As Telerik.Reporting.TextBox
    Friend WithEvents txt_FDeponent1 As Telerik.Reporting.TextBox
    Friend WithEvents t_j_Ziro As Telerik.Reporting.TextBox
    Friend WithEvents txt_FZiro1 As Telerik.Reporting.TextBox
    Friend WithEvents txt_FAdresa As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Carries the placeholder "TextBox1" until a value is assigned, which Friend access allows
    ''' from elsewhere in the assembly.
    ''' </summary>
    Friend WithEvents txt_FEmriFirme As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' InitializeComponent sets no image here, and Stretch sizing scales any assigned image to 54.2
    ''' by 29.9 mm regardless of its proportions.
    ''' </summary>
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents t_J_Sifra As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Titulli As Telerik.Reporting.TextBox
    Friend WithEvents t_J_EmriArt As Telerik.Reporting.TextBox
    Friend WithEvents t_J_OdDatum As Telerik.Reporting.TextBox
    Friend WithEvents t_J_DoDatum As Telerik.Reporting.TextBox
    ''' <summary>
    ''' These value boxes start with copies of the label texts, which print unless the boxes are
    ''' overwritten.
    ''' </summary>
    Friend WithEvents txt_DoDatum As Telerik.Reporting.TextBox
    Friend WithEvents txt_OdDatum As Telerik.Reporting.TextBox
    Friend WithEvents txt_ArtEmri As Telerik.Reporting.TextBox
    Friend WithEvents txt_ArtSifra As Telerik.Reporting.TextBox
    Friend WithEvents t_J_rbr As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Brdok As Telerik.Reporting.TextBox
    Friend WithEvents t_J_NazivDok As Telerik.Reporting.TextBox
    Friend WithEvents t_j_vLEZ As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Starts with the date label text "Од Датум :", as does txt_ProdMestoIme.
    ''' </summary>
    Friend WithEvents txt_ProdMesto As Telerik.Reporting.TextBox
    Friend WithEvents t_J_OrgEd As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Ime As Telerik.Reporting.TextBox
    Friend WithEvents txt_ProdMestoIme As Telerik.Reporting.TextBox
    Friend WithEvents t_j_izlez As Telerik.Reporting.TextBox
    Friend WithEvents t_j_Sostojba As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    ''' <summary>
    ''' The three total boxes start as "TextBox15" and use {0:N2}, so an assigned number prints with
    ''' digit grouping and two decimals.
    ''' </summary>
    Friend WithEvents txt_VkVlez As Telerik.Reporting.TextBox
    Friend WithEvents txt_vkizlez As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Zal As Telerik.Reporting.TextBox
    Friend WithEvents t_J_VkupZal As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Vkupno_Izlez As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Vkupno_Vlez As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Potpisnik As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Edmera As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Bound to Art_EdMera, while the other article header values come from plain text boxes.
    ''' </summary>
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Prints the date part of Art_Kart_Datum with the short-date format {0:d}, dropping any time
    ''' of day.
    ''' </summary>
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Obraz As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Datum2 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Only the bilingual branch changes this label; the Albanian branch keeps its designer text
    ''' "Цена  :".
    ''' </summary>
    Friend WithEvents t_j_cena As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Bound to Art_Kart_Cena with {0:N2}, so a price prints with two decimals.
    ''' </summary>
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox

End Class
