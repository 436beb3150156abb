' Builds and previews printed reports: orders, a cash/KDFI report, debtors per building, client
' order summaries, foreign-currency dispatch notes and a monthly cooperant report. Each method
' creates a Telerik report and points its SQL data source at the MySQL connection string from
' settings. It then sets the query text and any parameters from the form's Par_/par_ fields and
' fills header text boxes from the company settings. Finally it wraps the report in an
' InstanceReportSource and shows it in ReportViewer1 as a print preview. Callers must set the form
' fields a method reads before calling it, because the methods take no arguments. Option Compare
' Text makes string comparisons such as the language checks case-insensitive, so "mk" matches
' "MK".
Option Compare Text

Partial Public Class MatEX_Prodazba_Print
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prints an order using the dispatch-note layout, then relabels and rebinds parts of that
    ''' layout. It is the only method here that catches exceptions.
    ''' </summary>
    Sub Print_Poracka()
        Try
            ' The comma join with art is an inner join on Art_NrIntern, so an item line whose
            ' Sifra has no matching article is left out of the print. The potpis column yields the
            ' signing user's User_Potpis, or NULL when no prg_user row matches. The komercialist
            ' column joins name, surname and phone into one string. Rows are limited to one
            ' document by FID and ordered by line number Rbr.
            Dim IspratnicaSQL As String = "SELECT " & _
            " Mat_Isprat_Out_Select, " & _
            " Mat_Isprat_Out_ProdMesto, " & _
            " Mat_Isprat_Out_Kupuvac, " & _
            " Mat_Isprat_Out_TipDok, " & _
            " Mat_Isprat_Out_Datum, " & _
            " Mat_Isprat_Out_BrDok, " & _
            " Mat_Isprat_Out_IspBr, " & _
            " Mat_Isprat_Out_Rbr, " & _
            " Mat_Isprat_Out_Sifra, " & _
            " Mat_Isprat_Out_Naziv, " & _
            " Mat_Isprat_Out_EdMera, " & _
            " Mat_Isprat_Out_Kolicina, " & _
            " Mat_Isprat_Out_CenaBezDDV, " & _
            " Mat_Isprat_Out_CenaSoDDV, " & _
            " Mat_Isprat_Out_RabatPos, " & _
            " Mat_Isprat_Out_RabatDen, " & _
            " Mat_Isprat_Out_ProdCenaBezDDV, " & _
            " Mat_Isprat_Out_ProdCenaSoDDV, " & _
            " Mat_Isprat_Out_ProdIznosBezDDV, " & _
            " Mat_Isprat_Out_ProdIznosSoDDV, Mat_Isprat_Out_PresmDDV, Mat_Isprat_Out_Usluga, Mat_Isprat_Out_DDVStapka, Mat_Isprat_Out_FID, Mat_Isprat_Out_User, Mat_Isprat_Out_DateTimeRec, Mat_Isprat_Out_Faktura, Mat_Isprat_Out_RokDena, Mat_Isprat_Out_DatumDO, Mat_Isprat_Out_Clen32, Mat_Isprat_Out_Opis, Mat_Isprat_Out_Opis_Art_Opis, Mat_Isprat_Out_GUI, Mat_Isprat_Out_PaketKol, Mat_Isprat_Out_Valuta, Mat_Isprat_Out_Kurs, Mat_Isprat_Out_Dev_Cena, Mat_Isprat_Out_Dev_Iznos, Mat_Isprat_Out_Kupuvac_Ime, Mat_Isprat_Out_Kupuvac_Adresa, Mat_Isprat_Out_Kupuvac_Mesto, art.Art_ID as Art_ID, Mat_Isprat_Out_Opis_Faktura, art.Art_Foto as ArtFoto, IF (ISNULL((SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_isprat_out.Mat_Isprat_Out_User )),(NULL),(SELECT	prg_user.User_Potpis FROM	prg_user WHERE prg_user.User_ID = mat_stavki_isprat_out.Mat_Isprat_Out_User	)) AS potpis, Mat_Isprat_Out_Col_Rok, Mat_Isprat_Out_Col_Serija , (SELECT CONCAT(komerc.Komerc_Emri, ' ', komerc.Komerc_Mbiemri, '- ' , komerc.Komerc_Tel) from komerc WHERE komerc.Komerc_ID = mat_stavki_isprat_out.Mat_Isprat_Out_Komercialist) as komercialist, Mat_Isprat_Out_DatumDO " & _
            " FROM mat_stavki_isprat_out, art WHERE Mat_Isprat_Out_Sifra = art.Art_NrIntern AND " & _
            " Mat_Isprat_Out_FID = @FID   ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_Rbr ASC ;"

            Dim rpt_Print As New Mat_EX_Print_Ispratnica()


            rpt_Print.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
            rpt_Print.RPT_SQL.ConnectionString = My.Settings.DBConnStr
            rpt_Print.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
            rpt_Print.RPT_SQL.SelectCommand = IspratnicaSQL
            ' A Nothing Par_FID is replaced with an empty string, so the parameter always carries
            ' a string value rather than a null.
            rpt_Print.RPT_SQL.Parameters.Add(New Telerik.Reporting.SqlDataSourceParameter("@FID", DbType.String, If(Par_FID, "")))

            ' Only the two language codes change the document title; any other setting keeps the
            ' title defined in the report layout.
            Select Case My.Settings.Prg_Print_Jazik
                Case Is = "MK"
                    rpt_Print.t_J_NazivDok.Value = "Порачка :"
                Case Is = "MKSQ"
                    rpt_Print.t_J_NazivDok.Value = _MKSQ_Poracka
            End Select

            ' The order prints in local amounts only, so the currency panel and the currency and
            ' exchange-rate fields are hidden.
            rpt_Print.Panel_Deviza.Visible = False
            rpt_Print.j_Valuta.Visible = False
            rpt_Print.j_kurs.Visible = False
            rpt_Print.t_Valutanolt.Visible = False
            rpt_Print.t_kursNolt.Visible = False

            ' Despite the IznosSoDDV names, this header and the cell bound below show the amount
            ' without VAT for each line.
            Select Case My.Settings.Prg_Print_Jazik
                Case Is = "MK"
                    rpt_Print.t_J_IznosSoDDV.Value = "Износ Без ДДВ"
                Case Is = "MKSQ"
                    rpt_Print.t_J_IznosSoDDV.Value = _MKSQ_Iznos2Line
            End Select


            rpt_Print.t_IznosSoDDV.Value = "=Fields.Mat_Isprat_Out_ProdIznosBezDDV"
            ' The gross total adds the money discounts back onto the VAT-inclusive amounts, while
            ' the payable total does not. For example, lines of 100 and 50 with discounts of 10
            ' and 0 give a total of 160 and a payable amount of 150.
            rpt_Print.txt_Vkupno.Value = "=SUM(Fields.Mat_Isprat_Out_ProdIznosSoDDV) + Sum(Fields.Mat_Isprat_Out_RabatDen)"
            rpt_Print.txt_VkupnoPlat.Value = "=SUM(Fields.Mat_Isprat_Out_ProdIznosSoDDV)"

            ' The paid label and value are hidden because an order carries no payment.
            rpt_Print.t_Plateno.Visible = False
            rpt_Print.t_J_Plateno.Visible = False

            ' The outstanding-debt slot is reused to show the delivery date DatumDO. "{0:G}"
            ' prints it as the general date-and-time pattern of the current culture. For any other
            ' language code the slot stays as the layout defines it.
            If My.Settings.Prg_Print_Jazik = "MK" Then
                rpt_Print.t_ZaostanatDolgData.Format = "{0:G}"
                rpt_Print.t_J_ZaostanatDolg.Visible = True
                rpt_Print.t_ZaostanatDolgData.Visible = True
                rpt_Print.t_J_ZaostanatDolg.Value = "Испорака:"
                rpt_Print.t_ZaostanatDolgData.Value = "=Fields.Mat_Isprat_Out_DatumDO"
            ElseIf My.Settings.Prg_Print_Jazik = "MKSQ" Then
                rpt_Print.t_ZaostanatDolgData.Format = "{0:G}"
                rpt_Print.t_J_ZaostanatDolg.Visible = True
                rpt_Print.t_ZaostanatDolgData.Visible = True
                rpt_Print.t_J_ZaostanatDolg.Value = "Испорака/Dërgesa :"
                rpt_Print.t_ZaostanatDolgData.Value = "=Fields.Mat_Isprat_Out_DatumDO"
            End If

            ' Clears the footer text for this document type.
            rpt_Print.t_J_TekstiPosht.Value = ""

            ' The viewer is brought forward and made visible before it gets the source.
            ' RefreshReport then renders the report, which is when the query actually runs against
            ' the database.
            Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
            instanceReportSource.ReportDocument = rpt_Print
            ReportViewer1.BringToFront()
            ReportViewer1.Visible = True
            ReportViewer1.ReportSource = instanceReportSource
            ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
            Me.ReportViewer1.RefreshReport()


        Catch ex As Exception
            ' Any failure, including a database error raised during the refresh, is shown as the
            ' full exception text and then swallowed, so the caller never sees it.
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Prints the KDFI report. The caller must supply the complete query in Par_RPT_SQL, since no
    ''' parameters are added here.
    ''' </summary>
    Sub Print_KDFI()
        Dim Rpt_KDFI As New Rpt_MatEX_KDFI_print()
        Rpt_KDFI.Rpt_SQL.ProviderName = "MySql.Data.MySqlClient"
        Rpt_KDFI.Rpt_SQL.ConnectionString = My.Settings.DBConnStr
        Rpt_KDFI.Rpt_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        Rpt_KDFI.Rpt_SQL.SelectCommand = Par_RPT_SQL

        Rpt_KDFI.T_emriFirme.Value = My.Settings.Firma_Emri
        Rpt_KDFI.t_mesto.Value = My.Settings.Firma_Adresa & "  " & My.Settings.Firma_AdresaBr & " * " & My.Settings.Firma_Mesto & " * " & My.Settings.Firma_Zip

        ' A Firma_EdbMK of 0 prints the tax number as stored. Any other value prefixes it with "MK
        ' ".
        If My.Settings.Firma_EdbMK = 0 Then
            Rpt_KDFI.t_edb.Value = My.Settings.Firma_EDB
        Else
            Rpt_KDFI.t_edb.Value = "MK " & My.Settings.Firma_EDB
        End If
        ' The period dates go into the text boxes as they are, with no yyyy-MM-dd formatting as in
        ' Print_poracka_od_Klienti.
        Rpt_KDFI.T_od.Value = par_DatumOD
        Rpt_KDFI.T_DO.Value = par_DatumDO
        ' The logo must be a .jpg named after the company name in the startup folder.
        ' LoadLogo throws if the file is missing, and there is no Try here, so the
        ' exception goes to the caller.
        Rpt_KDFI.pictureBox1.Value = LoadLogo()
        ' The account and organisational-unit fields only label the header. Any filtering by them
        ' has to be part of Par_RPT_SQL.
        Rpt_KDFI.t_kasa.Value = par_Konto
        Rpt_KDFI.t_Org_ED.Value = Par_OE
        Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = Rpt_KDFI
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        ReportViewer1.ReportSource = instanceReportSource
        ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Lists every debtor row with its building using a fixed query and no parameters. The comma
    ''' join matches dolz_Zgrada to Objekt_Konto, so a debtor whose building has no kat_objekt row
    ''' does not appear.
    ''' </summary>
    Sub Print_ObveLix_DolzPoZgradi()
        Dim rpt_Print = New Rpt_ObveLix_DolzniciPoZgradi()
        Dim SQLDolzniciPoZgradi As String
        SQLDolzniciPoZgradi = "SELECT dolz_ID, dolz_Zgrada, dolz_KlientID, dolz_Emri, dolz_Dolzi, dolz_Datum, Objekt_Opis, Objekt_Adresa, Objekt_Mesto, dolz_DoPari, dolz_DatumDo FROM obvelix_listadolzinici , kat_objekt WHERE dolz_Zgrada = Objekt_Konto ; "

        rpt_Print.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        rpt_Print.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        rpt_Print.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        rpt_Print.RPT_SQL.SelectCommand = SQLDolzniciPoZgradi

        ' LoadLogo runs before the viewer is touched and there is no Try, so a missing logo file
        ' aborts the method and leaves the previous preview on screen.
        rpt_Print.PictureBox1.Value = LoadLogo()
        rpt_Print.txt_EmriFirme.Value = My.Settings.Firma_Emri
        rpt_Print.t_emri2.Value = My.Settings.Firma_Emri
        ' The tax number is printed without the "MK " prefix, whatever Firma_EdbMK is set to.
        rpt_Print.t_EDB.Value = My.Settings.Firma_EDB
        rpt_Print.t_adresa.Value = My.Settings.Firma_Adresa & " " & My.Settings.Firma_AdresaBr
        rpt_Print.t_tel.Value = My.Settings.Firma_Tel & " " & My.Settings.Firma_TelFax
        rpt_Print.t_ziro.Value = My.Settings.Firma_Ziro1

        Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = rpt_Print
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        ReportViewer1.ReportSource = instanceReportSource
        ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Totals ordered quantities per article for one sale-point prefix over a date range. It is
    ''' limited to document type '000222'.
    ''' </summary>
    Sub Print_poracka_od_Klienti()
        Dim Rpt_Poracka_Od_Klienti As New Rpt_Poracka_Od_Klienti()

        Rpt_Poracka_Od_Klienti.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        Rpt_Poracka_Od_Klienti.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        Rpt_Poracka_Od_Klienti.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        ' The LIKE CONCAT(@OE, '%') filter is a prefix match: Par_OE "01" selects sale points "01"
        ' and "0105". GROUP BY sums the matching lines, so two lines of the same article with 3
        ' and 5 give one row with 8.
        Rpt_Poracka_Od_Klienti.RPT_SQL.SelectCommand = " SELECT Mat_Isprat_Out_Sifra, Art_Emri, Art_Model, Sum(Mat_Isprat_Out_Kolicina) as Kolicina " & _
        "FROM mat_stavki_isprat_out , art  " & _
        "WHERE Mat_Isprat_Out_Sifra = art.Art_NrIntern AND Mat_Isprat_Out_ProdMesto LIKE CONCAT(@OE, '%') AND Mat_Isprat_Out_TipDok = '000222' AND " & _
        "DATE(Mat_Isprat_Out_Datum) BETWEEN @DatumOD AND @DatumDO  " & _
        "GROUP BY Mat_Isprat_Out_Sifra, Art_Emri, Art_Model "
        Rpt_Poracka_Od_Klienti.RPT_SQL.Parameters.Add(New Telerik.Reporting.SqlDataSourceParameter("@OE", DbType.String, If(Par_OE, "")))
        ' Both dates are sent as yyyy-MM-dd strings and compared against DATE() of the stored
        ' value. That drops the time of day, so entries at any hour on the DatumDO day are still
        ' inside the BETWEEN range.
        Rpt_Poracka_Od_Klienti.RPT_SQL.Parameters.Add(New Telerik.Reporting.SqlDataSourceParameter("@DatumOD", DbType.String, Format(par_DatumOD, "yyyy-MM-dd")))
        Rpt_Poracka_Od_Klienti.RPT_SQL.Parameters.Add(New Telerik.Reporting.SqlDataSourceParameter("@DatumDO", DbType.String, Format(par_DatumDO, "yyyy-MM-dd")))


        Rpt_Poracka_Od_Klienti.txt_EmriFirme.Value = My.Settings.Firma_Emri
        Rpt_Poracka_Od_Klienti.txt_FAdresa.Value = My.Settings.Firma_Adresa & "  " & My.Settings.Firma_AdresaBr & " * " & My.Settings.Firma_Mesto & " * " & My.Settings.Firma_Zip
        Rpt_Poracka_Od_Klienti.txt_email.Value = My.Settings.Firma_Tel & " * " & My.Settings.Firma_email & " * " & My.Settings.Firma_web
        Rpt_Poracka_Od_Klienti.txt_FZiro1.Value = My.Settings.Firma_Ziro1
        Rpt_Poracka_Od_Klienti.txt_FDeponent1.Value = My.Settings.Firma_Depo1
        ' Applies the same "MK " prefix rule to the tax number as Print_KDFI.
        If My.Settings.Firma_EdbMK = 0 Then
            Rpt_Poracka_Od_Klienti.txt_FEDB.Value = My.Settings.Firma_EDB
        Else
            Rpt_Poracka_Od_Klienti.txt_FEDB.Value = "MK " & My.Settings.Firma_EDB
        End If
        Rpt_Poracka_Od_Klienti.PictureBox1.Value = LoadLogo()

        Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = Rpt_Poracka_Od_Klienti
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        ReportViewer1.ReportSource = instanceReportSource
        ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Reuses the client-order layout for the individual lines of a single document, with no
    ''' summing or date range. Lines are selected by FID, by the document type in Par_LlojDokumenti
    ''' and by the sale-point prefix. The plan price is returned under the alias MomZaliha, so the
    ''' layout reads it under that name.
    ''' </summary>
    Sub Print_Poracka_Kratko()
        Dim Rpt_Poracka_Od_Klienti As New Rpt_Poracka_Od_Klienti()

        Rpt_Poracka_Od_Klienti.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        Rpt_Poracka_Od_Klienti.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        Rpt_Poracka_Od_Klienti.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        Rpt_Poracka_Od_Klienti.RPT_SQL.SelectCommand = " SELECT Mat_Isprat_Out_Sifra, Art_Emri, Art_Model, Mat_Isprat_Out_Kolicina as Kolicina, Mat_Isprat_Out_Plan_Cena as MomZaliha" & _
        " FROM mat_stavki_isprat_out , art " & _
        " WHERE Mat_Isprat_Out_Sifra = art.Art_NrIntern AND Mat_Isprat_Out_ProdMesto LIKE CONCAT(@OE, '%') AND " & _
        "Mat_Isprat_Out_TipDok = @TipDok AND Mat_Isprat_Out_FID = @FID;"
        ' Each Nothing field is replaced with an empty string before it is bound, as in
        ' Print_Poracka.
        Rpt_Poracka_Od_Klienti.RPT_SQL.Parameters.Add(New Telerik.Reporting.SqlDataSourceParameter("@OE", DbType.String, If(Par_OE, "")))
        Rpt_Poracka_Od_Klienti.RPT_SQL.Parameters.Add(New Telerik.Reporting.SqlDataSourceParameter("@TipDok", DbType.String, If(Par_LlojDokumenti, "")))
        Rpt_Poracka_Od_Klienti.RPT_SQL.Parameters.Add(New Telerik.Reporting.SqlDataSourceParameter("@FID", DbType.String, If(Par_FID, "")))


        Rpt_Poracka_Od_Klienti.txt_EmriFirme.Value = My.Settings.Firma_Emri
        Rpt_Poracka_Od_Klienti.txt_FAdresa.Value = My.Settings.Firma_Adresa & "  " & My.Settings.Firma_AdresaBr & " * " & My.Settings.Firma_Mesto & " * " & My.Settings.Firma_Zip
        Rpt_Poracka_Od_Klienti.txt_email.Value = My.Settings.Firma_Tel & " * " & My.Settings.Firma_email & " * " & My.Settings.Firma_web
        Rpt_Poracka_Od_Klienti.txt_FZiro1.Value = My.Settings.Firma_Ziro1
        Rpt_Poracka_Od_Klienti.txt_FDeponent1.Value = My.Settings.Firma_Depo1
        If My.Settings.Firma_EdbMK = 0 Then
            Rpt_Poracka_Od_Klienti.txt_FEDB.Value = My.Settings.Firma_EDB
        Else
            Rpt_Poracka_Od_Klienti.txt_FEDB.Value = "MK " & My.Settings.Firma_EDB
        End If
        Rpt_Poracka_Od_Klienti.PictureBox1.Value = LoadLogo()

        Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = Rpt_Poracka_Od_Klienti
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        ReportViewer1.ReportSource = instanceReportSource
        ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Prints a foreign-currency dispatch note for the document in Par_FID. Unlike Print_Poracka,
    ''' it reads article ID and photo through correlated subqueries instead of a join. A line whose
    ''' Sifra matches no article therefore still prints, with NULL in those two columns.
    ''' </summary>
    Sub Print_Dev_Ispratnica()

        Dim IspratnicaSQL As String = "SELECT " & _
            " Mat_Isprat_Out_Select, " & _
            " Mat_Isprat_Out_ProdMesto, " & _
            " Mat_Isprat_Out_Kupuvac, " & _
            " Mat_Isprat_Out_TipDok, " & _
            " Mat_Isprat_Out_Datum, " & _
            " Mat_Isprat_Out_BrDok, " & _
            " Mat_Isprat_Out_IspBr, " & _
            " Mat_Isprat_Out_Rbr, " & _
            " Mat_Isprat_Out_Sifra, " & _
            " Mat_Isprat_Out_Naziv, " & _
            " Mat_Isprat_Out_EdMera, " & _
            " Mat_Isprat_Out_Kolicina, " & _
            " Mat_Isprat_Out_CenaBezDDV, " & _
            " Mat_Isprat_Out_CenaSoDDV, " & _
            " Mat_Isprat_Out_RabatPos, " & _
            " Mat_Isprat_Out_RabatDen, " & _
            " Mat_Isprat_Out_ProdCenaBezDDV, " & _
            " Mat_Isprat_Out_ProdCenaSoDDV, " & _
            " Mat_Isprat_Out_ProdIznosBezDDV, " & _
            " Mat_Isprat_Out_ProdIznosSoDDV, Mat_Isprat_Out_PresmDDV, Mat_Isprat_Out_Usluga, Mat_Isprat_Out_DDVStapka, Mat_Isprat_Out_FID, Mat_Isprat_Out_User, Mat_Isprat_Out_DateTimeRec, Mat_Isprat_Out_Faktura, Mat_Isprat_Out_RokDena, Mat_Isprat_Out_DatumDO, Mat_Isprat_Out_Clen32, Mat_Isprat_Out_Opis, Mat_Isprat_Out_Opis_Art_Opis, Mat_Isprat_Out_GUI, Mat_Isprat_Out_PaketKol, Mat_Isprat_Out_Valuta, Mat_Isprat_Out_Kurs, Mat_Isprat_Out_Dev_Cena, Mat_Isprat_Out_Dev_Iznos, Mat_Isprat_Out_Kupuvac_Ime, Mat_Isprat_Out_Kupuvac_Adresa, Mat_Isprat_Out_Kupuvac_Mesto, (SELECT art.Art_ID FROM ART WHERE art.Art_NrIntern = Mat_Isprat_Out_Sifra) as Art_ID, Mat_Isprat_Out_Opis_Faktura, " & _
              "(SELECT art.Art_Foto FROM ART WHERE art.Art_NrIntern = Mat_Isprat_Out_Sifra) as ArtFoto, " & _
              "IF (ISNULL((SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_isprat_out.Mat_Isprat_Out_User )),(NULL),(SELECT	prg_user.User_Potpis FROM	prg_user WHERE prg_user.User_ID = mat_stavki_isprat_out.Mat_Isprat_Out_User	)) AS potpis, " & _
             "Mat_Isprat_Out_Col_Rok, Mat_Isprat_Out_Col_Serija , (SELECT CONCAT(komerc.Komerc_Emri, ' ', komerc.Komerc_Mbiemri, '- ' , komerc.Komerc_Tel) from komerc WHERE komerc.Komerc_ID = mat_stavki_isprat_out.Mat_Isprat_Out_Komercialist) as komercialist  " & _
         "FROM mat_stavki_isprat_out WHERE " & _
             " Mat_Isprat_Out_FID = @FID   ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_Rbr ASC ;"

        Dim rpt_Print As New Mat_EX_Print_DEV_Ispratnica()


        rpt_Print.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        rpt_Print.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        rpt_Print.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        rpt_Print.RPT_SQL.SelectCommand = IspratnicaSQL
        rpt_Print.RPT_SQL.Parameters.Add(New Telerik.Reporting.SqlDataSourceParameter("@FID", DbType.String, If(Par_FID, "")))

        ' When the Prg_Opt_Ispratnica_Cena setting is 1, the amount column is relabelled and
        ' rebound to the without-VAT line amount, as in Print_Poracka. Otherwise the layout's own
        ' binding stays.
        If My.Settings.Prg_Opt_Ispratnica_Cena = 1 Then
            Select Case My.Settings.Prg_Print_Jazik
                Case Is = "MK"
                    rpt_Print.t_J_IznosSoDDV.Value = "Износ Без ДДВ"
                Case Is = "MKSQ"
                    rpt_Print.t_J_IznosSoDDV.Value = _MKSQ_Iznos2Line
            End Select

            rpt_Print.t_IznosSoDDV.Value = "=Fields.Mat_Isprat_Out_ProdIznosBezDDV"
        End If

        ' This check runs after the price option, so a non-zero Par_PrintCeniIsp wins. It hides
        ' the totals panel and blanks the amount cell even when the column was just rebound above.
        If Par_PrintCeniIsp <> 0 Then
            rpt_Print.p_gjithsejt.Visible = False
            rpt_Print.t_IznosSoDDV.Value = " "
        End If

        ' There is no Try in this method, so a failure while rendering goes to the caller.
        Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = rpt_Print
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        ReportViewer1.ReportSource = instanceReportSource
        ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Prints the monthly cooperant report. The caller must supply the complete query in
    ''' Par_RPT_SQL, and it is copied into a local variable before being assigned.
    ''' </summary>
    Sub Print_Kooperant_Mesecno()
        Dim par_SQL As String = Par_RPT_SQL
        Dim rpt_Print As New Koop_Mesecno()

        rpt_Print.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        rpt_Print.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        rpt_Print.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        rpt_Print.RPT_SQL.SelectCommand = par_SQL

        rpt_Print.t_FEmriFirmes.Value = My.Settings.Firma_Emri
        rpt_Print.t_FAdresa.Value = My.Settings.Firma_Adresa & "  " & My.Settings.Firma_AdresaBr & " * " & My.Settings.Firma_Mesto & " * " & My.Settings.Firma_Zip
        rpt_Print.PictureBox1.Value = LoadLogo()
        rpt_Print.t_Femail.Value = My.Settings.Firma_Tel & " * " & My.Settings.Firma_email & " * " & My.Settings.Firma_web
        rpt_Print.t_fZiro.Value = My.Settings.Firma_Ziro1
        rpt_Print.t_FDeponent.Value = My.Settings.Firma_Depo1
        ' The tax number is always prefixed with "MK " here; Firma_EdbMK is not checked.
        rpt_Print.txt_FEDB.Value = "MK " & My.Settings.Firma_EDB
        Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = rpt_Print
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        ReportViewer1.ReportSource = instanceReportSource
        ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
    End Sub

End Class
