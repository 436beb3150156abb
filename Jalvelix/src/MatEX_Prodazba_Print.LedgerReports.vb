' Builds Telerik reports for this form and shows each one in the form's ReportViewer in print
' preview. Every Print_ method follows the same path: it creates a report object, points the
' report's SQL data source at MySQL with the connection string from the settings, sets a SELECT
' text, binds any parameters from the public properties, and fills header text boxes from the
' company settings. It then wraps the report in an InstanceReportSource and refreshes the viewer.
' The properties are shared state that callers must set before calling a print method, and each
' method reads only its own subset of them. Option Compare Text makes string comparisons in this
' file case-insensitive.
Option Compare Text

Imports Telerik.ReportViewer.WinForms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing




Partial Public Class MatEX_Prodazba_Print
    Inherits System.Windows.Forms.Form

#Region "Declarations"
    ''' <summary>
    ''' Print_TovarenList uses this to pick its query: 1 takes client data from njesia_pune through
    ''' subqueries, and any other value, including the default 0, joins the klient table instead.
    ''' </summary>
    Public Property par_OdDO_OrgED As Byte
    ''' <summary>
    ''' Used as an account prefix in Print_GlavnaKniga, where "12" matches "120" and "1234", and as
    ''' an exact match on mat_clean_fakt_Zgrada in Print_ObveLixFaktura. When it is Nothing it is
    ''' bound as "", and the prefix then matches every non-null account.
    ''' </summary>
    Public Property par_Konto As String
    ''' <summary>
    ''' Prefix filter on the order type id in Print_GlavnaKniga, with the same empty-string rule as
    ''' par_Konto.
    ''' </summary>
    Public Property par_TipNalog As String
    Public Property Par_OE As String
    ''' <summary>
    ''' Inclusive lower bound for Print_GlavnaKniga, where both sides are reduced to yyyy-MM-dd so
    ''' the time of day is ignored. The closing-list reports and the ledger header only display this
    ''' value.
    ''' </summary>
    Public Property par_DatumOD As DateTime
    ''' <summary>
    ''' Inclusive upper bound with the same rule, so a value late in the day still covers the whole
    ''' of that day and no later one.
    ''' </summary>
    Public Property par_DatumDO As DateTime
    ''' <summary>
    ''' Written straight into the Print_TovarenList WHERE text as a number rather than bound as a
    ''' parameter.
    ''' </summary>
    Public Property Par_BrDOk As Integer
    Public Property Par_Mesec As String
    Public Property Par_Godina As String
    ''' <summary>
    ''' Appended as a number to the end of the Print_ObveLixFaktura query, where it is compared with
    ''' mat_clean_fakt_BrStan.
    ''' </summary>
    Public Property Par_Stan As Integer
    
#End Region

