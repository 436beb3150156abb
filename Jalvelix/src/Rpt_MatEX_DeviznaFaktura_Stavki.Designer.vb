Partial Class Rpt_MatEX_DeviznaFaktura_Stavki
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.RPT_SQL = New Telerik.Reporting.SqlDataSource()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.txt_EmriFirme = New Telerik.Reporting.TextBox()
        Me.txt_FAdresa = New Telerik.Reporting.TextBox()
        Me.txt_email = New Telerik.Reporting.TextBox()
        Me.txt_FEDB = New Telerik.Reporting.TextBox()
        Me.txt_FZiro1 = New Telerik.Reporting.TextBox()
        Me.txt_FDeponent1 = New Telerik.Reporting.TextBox()
        Me.txt_iban1 = New Telerik.Reporting.TextBox()
        Me.txt_SwiftCode1 = New Telerik.Reporting.TextBox()
        Me.txt_KupEmri = New Telerik.Reporting.TextBox()
        Me.txt_KupAdresa = New Telerik.Reporting.TextBox()
        Me.txt_FakturaBr = New Telerik.Reporting.TextBox()
        Me.txt_Direktor = New Telerik.Reporting.TextBox()
        Me.t_Naslov = New Telerik.Reporting.TextBox()
        Me.j_0 = New Telerik.Reporting.TextBox()
        Me.j_1 = New Telerik.Reporting.TextBox()
        Me.j_2 = New Telerik.Reporting.TextBox()
        Me.j_3 = New Telerik.Reporting.TextBox()
        Me.j_4 = New Telerik.Reporting.TextBox()
        Me.j_5 = New Telerik.Reporting.TextBox()
        Me.j_6 = New Telerik.Reporting.TextBox()
        Me.j_7 = New Telerik.Reporting.TextBox()
        Me.j_8 = New Telerik.Reporting.TextBox()
        Me.f_0 = New Telerik.Reporting.TextBox()
        Me.f_1 = New Telerik.Reporting.TextBox()
        Me.f_2 = New Telerik.Reporting.TextBox()
        Me.f_3 = New Telerik.Reporting.TextBox()
        Me.f_4 = New Telerik.Reporting.TextBox()
        Me.f_5 = New Telerik.Reporting.TextBox()
        Me.f_6 = New Telerik.Reporting.TextBox()
        Me.f_7 = New Telerik.Reporting.TextBox()
        Me.f_8 = New Telerik.Reporting.TextBox()
        Me.s_5 = New Telerik.Reporting.TextBox()
        Me.s_8 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.txt_EmriFirme.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txt_EmriFirme.Name = "txt_EmriFirme"
        Me.txt_EmriFirme.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_EmriFirme.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_EmriFirme.Style.Font.Bold = True
        Me.txt_EmriFirme.Value = ""
        Me.txt_FAdresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_FAdresa.Name = "txt_FAdresa"
        Me.txt_FAdresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_FAdresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_FAdresa.Value = ""
        Me.txt_email.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.txt_email.Name = "txt_email"
        Me.txt_email.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_email.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_email.Value = ""
        Me.txt_FEDB.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txt_FEDB.Name = "txt_FEDB"
        Me.txt_FEDB.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_FEDB.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_FEDB.Value = ""
        Me.txt_FZiro1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.txt_FZiro1.Name = "txt_FZiro1"
        Me.txt_FZiro1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_FZiro1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_FZiro1.Value = ""
        Me.txt_FDeponent1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.txt_FDeponent1.Name = "txt_FDeponent1"
        Me.txt_FDeponent1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_FDeponent1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_FDeponent1.Value = ""
        Me.txt_iban1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.txt_iban1.Name = "txt_iban1"
        Me.txt_iban1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_iban1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_iban1.Value = ""
        Me.txt_SwiftCode1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(3.5R))
        Me.txt_SwiftCode1.Name = "txt_SwiftCode1"
        Me.txt_SwiftCode1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_SwiftCode1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_SwiftCode1.Value = ""
        Me.txt_KupEmri.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(4.0R))
        Me.txt_KupEmri.Name = "txt_KupEmri"
        Me.txt_KupEmri.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_KupEmri.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_KupEmri.Value = "=Fields.Mat_Stavki_Out_Klient_Emri"
        Me.txt_KupAdresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(4.5R))
        Me.txt_KupAdresa.Name = "txt_KupAdresa"
        Me.txt_KupAdresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_KupAdresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_KupAdresa.Value = "=Fields.Mat_Stavki_Out_Klient_Adresa + "" "" + Fields.Mat_Stavki_Out_Klient_Mesto"
        Me.txt_FakturaBr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(5.0R))
        Me.txt_FakturaBr.Name = "txt_FakturaBr"
        Me.txt_FakturaBr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_FakturaBr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_FakturaBr.Value = "=Fields.Mat_Stavki_Out_BrFakt"
        Me.txt_Direktor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(5.5R))
        Me.txt_Direktor.Name = "txt_Direktor"
        Me.txt_Direktor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_Direktor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_Direktor.Value = ""
        Me.t_Naslov.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(6.2R))
        Me.t_Naslov.Name = "t_Naslov"
        Me.t_Naslov.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.t_Naslov.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_Naslov.Style.Font.Bold = True
        Me.t_Naslov.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_Naslov.Value = "INVOICE / ФАКТУРА"
        Me.j_0.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(7.1000000000000005R))
        Me.j_0.Name = "j_0"
        Me.j_0.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_0.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_0.Style.Font.Bold = True
        Me.j_0.Value = "Rb"
        Me.j_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(7.1000000000000005R))
        Me.j_1.Name = "j_1"
        Me.j_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_1.Style.Font.Bold = True
        Me.j_1.Value = "Code"
        Me.j_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(7.1000000000000005R))
        Me.j_2.Name = "j_2"
        Me.j_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_2.Style.Font.Bold = True
        Me.j_2.Value = "Description"
        Me.j_3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.2R), Telerik.Reporting.Drawing.Unit.Cm(7.1000000000000005R))
        Me.j_3.Name = "j_3"
        Me.j_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_3.Style.Font.Bold = True
        Me.j_3.Value = "HS"
        Me.j_4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(7.1000000000000005R))
        Me.j_4.Name = "j_4"
        Me.j_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_4.Style.Font.Bold = True
        Me.j_4.Value = "Unit"
        Me.j_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.8R), Telerik.Reporting.Drawing.Unit.Cm(7.1000000000000005R))
        Me.j_5.Name = "j_5"
        Me.j_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_5.Style.Font.Bold = True
        Me.j_5.Value = "Qty"
        Me.j_6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.4R), Telerik.Reporting.Drawing.Unit.Cm(7.1000000000000005R))
        Me.j_6.Name = "j_6"
        Me.j_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_6.Style.Font.Bold = True
        Me.j_6.Value = "Price"
        Me.j_7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.200000000000001R), Telerik.Reporting.Drawing.Unit.Cm(7.1000000000000005R))
        Me.j_7.Name = "j_7"
        Me.j_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_7.Style.Font.Bold = True
        Me.j_7.Value = "Curr."
        Me.j_8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.3R), Telerik.Reporting.Drawing.Unit.Cm(7.1000000000000005R))
        Me.j_8.Name = "j_8"
        Me.j_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.j_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_8.Style.Font.Bold = True
        Me.j_8.Value = "Amount"
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(7.7R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.txt_EmriFirme, Me.txt_FAdresa, Me.txt_email, Me.txt_FEDB, Me.txt_FZiro1, Me.txt_FDeponent1, Me.txt_iban1, Me.txt_SwiftCode1, Me.txt_KupEmri, Me.txt_KupAdresa, Me.txt_FakturaBr, Me.txt_Direktor, Me.t_Naslov, Me.j_0, Me.j_1, Me.j_2, Me.j_3, Me.j_4, Me.j_5, Me.j_6, Me.j_7, Me.j_8})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.f_0.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_0.Name = "f_0"
        Me.f_0.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_0.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_0.Value = "=Fields.Mat_Stavki_Out_Rbr"
        Me.f_1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_1.Name = "f_1"
        Me.f_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_1.Value = "=Fields.Mat_Stavki_Out_Sifra"
        Me.f_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_2.Name = "f_2"
        Me.f_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_2.Value = "=Fields.Mat_Stavki_Out_Dev_ArtEmri"
        Me.f_3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.2R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_3.Name = "f_3"
        Me.f_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_3.Value = "=Fields.Art_HScode"
        Me.f_4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_4.Name = "f_4"
        Me.f_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_4.Value = "=Fields.Mat_Stavki_Out_EdMera"
        Me.f_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.8R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_5.Name = "f_5"
        Me.f_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.f_5.Format = "{0:#,##0.00}"
        Me.f_5.Value = "=Fields.Mat_Stavki_Out_Kolicina"
        Me.f_6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.4R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_6.Name = "f_6"
        Me.f_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.f_6.Format = "{0:#,##0.00}"
        Me.f_6.Value = "=Fields.Mat_Stavki_Out_Dev_Cena"
        Me.f_7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.200000000000001R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_7.Name = "f_7"
        Me.f_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_7.Value = "=Fields.Mat_Stavki_Out_Dev_Valuta"
        Me.f_8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.f_8.Name = "f_8"
        Me.f_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.f_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.f_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.f_8.Format = "{0:#,##0.00}"
        Me.f_8.Value = "=Fields.Mat_Stavki_Out_Dev_Iznos"
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.55R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.f_0, Me.f_1, Me.f_2, Me.f_3, Me.f_4, Me.f_5, Me.f_6, Me.f_7, Me.f_8})
        Me.detail.Name = "detail"
        Me.s_5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.8R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.s_5.Name = "s_5"
        Me.s_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.s_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.s_5.Style.Font.Bold = True
        Me.s_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.s_5.Format = "{0:#,##0.00}"
        Me.s_5.Value = "=Sum(Fields.Mat_Stavki_Out_Kolicina)"
        Me.s_8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.3R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.s_8.Name = "s_8"
        Me.s_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.s_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.s_8.Style.Font.Bold = True
        Me.s_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.s_8.Format = "{0:#,##0.00}"
        Me.s_8.Value = "=Sum(Fields.Mat_Stavki_Out_Dev_Iznos)"
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.s_5, Me.s_8})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.RPT_SQL.Name = "RPT_SQL"
        Me.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        Me.DataSource = Me.RPT_SQL
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ReportHeaderSection1, Me.detail, Me.ReportFooterSection1})
        Me.Name = "Rpt_MatEX_DeviznaFaktura_Stavki"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(1R), Telerik.Reporting.Drawing.Unit.Cm(1R), Telerik.Reporting.Drawing.Unit.Cm(1R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents RPT_SQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents txt_EmriFirme As Telerik.Reporting.TextBox
    Friend WithEvents txt_FAdresa As Telerik.Reporting.TextBox
    Friend WithEvents txt_email As Telerik.Reporting.TextBox
    Friend WithEvents txt_FEDB As Telerik.Reporting.TextBox
    Friend WithEvents txt_FZiro1 As Telerik.Reporting.TextBox
    Friend WithEvents txt_FDeponent1 As Telerik.Reporting.TextBox
    Friend WithEvents txt_iban1 As Telerik.Reporting.TextBox
    Friend WithEvents txt_SwiftCode1 As Telerik.Reporting.TextBox
    Friend WithEvents txt_KupEmri As Telerik.Reporting.TextBox
    Friend WithEvents txt_KupAdresa As Telerik.Reporting.TextBox
    Friend WithEvents txt_FakturaBr As Telerik.Reporting.TextBox
    Friend WithEvents txt_Direktor As Telerik.Reporting.TextBox
    Friend WithEvents t_Naslov As Telerik.Reporting.TextBox
    Friend WithEvents j_0 As Telerik.Reporting.TextBox
    Friend WithEvents j_1 As Telerik.Reporting.TextBox
    Friend WithEvents j_2 As Telerik.Reporting.TextBox
    Friend WithEvents j_3 As Telerik.Reporting.TextBox
    Friend WithEvents j_4 As Telerik.Reporting.TextBox
    Friend WithEvents j_5 As Telerik.Reporting.TextBox
    Friend WithEvents j_6 As Telerik.Reporting.TextBox
    Friend WithEvents j_7 As Telerik.Reporting.TextBox
    Friend WithEvents j_8 As Telerik.Reporting.TextBox
    Friend WithEvents f_0 As Telerik.Reporting.TextBox
    Friend WithEvents f_1 As Telerik.Reporting.TextBox
    Friend WithEvents f_2 As Telerik.Reporting.TextBox
    Friend WithEvents f_3 As Telerik.Reporting.TextBox
    Friend WithEvents f_4 As Telerik.Reporting.TextBox
    Friend WithEvents f_5 As Telerik.Reporting.TextBox
    Friend WithEvents f_6 As Telerik.Reporting.TextBox
    Friend WithEvents f_7 As Telerik.Reporting.TextBox
    Friend WithEvents f_8 As Telerik.Reporting.TextBox
    Friend WithEvents s_5 As Telerik.Reporting.TextBox
    Friend WithEvents s_8 As Telerik.Reporting.TextBox
End Class
