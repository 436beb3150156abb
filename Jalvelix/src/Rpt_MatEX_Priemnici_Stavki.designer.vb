Partial Class Rpt_MatEX_Priemnici_Stavki
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
    Dim group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
    Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
    Dim styleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
    Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
    Dim styleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
    Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
    Me.TextBox48 = New Telerik.Reporting.TextBox()
    Me.TextBox49 = New Telerik.Reporting.TextBox()
    Me.TextBox51 = New Telerik.Reporting.TextBox()
    Me.TextBox52 = New Telerik.Reporting.TextBox()
    Me.T_j_vKUPNO = New Telerik.Reporting.TextBox()
    Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
    Me.t_J_Rbr = New Telerik.Reporting.TextBox()
    Me.t_J_Shifra = New Telerik.Reporting.TextBox()
    Me.t_J_Artikal = New Telerik.Reporting.TextBox()
    Me.t_J_Edmera = New Telerik.Reporting.TextBox()
    Me.t_J_Kolicina = New Telerik.Reporting.TextBox()
    Me.t_J_nab_Cena_Bez_DDV = New Telerik.Reporting.TextBox()
    Me.t_J_Nab_Iznos = New Telerik.Reporting.TextBox()
    Me.t_J_TarifaDDV = New Telerik.Reporting.TextBox()
    Me.t_J_Pro_CenaSODDV = New Telerik.Reporting.TextBox()
    Me.t_J_ProdIznosSoDDV = New Telerik.Reporting.TextBox()
    Me.t_j_pRO_ddv = New Telerik.Reporting.TextBox()
    Me.t_J_Nab_DDV = New Telerik.Reporting.TextBox()
    Me.RptSQL = New Telerik.Reporting.SqlDataSource()
    Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
    Me.textBox28 = New Telerik.Reporting.TextBox()
    Me.textBox27 = New Telerik.Reporting.TextBox()
    Me.textBox26 = New Telerik.Reporting.TextBox()
    Me.t_J_Strana = New Telerik.Reporting.TextBox()
    Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
    Me.Panel2 = New Telerik.Reporting.Panel()
    Me.t_J_Vkup_Nab_Vred_SO_DDV = New Telerik.Reporting.TextBox()
    Me.TextBox75 = New Telerik.Reporting.TextBox()
    Me.t_nabcenasoddv = New Telerik.Reporting.TextBox()
    Me.t_J_Prod_VredSODDV = New Telerik.Reporting.TextBox()
    Me.Panel1 = New Telerik.Reporting.Panel()
    Me.t_J_Prod_DDV = New Telerik.Reporting.TextBox()
    Me.T_j_Prod_Iznos_so_DDV = New Telerik.Reporting.TextBox()
    Me.t_J_Tarifa = New Telerik.Reporting.TextBox()
    Me.t_J_DDV = New Telerik.Reporting.TextBox()
    Me.t_j_nAB_ddv2 = New Telerik.Reporting.TextBox()
    Me.t_J_Nab_Iznos_Bez_DDV = New Telerik.Reporting.TextBox()
    Me.TextBox60 = New Telerik.Reporting.TextBox()
    Me.TextBox61 = New Telerik.Reporting.TextBox()
    Me.t_nab_DDV5 = New Telerik.Reporting.TextBox()
    Me.t_nab_Iznos_5 = New Telerik.Reporting.TextBox()
    Me.TextBox64 = New Telerik.Reporting.TextBox()
    Me.t_prod_5 = New Telerik.Reporting.TextBox()
    Me.t_prodDDV_5 = New Telerik.Reporting.TextBox()
    Me.t_prodDDV_18 = New Telerik.Reporting.TextBox()
    Me.t_prod_18 = New Telerik.Reporting.TextBox()
    Me.TextBox69 = New Telerik.Reporting.TextBox()
    Me.t_nab_Iznos_18 = New Telerik.Reporting.TextBox()
    Me.t_nab_DDV18 = New Telerik.Reporting.TextBox()
    Me.t_marza18 = New Telerik.Reporting.TextBox()
    Me.t_marza5 = New Telerik.Reporting.TextBox()
    Me.TextBox36 = New Telerik.Reporting.TextBox()
    Me.detail = New Telerik.Reporting.DetailSection()
    Me.TextBox16 = New Telerik.Reporting.TextBox()
    Me.TextBox17 = New Telerik.Reporting.TextBox()
    Me.TextBox18 = New Telerik.Reporting.TextBox()
    Me.TextBox19 = New Telerik.Reporting.TextBox()
    Me.TextBox20 = New Telerik.Reporting.TextBox()
    Me.TextBox21 = New Telerik.Reporting.TextBox()
    Me.TextBox22 = New Telerik.Reporting.TextBox()
    Me.TextBox24 = New Telerik.Reporting.TextBox()
    Me.TextBox29 = New Telerik.Reporting.TextBox()
    Me.TextBox30 = New Telerik.Reporting.TextBox()
    Me.TextBox31 = New Telerik.Reporting.TextBox()
    Me.TextBox23 = New Telerik.Reporting.TextBox()
    Me.TextBox43 = New Telerik.Reporting.TextBox()
    Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
    Me.pictureBox1 = New Telerik.Reporting.PictureBox()
    Me.t_Emri = New Telerik.Reporting.TextBox()
    Me.t_mesto = New Telerik.Reporting.TextBox()
    Me.t_J_Mesto = New Telerik.Reporting.TextBox()
    Me.t_edb = New Telerik.Reporting.TextBox()
    Me.t_J_EDB = New Telerik.Reporting.TextBox()
    Me.t_Titulli = New Telerik.Reporting.TextBox()
    Me.T_J_BrDok = New Telerik.Reporting.TextBox()
    Me.t_Dobavuvac = New Telerik.Reporting.TextBox()
    Me.T_J_Dobavuvac = New Telerik.Reporting.TextBox()
    Me.t_DobavuvacIme = New Telerik.Reporting.TextBox()
    Me.t_J_ImeDobavuvac = New Telerik.Reporting.TextBox()
    Me.t_Brdok = New Telerik.Reporting.TextBox()
    Me.t_J_BrFakt = New Telerik.Reporting.TextBox()
    Me.t_BrFaktura = New Telerik.Reporting.TextBox()
    Me.t_J_datum = New Telerik.Reporting.TextBox()
    Me.TextBox14 = New Telerik.Reporting.TextBox()
    Me.T_J_Org_Edinica = New Telerik.Reporting.TextBox()
    Me.txt_ProdMesto = New Telerik.Reporting.TextBox()
    Me.txt_ProdMestoEmri = New Telerik.Reporting.TextBox()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'labelsGroupFooterSection
    '
    Me.labelsGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.1900463104248047R)
    Me.labelsGroupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox48, Me.TextBox49, Me.TextBox51, Me.TextBox52, Me.T_j_vKUPNO})
    Me.labelsGroupFooterSection.Name = "labelsGroupFooterSection"
    Me.labelsGroupFooterSection.Style.BackgroundColor = System.Drawing.Color.Empty
    Me.labelsGroupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
    Me.labelsGroupFooterSection.Style.Visible = True
    '
    'TextBox48
    '
    Me.TextBox48.Format = "{0:N2}"
    Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(9.454151153564453R), Telerik.Reporting.Drawing.Unit.Inch(7.904900121502578E-05R))
    Me.TextBox48.Name = "TextBox48"
    Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9877578020095825R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
    Me.TextBox48.Style.Font.Bold = True
    Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
    Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox48.TextWrap = False
    Me.TextBox48.Value = "=SUM(Fields.PRODDV)"
    '
    'TextBox49
    '
    Me.TextBox49.Format = "{0:N2}"
    Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(8.464567184448242R), Telerik.Reporting.Drawing.Unit.Inch(7.904900121502578E-05R))
    Me.TextBox49.Name = "TextBox49"
    Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9877573847770691R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
    Me.TextBox49.Style.Font.Bold = True
    Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
    Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox49.TextWrap = False
    Me.TextBox49.Value = "=SUM(Fields.PROIZNOS)"
    '
    'TextBox51
    '
    Me.TextBox51.Format = "{0:N2}"
    Me.TextBox51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.027067184448242R), Telerik.Reporting.Drawing.Unit.Inch(7.904900121502578E-05R))
    Me.TextBox51.Name = "TextBox51"
    Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841732382774353R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
    Me.TextBox51.Style.Font.Bold = True
    Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
    Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox51.TextWrap = False
    Me.TextBox51.Value = "=SUM(Fields.NABDDV)"
    '
    'TextBox52
    '
    Me.TextBox52.Format = "{0:N2}"
    Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.037484169006348R), Telerik.Reporting.Drawing.Unit.Inch(7.904900121502578E-05R))
    Me.TextBox52.Name = "TextBox52"
    Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841732382774353R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
    Me.TextBox52.Style.Font.Bold = True
    Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
    Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox52.TextWrap = False
    Me.TextBox52.Value = "=SUM(Fields.NABIZNOSBEZDDV)"
    '
    'T_j_vKUPNO
    '
    Me.T_j_vKUPNO.Format = "{0:N2}"
    Me.T_j_vKUPNO.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.4015748500823975R), Telerik.Reporting.Drawing.Unit.Inch(0R))
    Me.T_j_vKUPNO.Name = "T_j_vKUPNO"
    Me.T_j_vKUPNO.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.6566632986068726R), Telerik.Reporting.Drawing.Unit.Inch(0.17488819360733032R))
    Me.T_j_vKUPNO.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
    Me.T_j_vKUPNO.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
    Me.T_j_vKUPNO.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.T_j_vKUPNO.TextWrap = False
    Me.T_j_vKUPNO.Value = "Вкупно :"
    '
    'labelsGroupHeaderSection
    '
    Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.2649470865726471R)
    Me.labelsGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_J_Rbr, Me.t_J_Shifra, Me.t_J_Artikal, Me.t_J_Edmera, Me.t_J_Kolicina, Me.t_J_nab_Cena_Bez_DDV, Me.t_J_Nab_Iznos, Me.t_J_TarifaDDV, Me.t_J_Pro_CenaSODDV, Me.t_J_ProdIznosSoDDV, Me.t_j_pRO_ddv, Me.t_J_Nab_DDV})
    Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
    Me.labelsGroupHeaderSection.PrintOnEveryPage = True
    Me.labelsGroupHeaderSection.Style.BackgroundColor = System.Drawing.Color.Empty
    Me.labelsGroupHeaderSection.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
    Me.labelsGroupHeaderSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
    '
    't_J_Rbr
    '
    Me.t_J_Rbr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.04343922808766365R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
    Me.t_J_Rbr.Name = "t_J_Rbr"
    Me.t_J_Rbr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.2715214192867279R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
    Me.t_J_Rbr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.t_J_Rbr.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_J_Rbr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_J_Rbr.Value = "Р.Бр."
    '
    't_J_Shifra
    '
    Me.t_J_Shifra.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.31503939628601074R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
    Me.t_J_Shifra.Name = "t_J_Shifra"
    Me.t_J_Shifra.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5904723405838013R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
    Me.t_J_Shifra.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.t_J_Shifra.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_J_Shifra.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_J_Shifra.Value = "Шифра"
    '
    't_J_Artikal
    '
    Me.t_J_Artikal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.9055907726287842R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
    Me.t_J_Artikal.Name = "t_J_Artikal"
    Me.t_J_Artikal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.086456775665283R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
    Me.t_J_Artikal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.t_J_Artikal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_J_Artikal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_J_Artikal.Value = "Артикли"
    '
    't_J_Edmera
    '
    Me.t_J_Edmera.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.992126226425171R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
    Me.t_J_Edmera.Name = "t_J_Edmera"
    Me.t_J_Edmera.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.3933863341808319R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
    Me.t_J_Edmera.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.t_J_Edmera.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_J_Edmera.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_J_Edmera.Value = "Един. Мера"
    '
    't_J_Kolicina
    '
    Me.t_J_Kolicina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.3855912685394287R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
    Me.t_J_Kolicina.Name = "t_J_Kolicina"
    Me.t_J_Kolicina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.6693689227104187R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
    Me.t_J_Kolicina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.t_J_Kolicina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_J_Kolicina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_J_Kolicina.Value = "Количина"
    '
    't_J_nab_Cena_Bez_DDV
    '
    Me.t_J_nab_Cena_Bez_DDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.055038928985596R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
    Me.t_J_nab_Cena_Bez_DDV.Name = "t_J_nab_Cena_Bez_DDV"
    Me.t_J_nab_Cena_Bez_DDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
    Me.t_J_nab_Cena_Bez_DDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.t_J_nab_Cena_Bez_DDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_J_nab_Cena_Bez_DDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_J_nab_Cena_Bez_DDV.Value = "Набавна цена без ДДВ"
    '
    't_J_Nab_Iznos
    '
    Me.t_J_Nab_Iznos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.039291858673096R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
    Me.t_J_Nab_Iznos.Name = "t_J_Nab_Iznos"
    Me.t_J_Nab_Iznos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
    Me.t_J_Nab_Iznos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.t_J_Nab_Iznos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_J_Nab_Iznos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_J_Nab_Iznos.Value = "Набавен износ без ДДВ"
    '
    't_J_TarifaDDV
    '
    Me.t_J_TarifaDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.007874011993408R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
    Me.t_J_TarifaDDV.Name = "t_J_TarifaDDV"
    Me.t_J_TarifaDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.46877941489219666R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
    Me.t_J_TarifaDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.t_J_TarifaDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_J_TarifaDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_J_TarifaDDV.Value = "Тарифа на ДДВ"
    '
    't_J_Pro_CenaSODDV
    '
    Me.t_J_Pro_CenaSODDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.480316638946533R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
    Me.t_J_Pro_CenaSODDV.Name = "t_J_Pro_CenaSODDV"
    Me.t_J_Pro_CenaSODDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
    Me.t_J_Pro_CenaSODDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.t_J_Pro_CenaSODDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_J_Pro_CenaSODDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_J_Pro_CenaSODDV.Value = "Продажна цена со ДДВ"
    '
    't_J_ProdIznosSoDDV
    '
    Me.t_J_ProdIznosSoDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(8.464567184448242R), Telerik.Reporting.Drawing.Unit.Inch(0.000118255615234375R))
    Me.t_J_ProdIznosSoDDV.Name = "t_J_ProdIznosSoDDV"
    Me.t_J_ProdIznosSoDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
    Me.t_J_ProdIznosSoDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.t_J_ProdIznosSoDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_J_ProdIznosSoDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_J_ProdIznosSoDDV.Value = "Продажен износ со ДДВ"
    '
    't_j_pRO_ddv
    '
    Me.t_j_pRO_ddv.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(9.448819160461426R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
    Me.t_j_pRO_ddv.Name = "t_j_pRO_ddv"
    Me.t_j_pRO_ddv.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
    Me.t_j_pRO_ddv.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.t_j_pRO_ddv.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_j_pRO_ddv.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_j_pRO_ddv.Value = "Продажен ДДВ"
    '
    't_J_Nab_DDV
    '
    Me.t_J_Nab_DDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.027284145355225R), Telerik.Reporting.Drawing.Unit.Inch(0R))
    Me.t_J_Nab_DDV.Name = "t_J_Nab_DDV"
    Me.t_J_Nab_DDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
    Me.t_J_Nab_DDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.t_J_Nab_DDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_J_Nab_DDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_J_Nab_DDV.Value = "Набавен ДДВ"
    '
    'RptSQL
    '
    Me.RptSQL.Name = "RptSQL"
    '
    'pageHeader
    '
    Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Inch(0.20000021159648895R)
    Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.textBox28, Me.textBox27, Me.textBox26, Me.t_J_Strana})
    Me.pageHeader.Name = "pageHeader"
    '
    'textBox28
    '
    Me.textBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.459251403808594R), Telerik.Reporting.Drawing.Unit.Cm(0R))
    Me.textBox28.Name = "textBox28"
    Me.textBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25360050797462463R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
    Me.textBox28.Style.Font.Name = "Tahoma"
    Me.textBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.textBox28.Value = "/"
    '
    'textBox27
    '
    Me.textBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.697376251220703R), Telerik.Reporting.Drawing.Unit.Cm(0R))
    Me.textBox27.Name = "textBox27"
    Me.textBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
    Me.textBox27.Style.Font.Name = "Tahoma"
    Me.textBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.textBox27.Value = "= PageCount"
    '
    'textBox26
    '
    Me.textBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.691959381103516R), Telerik.Reporting.Drawing.Unit.Cm(0R))
    Me.textBox26.Name = "textBox26"
    Me.textBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
    Me.textBox26.Style.Font.Name = "Tahoma"
    Me.textBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.textBox26.Value = "= PageNumber"
    '
    't_J_Strana
    '
    Me.t_J_Strana.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
    Me.t_J_Strana.Name = "t_J_Strana"
    Me.t_J_Strana.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.691758632659912R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
    Me.t_J_Strana.Style.Font.Name = "Tahoma"
    Me.t_J_Strana.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.t_J_Strana.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_J_Strana.Value = "Страна :"
    '
    'reportFooter
    '
    Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Inch(0.8021067380905151R)
    Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel2, Me.Panel1})
    Me.reportFooter.Name = "reportFooter"
    '
    'Panel2
    '
    Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_J_Vkup_Nab_Vred_SO_DDV, Me.TextBox75, Me.t_nabcenasoddv, Me.t_J_Prod_VredSODDV})
    Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.8002001047134399R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
    Me.Panel2.Name = "Panel2"
    Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.9997992515563965R), Telerik.Reporting.Drawing.Unit.Cm(1.8000010251998901R))
    '
    't_J_Vkup_Nab_Vred_SO_DDV
    '
    Me.t_J_Vkup_Nab_Vred_SO_DDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.27551162242889404R), Telerik.Reporting.Drawing.Unit.Inch(0.020810656249523163R))
    Me.t_J_Vkup_Nab_Vred_SO_DDV.Name = "t_J_Vkup_Nab_Vred_SO_DDV"
    Me.t_J_Vkup_Nab_Vred_SO_DDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.1023621559143066R), Telerik.Reporting.Drawing.Unit.Inch(0.29879826307296753R))
    Me.t_J_Vkup_Nab_Vred_SO_DDV.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
    Me.t_J_Vkup_Nab_Vred_SO_DDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.t_J_Vkup_Nab_Vred_SO_DDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_J_Vkup_Nab_Vred_SO_DDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_J_Vkup_Nab_Vred_SO_DDV.Value = "Вкупна набавна вредност со ДДВ"
    '
    'TextBox75
    '
    Me.TextBox75.Format = "{0:N2}"
    Me.TextBox75.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.6141732931137085R), Telerik.Reporting.Drawing.Unit.Inch(0.34052127599716187R))
    Me.TextBox75.Name = "TextBox75"
    Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.1023621559143066R), Telerik.Reporting.Drawing.Unit.Inch(0.29879826307296753R))
    Me.TextBox75.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
    Me.TextBox75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.TextBox75.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox75.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox75.Value = "= SUM(Fields.PROIZNOSSODDV)"
    '
    't_nabcenasoddv
    '
    Me.t_nabcenasoddv.Format = "{0:N2}"
    Me.t_nabcenasoddv.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.27551162242889404R), Telerik.Reporting.Drawing.Unit.Inch(0.34052127599716187R))
    Me.t_nabcenasoddv.Name = "t_nabcenasoddv"
    Me.t_nabcenasoddv.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.1023621559143066R), Telerik.Reporting.Drawing.Unit.Inch(0.29879826307296753R))
    Me.t_nabcenasoddv.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
    Me.t_nabcenasoddv.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.t_nabcenasoddv.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_nabcenasoddv.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_nabcenasoddv.Value = "=SUM(Fields.NABIZNOSSODDV)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
    '
    't_J_Prod_VredSODDV
    '
    Me.t_J_Prod_VredSODDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.6141732931137085R), Telerik.Reporting.Drawing.Unit.Inch(0.04164399206638336R))
    Me.t_J_Prod_VredSODDV.Name = "t_J_Prod_VredSODDV"
    Me.t_J_Prod_VredSODDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.1023621559143066R), Telerik.Reporting.Drawing.Unit.Inch(0.29879826307296753R))
    Me.t_J_Prod_VredSODDV.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
    Me.t_J_Prod_VredSODDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.t_J_Prod_VredSODDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_J_Prod_VredSODDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_J_Prod_VredSODDV.Value = "Вкупна продажна вредност со ДДВ"
    '
    'Panel1
    '
    Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_J_Prod_DDV, Me.T_j_Prod_Iznos_so_DDV, Me.t_J_Tarifa, Me.t_J_DDV, Me.t_j_nAB_ddv2, Me.t_J_Nab_Iznos_Bez_DDV, Me.TextBox60, Me.TextBox61, Me.t_nab_DDV5, Me.t_nab_Iznos_5, Me.TextBox64, Me.t_prod_5, Me.t_prodDDV_5, Me.t_prodDDV_18, Me.t_prod_18, Me.TextBox69, Me.t_nab_Iznos_18, Me.t_nab_DDV18, Me.t_marza18, Me.t_marza5, Me.TextBox36})
    Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.251968860626221R), Telerik.Reporting.Drawing.Unit.Inch(0.03937043622136116R))
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(5.9842529296875R), Telerik.Reporting.Drawing.Unit.Inch(0.7627363204956055R))
    Me.Panel1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
    Me.Panel1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
    Me.Panel1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
    Me.Panel1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
    '
    't_J_Prod_DDV
    '
    Me.t_J_Prod_DDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.893696308135986R), Telerik.Reporting.Drawing.Unit.Inch(3.941853719879873E-05R))
    Me.t_J_Prod_DDV.Name = "t_J_Prod_DDV"
    Me.t_J_Prod_DDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.0851143598556519R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
    Me.t_J_Prod_DDV.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
    Me.t_J_Prod_DDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.t_J_Prod_DDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_J_Prod_DDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_J_Prod_DDV.Value = "Продажен ДДВ"
    '
    'T_j_Prod_Iznos_so_DDV
    '
    Me.T_j_Prod_Iznos_so_DDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.909444570541382R), Telerik.Reporting.Drawing.Unit.Inch(0R))
    Me.T_j_Prod_Iznos_so_DDV.Name = "T_j_Prod_Iznos_so_DDV"
    Me.T_j_Prod_Iznos_so_DDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
    Me.T_j_Prod_Iznos_so_DDV.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
    Me.T_j_Prod_Iznos_so_DDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.T_j_Prod_Iznos_so_DDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.T_j_Prod_Iznos_so_DDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.T_j_Prod_Iznos_so_DDV.Value = "Продажен износ со ДДВ"
    '
    't_J_Tarifa
    '
    Me.t_J_Tarifa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0R), Telerik.Reporting.Drawing.Unit.Inch(0.0022735595703125R))
    Me.t_J_Tarifa.Name = "t_J_Tarifa"
    Me.t_J_Tarifa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4980611801147461R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
    Me.t_J_Tarifa.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
    Me.t_J_Tarifa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.t_J_Tarifa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_J_Tarifa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_J_Tarifa.Value = " "
    '
    't_J_DDV
    '
    Me.t_J_DDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.4981399178504944R), Telerik.Reporting.Drawing.Unit.Inch(0.0022735595703125R))
    Me.t_J_DDV.Name = "t_J_DDV"
    Me.t_J_DDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4638727605342865R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
    Me.t_J_DDV.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
    Me.t_J_DDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.t_J_DDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_J_DDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_J_DDV.Value = "Тарифа на ДДВ"
    '
    't_j_nAB_ddv2
    '
    Me.t_j_nAB_ddv2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.9463433027267456R), Telerik.Reporting.Drawing.Unit.Inch(0.0022735595703125R))
    Me.t_j_nAB_ddv2.Name = "t_j_nAB_ddv2"
    Me.t_j_nAB_ddv2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
    Me.t_j_nAB_ddv2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
    Me.t_j_nAB_ddv2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.t_j_nAB_ddv2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_j_nAB_ddv2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_j_nAB_ddv2.Value = "Набавен ДДВ"
    '
    't_J_Nab_Iznos_Bez_DDV
    '
    Me.t_J_Nab_Iznos_Bez_DDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.962091326713562R), Telerik.Reporting.Drawing.Unit.Inch(0.002273347694426775R))
    Me.t_J_Nab_Iznos_Bez_DDV.Name = "t_J_Nab_Iznos_Bez_DDV"
    Me.t_J_Nab_Iznos_Bez_DDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
    Me.t_J_Nab_Iznos_Bez_DDV.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
    Me.t_J_Nab_Iznos_Bez_DDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.t_J_Nab_Iznos_Bez_DDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_J_Nab_Iznos_Bez_DDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_J_Nab_Iznos_Bez_DDV.Value = "Набавен износ без ДДВ"
    '
    'TextBox60
    '
    Me.TextBox60.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.03937053680419922R), Telerik.Reporting.Drawing.Unit.Inch(0.5046717524528503R))
    Me.TextBox60.Name = "TextBox60"
    Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.45869067311286926R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
    Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox60.Value = "Т 2"
    '
    'TextBox61
    '
    Me.TextBox61.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.03937053680419922R), Telerik.Reporting.Drawing.Unit.Inch(0.26041698455810547R))
    Me.TextBox61.Name = "TextBox61"
    Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.45869067311286926R), Telerik.Reporting.Drawing.Unit.Inch(0.24417559802532196R))
    Me.TextBox61.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
    Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox61.Value = "Т 1"
    '
    't_nab_DDV5
    '
    Me.t_nab_DDV5.Format = "{0:N2}"
    Me.t_nab_DDV5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.9463433027267456R), Telerik.Reporting.Drawing.Unit.Inch(0.26041698455810547R))
    Me.t_nab_DDV5.Name = "t_nab_DDV5"
    Me.t_nab_DDV5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.24417592585086823R))
    Me.t_nab_DDV5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
    Me.t_nab_DDV5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.t_nab_DDV5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_nab_DDV5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_nab_DDV5.Value = ""
    '
    't_nab_Iznos_5
    '
    Me.t_nab_Iznos_5.Format = "{0:N2}"
    Me.t_nab_Iznos_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.962091326713562R), Telerik.Reporting.Drawing.Unit.Inch(0.2604168653488159R))
    Me.t_nab_Iznos_5.Name = "t_nab_Iznos_5"
    Me.t_nab_Iznos_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.24417592585086823R))
    Me.t_nab_Iznos_5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
    Me.t_nab_Iznos_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.t_nab_Iznos_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_nab_Iznos_5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_nab_Iznos_5.Value = ""
    '
    'TextBox64
    '
    Me.TextBox64.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.4981399178504944R), Telerik.Reporting.Drawing.Unit.Inch(0.260417103767395R))
    Me.TextBox64.Name = "TextBox64"
    Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.4638727605342865R), Telerik.Reporting.Drawing.Unit.Inch(0.24417559802532196R))
    Me.TextBox64.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
    Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox64.Value = "5 %"
    '
    't_prod_5
    '
    Me.t_prod_5.Format = "{0:N2}"
    Me.t_prod_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.909444570541382R), Telerik.Reporting.Drawing.Unit.Inch(0.2581435441970825R))
    Me.t_prod_5.Name = "t_prod_5"
    Me.t_prod_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.25810402631759644R))
    Me.t_prod_5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
    Me.t_prod_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.t_prod_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_prod_5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_prod_5.Value = ""
    '
    't_prodDDV_5
    '
    Me.t_prodDDV_5.Format = "{0:N2}"
    Me.t_prodDDV_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.893696308135986R), Telerik.Reporting.Drawing.Unit.Inch(0.25818294286727905R))
    Me.t_prodDDV_5.Name = "t_prodDDV_5"
    Me.t_prodDDV_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.0064139366149902R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
    Me.t_prodDDV_5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
    Me.t_prodDDV_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.t_prodDDV_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_prodDDV_5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_prodDDV_5.Value = ""
    '
    't_prodDDV_18
    '
    Me.t_prodDDV_18.Format = "{0:N2}"
    Me.t_prodDDV_18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.893657207489014R), Telerik.Reporting.Drawing.Unit.Inch(0.5163264870643616R))
    Me.t_prodDDV_18.Name = "t_prodDDV_18"
    Me.t_prodDDV_18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.0064533948898315R), Telerik.Reporting.Drawing.Unit.Inch(0.24640974402427673R))
    Me.t_prodDDV_18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.t_prodDDV_18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_prodDDV_18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_prodDDV_18.Value = ""
    '
    't_prod_18
    '
    Me.t_prod_18.Format = "{0:N2}"
    Me.t_prod_18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.914489984512329R), Telerik.Reporting.Drawing.Unit.Inch(0.5163264870643616R))
    Me.t_prod_18.Name = "t_prod_18"
    Me.t_prod_18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.24640974402427673R))
    Me.t_prod_18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.t_prod_18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_prod_18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_prod_18.Value = ""
    '
    'TextBox69
    '
    Me.TextBox69.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.49814000725746155R), Telerik.Reporting.Drawing.Unit.Inch(0.5046717524528503R))
    Me.TextBox69.Name = "TextBox69"
    Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.46387243270874023R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
    Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.TextBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox69.Value = "18 %"
    '
    't_nab_Iznos_18
    '
    Me.t_nab_Iznos_18.Format = "{0:N2}"
    Me.t_nab_Iznos_18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.9620914459228516R), Telerik.Reporting.Drawing.Unit.Inch(0.5046717524528503R))
    Me.t_nab_Iznos_18.Name = "t_nab_Iznos_18"
    Me.t_nab_Iznos_18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
    Me.t_nab_Iznos_18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.t_nab_Iznos_18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_nab_Iznos_18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_nab_Iznos_18.Value = ""
    '
    't_nab_DDV18
    '
    Me.t_nab_DDV18.Format = "{0:N2}"
    Me.t_nab_DDV18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.946056842803955R), Telerik.Reporting.Drawing.Unit.Inch(0.5046717524528503R))
    Me.t_nab_DDV18.Name = "t_nab_DDV18"
    Me.t_nab_DDV18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.24640974402427673R))
    Me.t_nab_DDV18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.t_nab_DDV18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_nab_DDV18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_nab_DDV18.Value = ""
    '
    't_marza18
    '
    Me.t_marza18.Format = "{0:N2}"
    Me.t_marza18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.9305946826934814R), Telerik.Reporting.Drawing.Unit.Inch(0.5126902461051941R))
    Me.t_marza18.Name = "t_marza18"
    Me.t_marza18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.24640974402427673R))
    Me.t_marza18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.t_marza18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_marza18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_marza18.Value = ""
    '
    't_marza5
    '
    Me.t_marza5.Format = "{0:N2}"
    Me.t_marza5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.9305946826934814R), Telerik.Reporting.Drawing.Unit.Inch(0.2522735595703125R))
    Me.t_marza5.Name = "t_marza5"
    Me.t_marza5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
    Me.t_marza5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
    Me.t_marza5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.t_marza5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_marza5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_marza5.Value = ""
    '
    'TextBox36
    '
    Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.9305946826934814R), Telerik.Reporting.Drawing.Unit.Inch(0.0022735595703125R))
    Me.TextBox36.Name = "TextBox36"
    Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841729998588562R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
    Me.TextBox36.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
    Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox36.Value = "Маржа"
    '
    'detail
    '
    Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.17492760717868805R)
    Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox24, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox23, Me.TextBox43})
    Me.detail.Name = "detail"
    Me.detail.Style.BackgroundColor = System.Drawing.Color.Empty
    Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
    '
    'TextBox16
    '
    Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.31503942608833313R), Telerik.Reporting.Drawing.Unit.Inch(3.963046765420586E-05R))
    Me.TextBox16.Name = "TextBox16"
    Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5904724597930908R), Telerik.Reporting.Drawing.Unit.Inch(0.1748880296945572R))
    Me.TextBox16.Style.Font.Bold = True
    Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox16.TextWrap = False
    Me.TextBox16.Value = "=Fields.SIFRA"
    '
    'TextBox17
    '
    Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.04343922808766365R), Telerik.Reporting.Drawing.Unit.Inch(3.941853719879873E-05R))
    Me.TextBox17.Name = "TextBox17"
    Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.2715214192867279R), Telerik.Reporting.Drawing.Unit.Inch(0.17488819360733032R))
    Me.TextBox17.Style.Font.Bold = True
    Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox17.TextWrap = False
    Me.TextBox17.Value = "=Fields.RBR"
    '
    'TextBox18
    '
    Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.992126226425171R), Telerik.Reporting.Drawing.Unit.Inch(0R))
    Me.TextBox18.Name = "TextBox18"
    Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.39338621497154236R), Telerik.Reporting.Drawing.Unit.Inch(0.17492760717868805R))
    Me.TextBox18.Style.Font.Bold = True
    Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox18.TextWrap = False
    Me.TextBox18.Value = "=Fields.EDMERA"
    '
    'TextBox19
    '
    Me.TextBox19.Format = "{0:N2}"
    Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.3855907917022705R), Telerik.Reporting.Drawing.Unit.Inch(0R))
    Me.TextBox19.Name = "TextBox19"
    Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.6693691611289978R), Telerik.Reporting.Drawing.Unit.Inch(0.17492760717868805R))
    Me.TextBox19.Style.Font.Bold = True
    Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
    Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox19.TextWrap = False
    Me.TextBox19.Value = "=Fields.KOLICINA"
    '
    'TextBox20
    '
    Me.TextBox20.Format = "{0:N2}"
    Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.055038928985596R), Telerik.Reporting.Drawing.Unit.Inch(0R))
    Me.TextBox20.Name = "TextBox20"
    Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841732382774353R), Telerik.Reporting.Drawing.Unit.Inch(0.17488819360733032R))
    Me.TextBox20.Style.Font.Bold = True
    Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
    Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox20.TextWrap = False
    Me.TextBox20.Value = "=Fields.NABCENABEZDDV"
    '
    'TextBox21
    '
    Me.TextBox21.Format = "{0:N2}"
    Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.039290904998779R), Telerik.Reporting.Drawing.Unit.Inch(3.963046765420586E-05R))
    Me.TextBox21.Name = "TextBox21"
    Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841732382774353R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
    Me.TextBox21.Style.Font.Bold = True
    Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
    Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox21.TextWrap = False
    Me.TextBox21.Value = "= Fields.NABIZNOSBEZDDV"
    '
    'TextBox22
    '
    Me.TextBox22.Format = "{0:N2}"
    Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.027284145355225R), Telerik.Reporting.Drawing.Unit.Inch(0R))
    Me.TextBox22.Name = "TextBox22"
    Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9841732382774353R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
    Me.TextBox22.Style.Font.Bold = True
    Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
    Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox22.TextWrap = False
    Me.TextBox22.Value = "=Fields.NABDDV"
    '
    'TextBox24
    '
    Me.TextBox24.Format = "{0:N2}"
    Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.47673225402832R), Telerik.Reporting.Drawing.Unit.Inch(3.963046765420586E-05R))
    Me.TextBox24.Name = "TextBox24"
    Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.98775714635849R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
    Me.TextBox24.Style.Font.Bold = True
    Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
    Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox24.TextWrap = False
    Me.TextBox24.Value = "=Fields.PROCENA"
    '
    'TextBox29
    '
    Me.TextBox29.Format = "{0:N2}"
    Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(8.464567184448242R), Telerik.Reporting.Drawing.Unit.Inch(3.963046765420586E-05R))
    Me.TextBox29.Name = "TextBox29"
    Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9877573847770691R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
    Me.TextBox29.Style.Font.Bold = True
    Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
    Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox29.TextWrap = False
    Me.TextBox29.Value = "=Fields.PROIZNOS"
    '
    'TextBox30
    '
    Me.TextBox30.Format = "{0:N2}"
    Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(9.45240306854248R), Telerik.Reporting.Drawing.Unit.Inch(3.963046765420586E-05R))
    Me.TextBox30.Name = "TextBox30"
    Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9877578020095825R), Telerik.Reporting.Drawing.Unit.Inch(0.17488797008991241R))
    Me.TextBox30.Style.Font.Bold = True
    Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
    Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox30.TextWrap = False
    Me.TextBox30.Value = "=Fields.PRODDV"
    '
    'TextBox31
    '
    Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.9055907130241394R), Telerik.Reporting.Drawing.Unit.Inch(0R))
    Me.TextBox31.Name = "TextBox31"
    Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.086456537246704R), Telerik.Reporting.Drawing.Unit.Inch(0.17492760717868805R))
    Me.TextBox31.Style.Font.Bold = True
    Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox31.TextWrap = False
    Me.TextBox31.Value = "=Fields.ARTNAZIV"
    '
    'TextBox23
    '
    Me.TextBox23.Format = "{0:N0}"
    Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.007874488830566R), Telerik.Reporting.Drawing.Unit.Inch(0R))
    Me.TextBox23.Name = "TextBox23"
    Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.314959853887558R), Telerik.Reporting.Drawing.Unit.Inch(0.17492760717868805R))
    Me.TextBox23.Style.Font.Bold = True
    Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
    Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox23.TextWrap = False
    Me.TextBox23.Value = "=Fields.DDVSTAPKA"
    '
    'TextBox43
    '
    Me.TextBox43.Format = "{0:N0}"
    Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.322913646697998R), Telerik.Reporting.Drawing.Unit.Inch(0R))
    Me.TextBox43.Name = "TextBox43"
    Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.15373994410037994R), Telerik.Reporting.Drawing.Unit.Inch(0.17492760717868805R))
    Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
    Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox43.TextWrap = False
    Me.TextBox43.Value = "%"
    '
    'reportHeader
    '
    Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Inch(1.4141730070114136R)
    Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pictureBox1, Me.t_Emri, Me.t_mesto, Me.t_J_Mesto, Me.t_edb, Me.t_J_EDB, Me.t_Titulli, Me.T_J_BrDok, Me.t_Dobavuvac, Me.T_J_Dobavuvac, Me.t_DobavuvacIme, Me.t_J_ImeDobavuvac, Me.t_Brdok, Me.t_J_BrFakt, Me.t_BrFaktura, Me.t_J_datum, Me.TextBox14, Me.T_J_Org_Edinica, Me.txt_ProdMesto, Me.txt_ProdMestoEmri})
    Me.reportHeader.Name = "reportHeader"
    Me.reportHeader.Style.BackgroundColor = System.Drawing.Color.Empty
    '
    'pictureBox1
    '
    Me.pictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(9.03125R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
    Me.pictureBox1.Name = "pictureBox1"
    Me.pictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.3857479095458984R), Telerik.Reporting.Drawing.Unit.Inch(0.9916669726371765R))
    Me.pictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
    '
    't_Emri
    '
    Me.t_Emri.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.23380786180496216R), Telerik.Reporting.Drawing.Unit.Cm(0.07075539976358414R))
    Me.t_Emri.Name = "t_Emri"
    Me.t_Emri.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.446000099182129R), Telerik.Reporting.Drawing.Unit.Cm(0.5080001354217529R))
    Me.t_Emri.Style.Font.Bold = True
    Me.t_Emri.Style.Font.Name = "Tahoma"
    Me.t_Emri.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
    Me.t_Emri.Value = ""
    '
    't_mesto
    '
    Me.t_mesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.6238772869110107R), Telerik.Reporting.Drawing.Unit.Cm(0.5029081702232361R))
    Me.t_mesto.Name = "t_mesto"
    Me.t_mesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3000006675720215R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
    Me.t_mesto.Style.Font.Name = "Tahoma"
    Me.t_mesto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.t_mesto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_mesto.Value = ""
    '
    't_J_Mesto
    '
    Me.t_J_Mesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.21616896986961365R), Telerik.Reporting.Drawing.Unit.Cm(0.5029081702232361R))
    Me.t_J_Mesto.Name = "t_J_Mesto"
    Me.t_J_Mesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
    Me.t_J_Mesto.Style.Font.Name = "Tahoma"
    Me.t_J_Mesto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.t_J_Mesto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_J_Mesto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_J_Mesto.Value = "Место :"
    '
    't_edb
    '
    Me.t_edb.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.6238772869110107R), Telerik.Reporting.Drawing.Unit.Cm(1.0111089944839478R))
    Me.t_edb.Name = "t_edb"
    Me.t_edb.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3000006675720215R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
    Me.t_edb.Style.Font.Name = "Tahoma"
    Me.t_edb.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.t_edb.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_edb.Value = ""
    '
    't_J_EDB
    '
    Me.t_J_EDB.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.21616896986961365R), Telerik.Reporting.Drawing.Unit.Cm(1.0111089944839478R))
    Me.t_J_EDB.Name = "t_J_EDB"
    Me.t_J_EDB.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
    Me.t_J_EDB.Style.Font.Name = "Tahoma"
    Me.t_J_EDB.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.t_J_EDB.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_J_EDB.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_J_EDB.Value = "ЕДБ :"
    '
    't_Titulli
    '
    Me.t_Titulli.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.709293365478516R), Telerik.Reporting.Drawing.Unit.Cm(0.6087415218353271R))
    Me.t_Titulli.Name = "t_Titulli"
    Me.t_Titulli.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R))
    Me.t_Titulli.Style.Font.Bold = True
    Me.t_Titulli.Style.Font.Name = "Tahoma"
    Me.t_Titulli.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
    Me.t_Titulli.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_Titulli.Value = "ВЛЕЗНИ ФАКТУРИ - ПЛТ - КАЛКУЛАЦИИ"
    '
    'T_J_BrDok
    '
    Me.T_J_BrDok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.499598503112793R), Telerik.Reporting.Drawing.Unit.Cm(1.2919995784759521R))
    Me.T_J_BrDok.Name = "T_J_BrDok"
    Me.T_J_BrDok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
    Me.T_J_BrDok.Style.Font.Name = "Tahoma"
    Me.T_J_BrDok.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.T_J_BrDok.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.T_J_BrDok.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.T_J_BrDok.Value = "Број ПЛТ :"
    '
    't_Dobavuvac
    '
    Me.t_Dobavuvac.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(2.308401346206665R))
    Me.t_Dobavuvac.Name = "t_Dobavuvac"
    Me.t_Dobavuvac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.200000524520874R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
    Me.t_Dobavuvac.Style.Font.Name = "Tahoma"
    Me.t_Dobavuvac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.t_Dobavuvac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_Dobavuvac.Value = "=Fields.DOBKONTO"
    '
    'T_J_Dobavuvac
    '
    Me.T_J_Dobavuvac.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.21616896986961365R), Telerik.Reporting.Drawing.Unit.Cm(2.308401346206665R))
    Me.T_J_Dobavuvac.Name = "T_J_Dobavuvac"
    Me.T_J_Dobavuvac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5836305618286133R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
    Me.T_J_Dobavuvac.Style.Font.Name = "Tahoma"
    Me.T_J_Dobavuvac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.T_J_Dobavuvac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.T_J_Dobavuvac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.T_J_Dobavuvac.Value = "Конто добавувач :"
    '
    't_DobavuvacIme
    '
    Me.t_DobavuvacIme.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(2.816601514816284R))
    Me.t_DobavuvacIme.Name = "t_DobavuvacIme"
    Me.t_DobavuvacIme.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.29959774017334R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
    Me.t_DobavuvacIme.Style.Font.Name = "Tahoma"
    Me.t_DobavuvacIme.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.t_DobavuvacIme.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_DobavuvacIme.Value = "=Fields.DOBIME"
    '
    't_J_ImeDobavuvac
    '
    Me.t_J_ImeDobavuvac.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.21616896986961365R), Telerik.Reporting.Drawing.Unit.Cm(2.816601514816284R))
    Me.t_J_ImeDobavuvac.Name = "t_J_ImeDobavuvac"
    Me.t_J_ImeDobavuvac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5836305618286133R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
    Me.t_J_ImeDobavuvac.Style.Font.Name = "Tahoma"
    Me.t_J_ImeDobavuvac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.t_J_ImeDobavuvac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_J_ImeDobavuvac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_J_ImeDobavuvac.Value = "Име на добавувач :"
    '
    't_Brdok
    '
    Me.t_Brdok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.848448753356934R), Telerik.Reporting.Drawing.Unit.Cm(1.2919995784759521R))
    Me.t_Brdok.Name = "t_Brdok"
    Me.t_Brdok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0946640968322754R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
    Me.t_Brdok.Style.Font.Name = "Tahoma"
    Me.t_Brdok.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.t_Brdok.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_Brdok.Value = "= Fields.BRDOK"
    '
    't_J_BrFakt
    '
    Me.t_J_BrFakt.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.499598503112793R), Telerik.Reporting.Drawing.Unit.Cm(1.8002005815505981R))
    Me.t_J_BrFakt.Name = "t_J_BrFakt"
    Me.t_J_BrFakt.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
    Me.t_J_BrFakt.Style.Font.Name = "Tahoma"
    Me.t_J_BrFakt.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.t_J_BrFakt.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_J_BrFakt.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_J_BrFakt.Value = "Број на ф-ра :"
    '
    't_BrFaktura
    '
    Me.t_BrFaktura.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.848448753356934R), Telerik.Reporting.Drawing.Unit.Cm(1.8002005815505981R))
    Me.t_BrFaktura.Name = "t_BrFaktura"
    Me.t_BrFaktura.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.705137252807617R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
    Me.t_BrFaktura.Style.Font.Name = "Tahoma"
    Me.t_BrFaktura.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.t_BrFaktura.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_BrFaktura.Value = "= Fields.BRFAKTURA"
    '
    't_J_datum
    '
    Me.t_J_datum.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.499598503112793R), Telerik.Reporting.Drawing.Unit.Cm(2.308401107788086R))
    Me.t_J_datum.Name = "t_J_datum"
    Me.t_J_datum.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
    Me.t_J_datum.Style.Font.Name = "Tahoma"
    Me.t_J_datum.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.t_J_datum.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.t_J_datum.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.t_J_datum.Value = "Датум на ф-ра :"
    '
    'TextBox14
    '
    Me.TextBox14.Format = "{0:d}"
    Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.848448753356934R), Telerik.Reporting.Drawing.Unit.Cm(2.308401107788086R))
    Me.TextBox14.Name = "TextBox14"
    Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0946640968322754R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
    Me.TextBox14.Style.Font.Name = "Tahoma"
    Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox14.Value = "= Fields.DATUM"
    '
    'T_J_Org_Edinica
    '
    Me.T_J_Org_Edinica.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.299799919128418R), Telerik.Reporting.Drawing.Unit.Cm(2.8166017532348633R))
    Me.T_J_Org_Edinica.Name = "T_J_Org_Edinica"
    Me.T_J_Org_Edinica.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.399799823760986R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
    Me.T_J_Org_Edinica.Style.Font.Name = "Tahoma"
    Me.T_J_Org_Edinica.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.T_J_Org_Edinica.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.T_J_Org_Edinica.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.T_J_Org_Edinica.Value = "Продажно место :"
    '
    'txt_ProdMesto
    '
    Me.txt_ProdMesto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.848448753356934R), Telerik.Reporting.Drawing.Unit.Cm(2.8166017532348633R))
    Me.txt_ProdMesto.Name = "txt_ProdMesto"
    Me.txt_ProdMesto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.094663381576538R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
    Me.txt_ProdMesto.Style.Font.Name = "Tahoma"
    Me.txt_ProdMesto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.txt_ProdMesto.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
    Me.txt_ProdMesto.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.txt_ProdMesto.Value = "=Fields.OEKONTO"
    '
    'txt_ProdMestoEmri
    '
    Me.txt_ProdMestoEmri.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.94331169128418R), Telerik.Reporting.Drawing.Unit.Cm(2.816601276397705R))
    Me.txt_ProdMestoEmri.Name = "txt_ProdMestoEmri"
    Me.txt_ProdMestoEmri.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.51027250289917R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
    Me.txt_ProdMestoEmri.Style.Font.Name = "Tahoma"
    Me.txt_ProdMestoEmri.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.txt_ProdMestoEmri.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
    Me.txt_ProdMestoEmri.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.txt_ProdMestoEmri.Value = "=Fields.OEIME"
    '
    'Rpt_Mat_Kalkulacii_Stavki
    '
    Me.DataSource = Me.RptSQL
    group2.GroupFooter = Me.labelsGroupFooterSection
    group2.GroupHeader = Me.labelsGroupHeaderSection
    group2.Name = "labelsGroup"
    Me.Groups.AddRange(New Telerik.Reporting.Group() {group2})
    Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.pageHeader, Me.reportHeader, Me.reportFooter, Me.detail})
    Me.Name = "Rpt_Mat_Kalkulacii_Stavki"
    Me.PageSettings.Landscape = True
    Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
    Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
    Me.Style.BackgroundColor = System.Drawing.Color.White
    styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
    styleRule2.Style.Color = System.Drawing.Color.Black
    styleRule2.Style.Font.Bold = True
    styleRule2.Style.Font.Italic = False
    styleRule2.Style.Font.Name = "Tahoma"
    styleRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
    styleRule2.Style.Font.Strikeout = False
    styleRule2.Style.Font.Underline = False
    styleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption")})
    styleRule3.Style.Color = System.Drawing.Color.Black
    styleRule3.Style.Font.Name = "Tahoma"
    styleRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
    styleRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data")})
    styleRule1.Style.Font.Name = "Tahoma"
    styleRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
    styleRule1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    styleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
    styleRule4.Style.Font.Name = "Tahoma"
    styleRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    styleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule2, styleRule3, styleRule1, styleRule4})
    Me.Width = Telerik.Reporting.Drawing.Unit.Inch(10.472441673278809R)
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

  End Sub
  Friend WithEvents RptSQL As Telerik.Reporting.SqlDataSource
  Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
  Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
  Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
  Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
  Friend WithEvents detail As Telerik.Reporting.DetailSection
  Friend WithEvents textBox28 As Telerik.Reporting.TextBox
  Friend WithEvents textBox27 As Telerik.Reporting.TextBox
  Friend WithEvents textBox26 As Telerik.Reporting.TextBox
  Friend WithEvents t_J_Strana As Telerik.Reporting.TextBox
  Friend WithEvents t_J_Rbr As Telerik.Reporting.TextBox
  Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
  Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
  Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
  Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
  Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
  Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
  Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
  Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
  Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
  Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
  Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
  Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
  Friend WithEvents t_J_Shifra As Telerik.Reporting.TextBox
  Friend WithEvents t_J_Artikal As Telerik.Reporting.TextBox
  Friend WithEvents t_J_Edmera As Telerik.Reporting.TextBox
  Friend WithEvents t_J_Kolicina As Telerik.Reporting.TextBox
  Friend WithEvents t_J_nab_Cena_Bez_DDV As Telerik.Reporting.TextBox
  Friend WithEvents t_J_Nab_Iznos As Telerik.Reporting.TextBox
  Friend WithEvents t_J_Nab_DDV As Telerik.Reporting.TextBox
  Friend WithEvents t_J_TarifaDDV As Telerik.Reporting.TextBox
  Friend WithEvents t_J_Pro_CenaSODDV As Telerik.Reporting.TextBox
  Friend WithEvents t_J_ProdIznosSoDDV As Telerik.Reporting.TextBox
  Friend WithEvents t_j_pRO_ddv As Telerik.Reporting.TextBox
  Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
  Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
  Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
  Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
  Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
  Friend WithEvents Panel1 As Telerik.Reporting.Panel
  Friend WithEvents t_J_Prod_DDV As Telerik.Reporting.TextBox
  Friend WithEvents T_j_Prod_Iznos_so_DDV As Telerik.Reporting.TextBox
  Friend WithEvents t_J_Tarifa As Telerik.Reporting.TextBox
  Friend WithEvents t_J_DDV As Telerik.Reporting.TextBox
  Friend WithEvents t_j_nAB_ddv2 As Telerik.Reporting.TextBox
  Friend WithEvents t_J_Nab_Iznos_Bez_DDV As Telerik.Reporting.TextBox
  Friend WithEvents TextBox60 As Telerik.Reporting.TextBox
  Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
  Friend WithEvents t_nab_DDV5 As Telerik.Reporting.TextBox
  Friend WithEvents t_nab_Iznos_5 As Telerik.Reporting.TextBox
  Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
  Friend WithEvents t_prod_5 As Telerik.Reporting.TextBox
  Friend WithEvents t_prodDDV_5 As Telerik.Reporting.TextBox
  Friend WithEvents t_prodDDV_18 As Telerik.Reporting.TextBox
  Friend WithEvents t_prod_18 As Telerik.Reporting.TextBox
  Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
  Friend WithEvents t_nab_Iznos_18 As Telerik.Reporting.TextBox
  Friend WithEvents t_nab_DDV18 As Telerik.Reporting.TextBox
  Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
  Friend WithEvents pictureBox1 As Telerik.Reporting.PictureBox
  Friend WithEvents t_Emri As Telerik.Reporting.TextBox
  Friend WithEvents t_mesto As Telerik.Reporting.TextBox
  Friend WithEvents t_J_Mesto As Telerik.Reporting.TextBox
  Friend WithEvents t_edb As Telerik.Reporting.TextBox
  Friend WithEvents t_J_EDB As Telerik.Reporting.TextBox
  Friend WithEvents t_Titulli As Telerik.Reporting.TextBox
  Friend WithEvents T_J_BrDok As Telerik.Reporting.TextBox
  Friend WithEvents t_Dobavuvac As Telerik.Reporting.TextBox
  Friend WithEvents T_J_Dobavuvac As Telerik.Reporting.TextBox
  Friend WithEvents t_DobavuvacIme As Telerik.Reporting.TextBox
  Friend WithEvents t_J_ImeDobavuvac As Telerik.Reporting.TextBox
  Friend WithEvents t_Brdok As Telerik.Reporting.TextBox
  Friend WithEvents t_J_BrFakt As Telerik.Reporting.TextBox
  Friend WithEvents t_BrFaktura As Telerik.Reporting.TextBox
  Friend WithEvents t_J_datum As Telerik.Reporting.TextBox
  Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
  Friend WithEvents T_j_vKUPNO As Telerik.Reporting.TextBox
  Friend WithEvents T_J_Org_Edinica As Telerik.Reporting.TextBox
  Friend WithEvents txt_ProdMesto As Telerik.Reporting.TextBox
  Friend WithEvents txt_ProdMestoEmri As Telerik.Reporting.TextBox
  Friend WithEvents t_J_Vkup_Nab_Vred_SO_DDV As Telerik.Reporting.TextBox
  Friend WithEvents t_nabcenasoddv As Telerik.Reporting.TextBox
  Friend WithEvents t_marza18 As Telerik.Reporting.TextBox
  Friend WithEvents t_marza5 As Telerik.Reporting.TextBox
  Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
  Friend WithEvents t_J_Prod_VredSODDV As Telerik.Reporting.TextBox
  Friend WithEvents TextBox75 As Telerik.Reporting.TextBox
  Friend WithEvents Panel2 As Telerik.Reporting.Panel

End Class