#Region "Printing"
    Public Sub Print_TovarenList()
        Dim report As Rpt_MatEX_TovarenList = New Rpt_MatEX_TovarenList()
        Dim temp As String

        ' Both branches return the same column names in the same order, so the single report
        ' layout fits either query.
        If par_OdDO_OrgED = 1 Then
            ' Client name, place and address come from three correlated subqueries on njesia_pune
            ' keyed by mat_tovlist_Klient. Each yields NULL when no row matches, and MySQL raises
            ' an error if one matches more than once. Klient_RrugaNr is a constant "" so the
            ' column set matches the other branch.
            temp = "SELECT " & _
                        "	mat_tovlist_id, " & _
                        "	mat_tovlist_OE, " & _
                        "	mat_tovlist_Klient, " & _
                        "	mat_tovlist_Transport, " & _
                        "	mat_tovlist_regtab,  " & _
                         "	mat_tovlist_brdok," & _
                         "	mat_tovlist_brfak," & _
                         "	mat_tovlist_DataUtovar," & _
                         "	mat_tovlist_DataIstovar," & _
                         "	mat_tovlist_mestoIstovar," & _
                         "	mat_tovlist_Zabel," & _
                         "	mat_tovlist_DopZabel," & _
                         "	mat_tovlist_rbr," & _
                         "	mat_tovlist_ImeArt," & _
                         "	mat_tovlist_kolicina," & _
                         "	mat_tovlist_prevzema," & _
                         "	mat_tovlist_Bruto," & _
                         "	mat_tovlist_Zafat," & _
                         "	(SELECT NjesiaPune_Emri FROM njesia_pune WHERE NjesiaPune_Konto = mat_tovlist_Klient) AS Klient_Emri," & _
                         "	(SELECT NjesiaPune_Vendi FROM njesia_pune WHERE NjesiaPune_Konto = mat_tovlist_Klient) AS Klient_Vendi," & _
                         "	(SELECT NjesiaPune_Adresa FROM njesia_pune WHERE NjesiaPune_Konto = mat_tovlist_Klient) AS Klient_Rruga, '' as Klient_RrugaNr," & _
                         "	Trans_Ime," & _
                         "	Trans_Adresa," & _
                         "	Trans_Mesto," & _
                         "	NjesiaPune_Emri," & _
                         "	NjesiaPune_Adresa," & _
                         "	NjesiaPune_Vendi " & _
                         "FROM" & _
                         "	mat_tovarenlist," & _
                         "	kat_trans," & _
                         "	njesia_pune " & _
                         " WHERE mat_tovarenlist.mat_tovlist_OE = njesia_pune.NjesiaPune_Konto " & _
                                "AND mat_tovarenlist.mat_tovlist_Transport = kat_trans.Trans_ID" & _
                                " AND mat_tovarenlist.mat_tovlist_OE = @OE" & _
                                " AND mat_tovarenlist.mat_tovlist_brdok = " & Par_BrDOk & _
                                " AND mat_tovlist_FID = @FID;"
        Else
            ' Uses comma joins restricted in WHERE, which act as inner joins: a line whose
            ' mat_tovlist_klient_ID, Transport or OE has no matching row in klient, kat_trans or
            ' njesia_pune is left out of the report.
            temp = "SELECT mat_tovarenlist.mat_tovlist_id, mat_tovarenlist.mat_tovlist_OE, mat_tovarenlist.mat_tovlist_Klient, " & _
                        "mat_tovarenlist.mat_tovlist_Transport, mat_tovarenlist.mat_tovlist_regtab, mat_tovarenlist.mat_tovlist_brdok, " & _
                        "mat_tovarenlist.mat_tovlist_brfak, mat_tovarenlist.mat_tovlist_DataUtovar, " & _
                        "mat_tovarenlist.mat_tovlist_DataIstovar, " & _
                        "	mat_tovarenlist.mat_tovlist_mestoIstovar, mat_tovarenlist.mat_tovlist_Zabel, " & _
                        "mat_tovarenlist.mat_tovlist_DopZabel, mat_tovarenlist.mat_tovlist_rbr, mat_tovarenlist.mat_tovlist_ImeArt, " & _
                        "mat_tovarenlist.mat_tovlist_kolicina, mat_tovarenlist.mat_tovlist_prevzema, mat_tovarenlist.mat_tovlist_Bruto, " & _
                        "mat_tovarenlist.mat_tovlist_Zafat, klient.Klient_Emri, klient.Klient_Vendi, klient.Klient_Rruga, klient.Klient_RrugaNr, " & _
                        "kat_trans.Trans_Ime, kat_trans.Trans_Adresa, kat_trans.Trans_Mesto, njesia_pune.NjesiaPune_Emri, " & _
                        "njesia_pune.NjesiaPune_Adresa, 	njesia_pune.NjesiaPune_Vendi  " & _
                        "FROM mat_tovarenlist, klient, kat_trans, njesia_pune WHERE  " & _
                        "mat_tovarenlist.mat_tovlist_OE = njesia_pune.NjesiaPune_Konto " & _
                        "AND mat_tovarenlist.mat_tovlist_klient_ID = klient.Klient_ID " & _
                        "AND mat_tovarenlist.mat_tovlist_Transport = kat_trans.Trans_ID" & _
                        " AND mat_tovarenlist.mat_tovlist_OE = @OE" & _
                        " AND mat_tovarenlist.mat_tovlist_brdok = " & Par_BrDOk & _
                        " AND mat_tovlist_FID = @FID;"
        End If

        ' The provider name tells Telerik which ADO.NET factory to load. The query syntax,
        ' including @-named parameters and CONCAT, relies on MySQL.
        report.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        report.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        report.RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
        report.RPT_SQL.SelectCommand = temp
        ' If(x, "") turns Nothing into an empty string so the parameter always carries a string
        ' value.
        report.RPT_SQL.Parameters.Add("@OE", DbType.String, If(Par_OE, ""))
        report.RPT_SQL.Parameters.Add("@FID", DbType.String, If(Par_FID, ""))

        ' Header fields are filled from the company settings. The address joins street and number
        ' with two spaces, then place and postcode, separated by " * ".
        report.txt_EmriFirme.Value = My.MySettings.Default.Firma_Emri
        report.txt_FAdresa.Value = My.MySettings.Default.Firma_Adresa & "  " & My.MySettings.Default.Firma_AdresaBr & " * " & _
        My.MySettings.Default.Firma_Mesto & " * " & My.MySettings.Default.Firma_Zip
        report.txt_email.Value = My.MySettings.Default.Firma_Tel & " * " & My.MySettings.Default.Firma_email & " * " & My.MySettings.Default.Firma_web
        ' A Firma_EdbMK of 0 prints the EDB as stored. Any other value prefixes it with "MK ", so
        ' a stored EDB of 123 prints as "MK 123".
        If My.MySettings.Default.Firma_EdbMK = 0 Then
            report.txt_FEDB.Value = My.MySettings.Default.Firma_EDB
        Else
            report.txt_FEDB.Value = "MK " & My.MySettings.Default.Firma_EDB
        End If

        ' The logo is read from a file named after the company, with a .jpg extension, in the
        ' AppStartup folder. If the file is missing this throws, and no preview is shown.
        report.PictureBox1.Value = LoadLogo()

        ' InstanceReportSource hands the viewer this already configured object, so the SQL,
        ' parameters and header values set above are what it renders.
        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = report
        ' The viewer is brought in front of the form's other controls and made visible before it
        ' gets its source.
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True

        ' The source is assigned before the view mode and refresh. The data source runs its query
        ' when the viewer processes the report after RefreshReport, not when SelectCommand is set.
        Me.ReportViewer1.ReportSource = instanceReportSource
        ReportViewer1.ViewMode = ViewMode.PrintPreview
        ReportViewer1.RefreshReport()

    End Sub


    ''' <summary>
    ''' Reads every row of mat_prom_art with no WHERE and no parameters, so the report shows
    ''' whatever that table holds at the moment of printing. The header has name, address and logo
    ''' but no EDB line.
    ''' </summary>
    Public Sub Print_Art_Promet()
        Dim report As Rpt_MatEX_Izv_Prom_Art = New Rpt_MatEX_Izv_Prom_Art()
        Dim temp As String = " SELECT mat_prom_art.Prom_Art_ID, mat_prom_art.Prom_Art_OE, mat_prom_art.Prom_Art_User, " & _
                            "mat_prom_art.Prom_Art_Sifra, mat_prom_art.Prom_Art_ArtEmri, mat_prom_art.Prom_Art_Kol, " & _
                            "mat_prom_art.Prom_Art_Cena, mat_prom_art.Prom_art_Iznos, Prom_Vid, Prom_Art_Opis" & _
                            " FROM mat_prom_art; "
        report.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        report.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        report.RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
        report.RPT_SQL.SelectCommand = temp

        report.txt_EmriFirme.Value = My.MySettings.Default.Firma_Emri
        report.txt_FAdresa.Value = My.MySettings.Default.Firma_Adresa & "  " & My.MySettings.Default.Firma_AdresaBr & " * " & _
        My.MySettings.Default.Firma_Mesto & " * " & My.MySettings.Default.Firma_Zip
        report.PictureBox1.Value = LoadLogo()

        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = report
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True

        Me.ReportViewer1.ReportSource = instanceReportSource
        ReportViewer1.ViewMode = ViewMode.PrintPreview
        ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' Reads the same mat_prom_art table as Print_Art_Promet, again unfiltered, but takes the
    ''' period, average purchase price, sale price and margin columns for a different report class.
    ''' </summary>
    Public Sub Print_Art_Promet_Marza()
        Dim report As Rpt_MatEX_Izv_Prom_Art_Marza = New Rpt_MatEX_Izv_Prom_Art_Marza()
        Dim temp As String = " SELECT mat_prom_art.Prom_Art_OE, mat_prom_art.Prom_Art_OEEmri, mat_prom_art.Prom_Art_OdDatum, " & _
                             "mat_prom_art.Prom_Art_DoDatum, mat_prom_art.Prom_Art_Sifra, mat_prom_art.Prom_Art_ArtEmri, " & _
                             "mat_prom_art.Prom_Art_Kol, mat_prom_art.Prom_Art_ProsNabCena, mat_prom_art.Prom_Art_ProdCena, " & _
                             "mat_prom_art.Prom_Art_Marza, mat_prom_art.Prom_Art_MarzaVkupno, mat_prom_art.Prom_Art_ProdCenaDDV  " & _
                             "FROM mat_prom_art ; "
        
        report.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        report.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        report.RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
        report.RPT_SQL.SelectCommand = temp

        report.txt_EmriFirme.Value = My.MySettings.Default.Firma_Emri
        report.txt_FAdresa.Value = My.MySettings.Default.Firma_Adresa & "  " & My.MySettings.Default.Firma_AdresaBr & " * " & _
        My.MySettings.Default.Firma_Mesto & " * " & My.MySettings.Default.Firma_Zip
        report.PictureBox1.Value = LoadLogo()

        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = report
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True

        Me.ReportViewer1.ReportSource = instanceReportSource
        ReportViewer1.ViewMode = ViewMode.PrintPreview
        ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' Lists ledger rows from both fin_stav_presaldo and fin_stav for one date range, filtered by
    ''' account prefix and order-type prefix, with the account name from konplan_anal.
    ''' </summary>
    Public Sub Print_GlavnaKniga()
        Dim report As rpt_Fin_Glavna_Kniga_Print = New rpt_Fin_Glavna_Kniga_Print()
        ' UNION ALL keeps duplicate rows, and the union's column names come from the first SELECT,
        ' so the outer Fin_Stav_PocSaldo_* names also cover fin_stav rows. The final order comes
        ' from the outer ORDER BY: evidence date, then order number, then type name. The dates are
        ' formatted yyyy-MM-dd so MySQL compares them the same way under any Windows culture. Rows
        ' whose account has no Anal_konto match are dropped by the join.
        Dim temp As String = " SELECT Fin_Stav_PocSaldo_tip_nal_ID, Fin_Stav_PocSaldo_tip_nal_emri, " & _
                             "Fin_Stav_PocSaldo_Br_nalog, Fin_Stav_PocSaldo_Datum_evid, Fin_Stav_PocSaldo_KonPlan_Anal_ID, " & _
                             "Anal_Emri, Fin_Stav_PocSaldo_Opis, Fin_Stav_PocSaldo_Dolzi, " & _
                             "Fin_Stav_PocSaldo_Pobaruva   " & _
                             "FROM ( " & _
                             "(SELECT  Fin_Stav_PocSaldo_tip_nal_ID, Fin_Stav_PocSaldo_tip_nal_emri, " & _
                             "Fin_Stav_PocSaldo_Br_nalog, Fin_Stav_PocSaldo_Nr_rend, Fin_Stav_PocSaldo_Datum_nal, " & _
                             "Fin_Stav_PocSaldo_Datum_evid, Fin_Stav_PocSaldo_KonPlan_Anal_ID, Fin_Stav_PocSaldo_Opis, " & _
                             "Fin_Stav_PocSaldo_Dolzi, Fin_Stav_PocSaldo_Pobaruva  " & _
                             "FROM fin_stav_presaldo )  " & _
                             "UNION all  " & _
                             "(SELECT  Fin_Stav_tip_nal_ID, Fin_Stav_tip_nal_emri, " & _
                             "Fin_Stav_Br_nalog, Fin_Stav_Nr_rend, Fin_Stav_Datum_nal, Fin_Stav_Datum_evid, " & _
                             "Fin_Stav_KonPlan_Anal_ID, Fin_Stav_Opis, Fin_Stav_Dolzi, Fin_Stav_Pobaruva   " & _
                             "FROM fin_stav ORDER BY Fin_Stav_Datum_evid  ) " & _
                             ") as uniontbl , konplan_anal   WHERE Fin_Stav_PocSaldo_KonPlan_Anal_ID = Anal_konto and " & _
                             " DATE(Fin_Stav_PocSaldo_Datum_evid) BETWEEN '" & Format(par_DatumOD, "yyyy-MM-dd") & "' and '" & Format(par_DatumDO, "yyyy-MM-dd") & "' " & _
                             " and   Fin_Stav_PocSaldo_KonPlan_Anal_ID like CONCAT(@Konto, '%') and   Fin_Stav_PocSaldo_tip_nal_ID like CONCAT(@TipNalog, '%') " & _
                              " ORDER BY Fin_Stav_PocSaldo_Datum_evid,Fin_Stav_PocSaldo_Br_nalog,Fin_Stav_PocSaldo_tip_nal_emri ASC "
       
        ' This report class names its data source RptSQL rather than RPT_SQL, so the lines cannot
        ' be shared with the methods above without changes.
        report.RptSQL.ProviderName = "MySql.Data.MySqlClient"
        report.RptSQL.ConnectionString = My.Settings.DBConnStr
        report.RptSQL.SelectCommandType = SqlDataSourceCommandType.Text
        report.RptSQL.SelectCommand = temp
        ' Both values feed CONCAT(..., '%'), so an empty string turns the filter into a match for
        ' any non-null id.
        report.RptSQL.Parameters.Add("@Konto", DbType.String, If(par_Konto, ""))
        report.RptSQL.Parameters.Add("@TipNalog", DbType.String, If(par_TipNalog, ""))

        'REPORT - FIRMA
        report.pictureBox1.Value = LoadLogo()
        ' Only the company name goes into the header here, together with the two period bounds as
        ' given.
        report.t_Firma.Value = My.MySettings.Default.Firma_Emri
        report.txt_Data_Od.Value = par_DatumOD
        report.txt_Data_Do.Value = par_DatumDO

        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = report
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True

        Me.ReportViewer1.ReportSource = instanceReportSource
        ReportViewer1.ViewMode = ViewMode.PrintPreview
        ReportViewer1.RefreshReport()
    End Sub

    Public Sub Print_ObveLixFaktura()
        Dim report As Rpt_ObveLix_Faktura = New Rpt_ObveLix_Faktura()
        ' potpis is the User_Potpis of the prg_user row whose User_ID equals mat_clean_fakt_User,
        ' or NULL when there is no such user.
        Dim temp As String = " SELECT mat_clean_fakt_Zgrada, mat_clean_fakt_BrKorisnici, " & _
                             "mat_clean_fakt_Mesec, mat_clean_fakt_God, mat_clean_fakt_BrStan, " & _
                             "mat_clean_fakt_BrKorisnik, mat_clean_fakt_BrFakt, mat_clean_fakt_Datum, " & _
                             "mat_clean_fakt_Rok, mat_clean_fakt_DatumDo, mat_clean_fakt_Rbr, " & _
                             "mat_clean_fakt_Konto, mat_clean_fakt_Naziv, mat_clean_fakt_TroshOpis, " & _
                             "mat_clean_fakt_VkupTrosh, mat_clean_fakt_IznosBezDDV, mat_clean_fakt_IznosSoDDV, " & _
                             "mat_clean_fakt_DDVStapka, mat_clean_fakt_DDVIzlez, mat_clean_fakt_Dolg, " & _
                             "mat_clean_fakt_RezFond, mat_clean_fakt_Vkupno, mat_clean_fakt_KlientIme, " & _
                             "mat_clean_fakt_KlientAdresa, mat_clean_fakt_KlientMesto, mat_clean_fakt_CelDoznaka, " & _
                             "mat_clean_fakt_FirIme, mat_clean_fakt_FirAdresa, mat_clean_fakt_Ziro1, " & _
                             "mat_clean_fakt_Depo1, mat_clean_fakt_OvlLicezapotpis, mat_clean_fakt_DateTimeCreate, mat_clean_fakt_User, mat_clean_fakt_FID, " & _
                             "mat_clean_fakt_Kolicina, " & _
                             " IF (ISNULL((SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_clean_fakt_User )),(NULL),(SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_clean_fakt_User	)) AS potpis   " & _
                             "FROM mat_clean_faktura WHERE  mat_clean_fakt_Zgrada = @Konto AND " & _
                             "mat_clean_fakt_Mesec = @Mesec AND mat_clean_fakt_God = @Godina AND mat_clean_fakt_BrStan = " & Par_Stan

        ' The values are bound as strings, so @Godina and @Mesec compare as text against whatever
        ' type those columns have in MySQL.
        report.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        report.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        report.RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
        report.RPT_SQL.SelectCommand = temp
        report.RPT_SQL.Parameters.Add("@Konto", DbType.String, If(par_Konto, ""))
        report.RPT_SQL.Parameters.Add("@Mesec", DbType.String, If(Par_Mesec, ""))
        report.RPT_SQL.Parameters.Add("@Godina", DbType.String, If(Par_Godina, ""))

        ' The page background is an embedded JPEG resource. BackgroundRepeat.Repeat tiles it when
        ' it is smaller than the page.
        report.PageSettings.BackgroundImage.ImageData = Global.Jalvelix.My.Resources.Resources._001
        report.PageSettings.BackgroundImage.MimeType = "image/jpeg"
        report.PageSettings.BackgroundImage.Repeat = BackgroundRepeat.Repeat

        ' No logo or company text boxes are set from the settings here, which differs from the
        ' other print methods.
        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = report
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True

        Me.ReportViewer1.ReportSource = instanceReportSource
        ReportViewer1.ViewMode = ViewMode.PrintPreview
        ReportViewer1.RefreshReport()
    End Sub

    'FIN -  Zaklucna Smetka - Print 
    Public Sub Print_Zaklucni_Analitika()
        ' Reads all of zaklucen_list_print with no filter, so it prints whatever that table
        ' currently holds. The two dates are only displayed. The Klasa and Grupa methods below run
        ' the identical query and differ only in the report class, and so in its grouping layout.
        Dim report As Rpt_Fin_Zaklucni_Print_Analitika = New Rpt_Fin_Zaklucni_Print_Analitika()
        Dim temp As String = " SELECT zaklucen_list_print.Zakl_Print_list_ID, zaklucen_list_print.Zakl_Print_List_Klasa, zaklucen_list_print.Zakl_Print_List_Grupa, zaklucen_list_print.Zakl_Print_List_Sint, zaklucen_list_print.Zakl_Print_List_konto, zaklucen_list_print.Zakl_Print_List_Konto_emri, zaklucen_list_print.Zakl_Print_List_Poc_Dolzi, zaklucen_list_print.Zakl_Print_List_Poc_Pob, zaklucen_list_print.Zakl_Print_List_Tek_Dolzi, zaklucen_list_print.Zakl_Print_List_Tek_Pob, zaklucen_list_print.Zakl_Print_List_Vkup_Dolzi, zaklucen_list_print.Zakl_Print_List_Vkup_Pob, zaklucen_list_print.Zakl_Print_List_Saldo_Dolzi, zaklucen_list_print.Zakl_Print_List_Saldo_Pob, zaklucen_list_print.Zakl_Print_List_SubAnal FROM zaklucen_list_print "
        report.RptSQL.ProviderName = "MySql.Data.MySqlClient"
        report.RptSQL.ConnectionString = My.Settings.DBConnStr
        report.RptSQL.SelectCommandType = SqlDataSourceCommandType.Text
        report.RptSQL.SelectCommand = temp


        ' My.Settings returns My.MySettings.Default, the same values used above. The EDB is shown
        ' as stored, without the "MK " prefix rule from Print_TovarenList.
        report.emrifirmes.Value = My.Settings.Firma_Emri
        report.txt_edb.Value = My.Settings.Firma_EDB

        ' The period bounds go to the header text boxes only and play no part in the query.
        report.tdatumod.Value = par_DatumOD
        report.tdatumdo.Value = par_DatumDO

        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = report
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True

        Me.ReportViewer1.ReportSource = instanceReportSource
        ReportViewer1.ViewMode = ViewMode.PrintPreview
        ReportViewer1.RefreshReport()
    End Sub
    'FIN -  Zaklucna Smetka - Klasa - Print 
    Public Sub Print_Zaklucni_Klasa()
        ' Runs the same unfiltered query and header setup as Print_Zaklucni_Analitika but renders
        ' through the Klasa report class.
        Dim report As Rpt_Fin_Zaklucni_Print_Klasa = New Rpt_Fin_Zaklucni_Print_Klasa()
        Dim temp As String = " SELECT zaklucen_list_print.Zakl_Print_list_ID, zaklucen_list_print.Zakl_Print_List_Klasa, zaklucen_list_print.Zakl_Print_List_Grupa, zaklucen_list_print.Zakl_Print_List_Sint, zaklucen_list_print.Zakl_Print_List_konto, zaklucen_list_print.Zakl_Print_List_Konto_emri, zaklucen_list_print.Zakl_Print_List_Poc_Dolzi, zaklucen_list_print.Zakl_Print_List_Poc_Pob, zaklucen_list_print.Zakl_Print_List_Tek_Dolzi, zaklucen_list_print.Zakl_Print_List_Tek_Pob, zaklucen_list_print.Zakl_Print_List_Vkup_Dolzi, zaklucen_list_print.Zakl_Print_List_Vkup_Pob, zaklucen_list_print.Zakl_Print_List_Saldo_Dolzi, zaklucen_list_print.Zakl_Print_List_Saldo_Pob, zaklucen_list_print.Zakl_Print_List_SubAnal FROM zaklucen_list_print "
        report.RptSQL.ProviderName = "MySql.Data.MySqlClient"
        report.RptSQL.ConnectionString = My.Settings.DBConnStr
        report.RptSQL.SelectCommandType = SqlDataSourceCommandType.Text
        report.RptSQL.SelectCommand = temp


        ' The header uses the company name, raw EDB and period bounds, with no logo.
        report.emrifirmes.Value = My.Settings.Firma_Emri
        report.txt_edb.Value = My.Settings.Firma_EDB

        report.tdatumod.Value = par_DatumOD
        report.tdatumdo.Value = par_DatumDO

        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = report
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True

        Me.ReportViewer1.ReportSource = instanceReportSource
        ReportViewer1.ViewMode = ViewMode.PrintPreview
        ReportViewer1.RefreshReport()
    End Sub

    'FIN -  Zaklucna Smetka - Grupa - Print
    Public Sub Print_Zaklucni_Grupa()
        ' Runs the same query again for the Grupa report class. A change to the column list must
        ' be made in all three closing-list methods and their report layouts.
        Dim report As Rpt_Fin_Zaklucni_Print_Grupa = New Rpt_Fin_Zaklucni_Print_Grupa()
        Dim temp As String = " SELECT zaklucen_list_print.Zakl_Print_list_ID, zaklucen_list_print.Zakl_Print_List_Klasa, zaklucen_list_print.Zakl_Print_List_Grupa, zaklucen_list_print.Zakl_Print_List_Sint, zaklucen_list_print.Zakl_Print_List_konto, zaklucen_list_print.Zakl_Print_List_Konto_emri, zaklucen_list_print.Zakl_Print_List_Poc_Dolzi, zaklucen_list_print.Zakl_Print_List_Poc_Pob, zaklucen_list_print.Zakl_Print_List_Tek_Dolzi, zaklucen_list_print.Zakl_Print_List_Tek_Pob, zaklucen_list_print.Zakl_Print_List_Vkup_Dolzi, zaklucen_list_print.Zakl_Print_List_Vkup_Pob, zaklucen_list_print.Zakl_Print_List_Saldo_Dolzi, zaklucen_list_print.Zakl_Print_List_Saldo_Pob, zaklucen_list_print.Zakl_Print_List_SubAnal FROM zaklucen_list_print "
        report.RptSQL.ProviderName = "MySql.Data.MySqlClient"
        report.RptSQL.ConnectionString = My.Settings.DBConnStr
        report.RptSQL.SelectCommandType = SqlDataSourceCommandType.Text
        report.RptSQL.SelectCommand = temp


        report.emrifirmes.Value = My.Settings.Firma_Emri
        report.txt_edb.Value = My.Settings.Firma_EDB

        ' The dates are displayed only, as in the other two closing-list methods.
        report.tdatumod.Value = par_DatumOD
        report.tdatumdo.Value = par_DatumDO

        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = report
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True

        Me.ReportViewer1.ReportSource = instanceReportSource
        ReportViewer1.ViewMode = ViewMode.PrintPreview
        ReportViewer1.RefreshReport()
    End Sub


#End Region


End Class
