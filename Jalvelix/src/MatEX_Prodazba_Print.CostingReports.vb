' Previews production costing, norms, foreign-currency invoice lists, control inventories,
' calculations, weighing notes and grouped transfers in the form's single ReportViewer1. Each
' Print method builds a Telerik report object and points its SQL data source at MySQL through
' My.Settings.DBConnStr. The query is either fixed in the method or taken from form fields such as
' Par_RPT_SQL. The method then hands the object to the viewer through an InstanceReportSource and
' calls RefreshReport. The Par_ and date fields are shared form state, so a caller must set them
' first, or values left by an earlier call are reused. Shumat_Vec and Shumat_Marza_Vec query at
' once rather than at render time, and they supply per-VAT-rate totals for the costing subreport.
Option Compare Text

Partial Public Class MatEX_Prodazba_Print
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the main report from Par_RPT_SQL with two optional subreports: costing from
    ''' Par_RPT_SQL2 and the work order from Par_RPT_SQL3. An empty string hides the matching
    ''' subreport.
    ''' </summary>
    Public Sub Print_Proizvod_Kalk_RabNal()

        ' The main report's query is Par_RPT_SQL, assigned verbatim with the Text command type, so
        ' the caller must leave complete SQL whose field names match this report's bindings.
        Dim Kaloi_Organizacija As New Prt_Mat_Proizvod_Presm_Rabnal
        Kaloi_Organizacija.RptSQL.ProviderName = "MySql.Data.MySqlClient"
        Kaloi_Organizacija.RptSQL.ConnectionString = My.Settings.DBConnStr
        Kaloi_Organizacija.RptSQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        Kaloi_Organizacija.RptSQL.SelectCommand = Par_RPT_SQL

        ' In Visual Basic a Nothing string equals "", so an unset Par_RPT_SQL2 also hides this
        ' subreport and clears its source.
        If Par_RPT_SQL2 = "" Then
            Kaloi_Organizacija.Report_PLT.Visible = False
            Kaloi_Organizacija.Report_PLT.ReportSource = Nothing
        Else
            ' The costing subreport has a data source of its own, so it needs the same provider,
            ' connection string and command type as the main report. Without them it would not
            ' reach the MySQL database.
            Kaloi_Organizacija.Rpt_Mat_Proizvod_Presmetka1.RptSQL_Presmetka.ProviderName = "MySql.Data.MySqlClient"
            Kaloi_Organizacija.Rpt_Mat_Proizvod_Presmetka1.RptSQL_Presmetka.ConnectionString = My.Settings.DBConnStr
            Kaloi_Organizacija.Rpt_Mat_Proizvod_Presmetka1.RptSQL_Presmetka.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
            Kaloi_Organizacija.Rpt_Mat_Proizvod_Presmetka1.RptSQL_Presmetka.SelectCommand = Par_RPT_SQL2


            ' Each figure here is its own query on a new connection, ten in all for the two VAT
            ' rates. "N2" formats with two decimals and group separators in the current culture,
            ' e.g. 1234.5 becomes "1,234.50" under an English culture.
            Kaloi_Organizacija.Rpt_Mat_Proizvod_Presmetka1.t_nab_DDV18.Value = Shumat_Vec("Mat_ST_IN_KIznosDDVVlez", 18, Par_LlojDokumenti, Par_FID).ToString("N2")
            ' Every call here filters on Par_FID through @FID. If Par_FID does not match any
            ' mat_stavki_in lines, each figure falls back to 0 and prints as 0.00, not as an
            ' error.
            Kaloi_Organizacija.Rpt_Mat_Proizvod_Presmetka1.t_nab_DDV5.Value = Shumat_Vec("Mat_ST_IN_KIznosDDVVlez", 5, Par_LlojDokumenti, Par_FID).ToString("N2")
            Kaloi_Organizacija.Rpt_Mat_Proizvod_Presmetka1.t_nab_Iznos_18.Value = Shumat_Vec("Mat_ST_IN_KIznosBezDDV", 18, Par_LlojDokumenti, Par_FID).ToString("N2")
            Kaloi_Organizacija.Rpt_Mat_Proizvod_Presmetka1.t_nab_Iznos_5.Value = Shumat_Vec("Mat_ST_IN_KIznosBezDDV", 5, Par_LlojDokumenti, Par_FID).ToString("N2")
            Kaloi_Organizacija.Rpt_Mat_Proizvod_Presmetka1.t_prodDDV_18.Value = Shumat_Vec("Mat_ST_IN_PDDVIznosIzlez", 18, Par_LlojDokumenti, Par_FID).ToString("N2")
            Kaloi_Organizacija.Rpt_Mat_Proizvod_Presmetka1.t_prodDDV_5.Value = Shumat_Vec("Mat_ST_IN_PDDVIznosIzlez", 5, Par_LlojDokumenti, Par_FID).ToString("N2")
            Kaloi_Organizacija.Rpt_Mat_Proizvod_Presmetka1.t_prod_18.Value = Shumat_Vec("Mat_ST_IN_PIznosSoDDV", 18, Par_LlojDokumenti, Par_FID).ToString("N2")
            Kaloi_Organizacija.Rpt_Mat_Proizvod_Presmetka1.t_prod_5.Value = Shumat_Vec("Mat_ST_IN_PIznosSoDDV", 5, Par_LlojDokumenti, Par_FID).ToString("N2")

            ' The margin is not a column sum like the eight figures above. Shumat_Marza_Vec
            ' multiplies quantity by Mat_ST_IN_MarzaDen per line and may flip the sign of the
            ' total, so it uses its own query.
            Kaloi_Organizacija.Rpt_Mat_Proizvod_Presmetka1.t_marza18.Value = (Shumat_Marza_Vec(18, Par_FID).ToString("N2"))
            Kaloi_Organizacija.Rpt_Mat_Proizvod_Presmetka1.t_marza5.Value = (Shumat_Marza_Vec(5, Par_FID).ToString("N2"))

            ' These captions belong to the costing subreport; the Rpt_Mat_Proizvod_RabNal1
            ' headers are set in the Par_RPT_SQL3 branch below.
            If My.Settings.Prg_Odluka_NabCeni = 3 Then
                ' Only the captions change under setting 3. The figures under them still come from
                ' whatever columns Par_RPT_SQL2 selects, so the caller's query must supply plan
                ' values for the captions to be accurate.
                Kaloi_Organizacija.Rpt_Mat_Proizvod_Presmetka1.t_nabcena.Value = "Планска Цена"
                Kaloi_Organizacija.Rpt_Mat_Proizvod_Presmetka1.t_nabiznos.Value = "Плански Износ"
                Kaloi_Organizacija.Rpt_Mat_Proizvod_Presmetka1.TextBox59.Value = "Плански Износ"
            End If
        End If

        ' Same Nothing-or-empty rule as for Par_RPT_SQL2; here it hides the work-order subreport.
        If Par_RPT_SQL3 = "" Then
            Kaloi_Organizacija.Report_RabNalog.Visible = False
            Kaloi_Organizacija.Report_RabNalog.ReportSource = Nothing
        Else
            ' The work-order subreport is configured the same way as the costing one. Its data
            ' source is also named RptSQL_Presmetka and runs Par_RPT_SQL3 verbatim.
            Kaloi_Organizacija.Rpt_Mat_Proizvod_RabNal1.RptSQL_Presmetka.ProviderName = "MySql.Data.MySqlClient"
            Kaloi_Organizacija.Rpt_Mat_Proizvod_RabNal1.RptSQL_Presmetka.ConnectionString = My.Settings.DBConnStr
            Kaloi_Organizacija.Rpt_Mat_Proizvod_RabNal1.RptSQL_Presmetka.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
            Kaloi_Organizacija.Rpt_Mat_Proizvod_RabNal1.RptSQL_Presmetka.SelectCommand = Par_RPT_SQL3
            ' The same setting value 3 that relabels the costing columns relabels the work-order
            ' price and amount columns, so both subreports stay consistent.
            If My.Settings.Prg_Odluka_NabCeni = 3 Then
                Kaloi_Organizacija.Rpt_Mat_Proizvod_RabNal1.t_J_cenabezddv.Value = "Планска Цена"
                Kaloi_Organizacija.Rpt_Mat_Proizvod_RabNal1.t_J_IznosBezDDV.Value = "Плански Износ"
            End If
        End If


        ' The header values come from application settings, not from the query, so they show even
        ' when the query returns no rows.
        Kaloi_Organizacija.t_Emri.Value = My.Settings.Firma_Emri
        ' The tax number is printed as stored, with no Firma_EdbMK check and no "MK " prefix.
        Kaloi_Organizacija.t_edb.Value = My.Settings.Firma_EDB
        Kaloi_Organizacija.t_mesto.Value = My.Settings.Firma_Mesto

        '**************************************************************************************************
        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        ' The viewer gets an InstanceReportSource wrapping the filled report object. The data
        ' sources are queried only when RefreshReport renders it, so SQL or connection errors
        ' appear there rather than while the fields above are set.
        instanceReportSource.ReportDocument = Kaloi_Organizacija
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' Only the data source is configured, with no company header or logo, so the report shows just
    ''' what Par_RPT_SQL returns. Nothing calls LoadLogo here, so a missing logo file cannot stop
    ''' this preview.
    ''' </summary>
    Public Sub Art_Normativ()

        Dim Kaloi_Organizacija As New RPT_Art_Normativ
        Kaloi_Organizacija.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        Kaloi_Organizacija.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        Kaloi_Organizacija.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        ' Par_RPT_SQL is read at call time and copied into the report, so changing the field after
        ' this method returns does not affect the preview already built.
        Kaloi_Organizacija.RPT_SQL.SelectCommand = Par_RPT_SQL


        '**************************************************************************************************
        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = Kaloi_Organizacija
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' Lists foreign-currency invoices from the caller's Par_RPT_SQL. The period and company name
    ''' go into the header text only.
    ''' </summary>
    Public Sub Print_Devizna_List()

        Dim Devizni_Fakturi As New Devizni_Fakturi_Browse_Print
        Devizni_Fakturi.RPTSql.ProviderName = "MySql.Data.MySqlClient"
        Devizni_Fakturi.RPTSql.ConnectionString = My.Settings.DBConnStr
        Devizni_Fakturi.RPTSql.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        Devizni_Fakturi.RPTSql.SelectCommand = Par_RPT_SQL

        ' These dates label the report and do not filter anything. The rows shown depend only on
        ' what Par_RPT_SQL selects.
        Devizni_Fakturi.txt_Od_Datum.Value = par_DatumOD
        Devizni_Fakturi.txt_Do_Datum.Value = par_DatumDO

        Devizni_Fakturi.txt_EmriFirme.Value = My.Settings.Firma_Emri


        '**************************************************************************************************
        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = Devizni_Fakturi
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' Prints one control-inventory document, chosen by FID and document number, from the lines of
    ''' the fixed document type in mat_stavki_in.
    ''' </summary>
    Public Sub Print_Kontrolen_Popis()

        Dim Kontrolen_Sql As String
        ' The document type is fixed in the text. FID and document number are bound on the report
        ' data source, so the names added below must match @FID and @BrDok here. vbTab in the FROM
        ' clause is only whitespace to MySQL.
        Kontrolen_Sql = " SELECT Mat_ST_IN_Rbr, Mat_ST_IN_Sifra, Mat_ST_IN_EmriArt, Mat_ST_IN_EdMera, Mat_ST_IN_Kol, Mat_ST_IN_KCenaBezDDV, " &
               " Mat_ST_IN_KCenaSoDDV, " &
               " Mat_ST_IN_KIznosBezDDV, Mat_ST_IN_KIznosSoDDV, Mat_ST_IN_DDVStapka, " &
               " Mat_ST_IN_PCenaBezDDV, Mat_ST_IN_PCenaSoDDV, Mat_ST_IN_PIznosSoDDV, Mat_ST_IN_KolicinaPopis, Mat_ST_IN_PredZaliha," &
               " mat_stavki_in.Mat_ST_IN_Datum, mat_stavki_in.Mat_ST_IN_BrDok, mat_stavki_in.Mat_ST_IN_Pr1, Mat_ST_IN_Opis" &
               " FROM " & vbTab & "mat_stavki_in " &
               " WHERE mat_stavki_in.Mat_ST_IN_TipDok = '663800' AND Mat_ST_IN_FID = @FID AND Mat_ST_IN_BrDok = @BrDok ;"

        Dim Kontrolen_Popis As New Mat_EX_Prn_Kontrolen_Popis
        Kontrolen_Popis.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        Kontrolen_Popis.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        Kontrolen_Popis.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        Kontrolen_Popis.RPT_SQL.SelectCommand = Kontrolen_Sql
        ' Parameters are matched by name, not position, so the order of these two Add calls does
        ' not matter. Both are declared as strings and sent to MySQL as text.
        Kontrolen_Popis.RPT_SQL.Parameters.Add("@FID", System.Data.DbType.String, Par_FID)
        Kontrolen_Popis.RPT_SQL.Parameters.Add("@BrDok", System.Data.DbType.String, Par_BrDOk)


        '**************************************************************************************************
        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = Kontrolen_Popis
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()

    End Sub

    Public Sub Print_Mat_Kalkulacija()

        ' The whole mat_findok_print table is printed without a filter, so whatever it holds when
        ' the report runs is what appears. par_DatumOD and par_DatumDO only go to header text and
        ' select nothing.
        Dim MAT_SQL As String = " SELECT * FROM mat_findok_print "

        Dim MAT_Kalkulacija As New Rpt_MAT_Kalkulacii_Print
        MAT_Kalkulacija.RptSQL.ProviderName = "MySql.Data.MySqlClient"
        MAT_Kalkulacija.RptSQL.ConnectionString = My.Settings.DBConnStr
        MAT_Kalkulacija.RptSQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        MAT_Kalkulacija.RptSQL.SelectCommand = MAT_SQL

        MAT_Kalkulacija.emrifirmes.Value = My.Settings.Firma_Emri
        MAT_Kalkulacija.txt_edb.Value = My.Settings.Firma_EDB
        MAT_Kalkulacija.tdatumod.Value = par_DatumOD
        MAT_Kalkulacija.tdatumdo.Value = par_DatumDO


        '**************************************************************************************************
        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = MAT_Kalkulacija
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()

    End Sub


    Public Sub Print_Mat_Kalkulacija_IO()

        ' Same unfiltered source and header fields as Print_Mat_Kalkulacija; only the layout class
        ' differs.
        Dim MAT_SQL As String = " SELECT * FROM mat_findok_print "
        Dim MAT_Kalkulacija_OI As New Rpt_MAT_Kalkulacii_OI_Print
        MAT_Kalkulacija_OI.RptSQL.ProviderName = "MySql.Data.MySqlClient"
        MAT_Kalkulacija_OI.RptSQL.ConnectionString = My.Settings.DBConnStr
        MAT_Kalkulacija_OI.RptSQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        MAT_Kalkulacija_OI.RptSQL.SelectCommand = MAT_SQL

        MAT_Kalkulacija_OI.emrifirmes.Value = My.Settings.Firma_Emri
        MAT_Kalkulacija_OI.txt_edb.Value = My.Settings.Firma_EDB
        MAT_Kalkulacija_OI.tdatumod.Value = par_DatumOD
        MAT_Kalkulacija_OI.tdatumdo.Value = par_DatumDO


        '**************************************************************************************************
        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = MAT_Kalkulacija_OI
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()

    End Sub


    ''' <summary>
    ''' Uses the same unfiltered mat_findok_print source and the same four header fields as
    ''' Print_Mat_Kalkulacija. Only the layout class, Rpt_MAT_Kalkulacii_devizni_Print, differs.
    ''' </summary>
    Public Sub Print_Mat_Kalkulacija_Devizna()

        Dim MAT_SQL As String = " SELECT * FROM mat_findok_print "

        Dim MAT_Kalkulacija_Devizna As New Rpt_MAT_Kalkulacii_devizni_Print
        MAT_Kalkulacija_Devizna.RptSQL.ProviderName = "MySql.Data.MySqlClient"
        MAT_Kalkulacija_Devizna.RptSQL.ConnectionString = My.Settings.DBConnStr
        MAT_Kalkulacija_Devizna.RptSQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        MAT_Kalkulacija_Devizna.RptSQL.SelectCommand = MAT_SQL

        MAT_Kalkulacija_Devizna.emrifirmes.Value = My.Settings.Firma_Emri
        MAT_Kalkulacija_Devizna.txt_edb.Value = My.Settings.Firma_EDB
        MAT_Kalkulacija_Devizna.tdatumod.Value = par_DatumOD
        MAT_Kalkulacija_Devizna.tdatumdo.Value = par_DatumDO


        '**************************************************************************************************
        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = MAT_Kalkulacija_Devizna
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' Also prints the whole of mat_findok_print with company name, tax number and the two header
    ''' dates. Rpt_MAT_Kalkulacii_Troshoci_Print is the only difference from the other calculation
    ''' previews.
    ''' </summary>
    Public Sub Print_Mat_Kalkulacija_Troshoci()

        Dim MAT_SQL As String = " SELECT * FROM mat_findok_print "

        Dim MAT_Kalkulacija_Troshoci As New Rpt_MAT_Kalkulacii_Troshoci_Print
        MAT_Kalkulacija_Troshoci.RptSQL.ProviderName = "MySql.Data.MySqlClient"
        MAT_Kalkulacija_Troshoci.RptSQL.ConnectionString = My.Settings.DBConnStr
        MAT_Kalkulacija_Troshoci.RptSQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        MAT_Kalkulacija_Troshoci.RptSQL.SelectCommand = MAT_SQL

        MAT_Kalkulacija_Troshoci.emrifirmes.Value = My.Settings.Firma_Emri
        MAT_Kalkulacija_Troshoci.txt_edb.Value = My.Settings.Firma_EDB
        MAT_Kalkulacija_Troshoci.tdatumod.Value = par_DatumOD
        MAT_Kalkulacija_Troshoci.tdatumdo.Value = par_DatumDO


        '**************************************************************************************************
        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = MAT_Kalkulacija_Troshoci
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()

    End Sub


    Public Sub Print_Kantarska_Beleshka()


        ' The inner join to klient drops any line whose Mat_ST_IN_Klient_ID has no client row.
        ' Unlike the control inventory, no document type is fixed, so FID and document number
        ' alone pick the lines. ORDER BY Rbr prints them in entry order.
        Dim SQL As String = _
            " SELECT mat_stavki_in.Mat_ST_IN_TipDok, mat_stavki_in.Mat_ST_IN_Pr1, mat_stavki_in.Mat_ST_IN_BrDok, mat_stavki_in.Mat_ST_IN_Datum, mat_stavki_in.Mat_ST_IN_Rbr, mat_stavki_in.Mat_ST_IN_Sifra," & _
               " mat_stavki_in.Mat_ST_IN_EdMera, mat_stavki_in.Mat_ST_IN_Merena_Kolicina, mat_stavki_in.Mat_ST_IN_Proc_Kalo, mat_stavki_in.Mat_ST_IN_KCenaSoDDV," & _
               " mat_stavki_in.Mat_ST_IN_KIznosSoDDV, klient.Klient_Emri," & _
            " klient.Klient_Vendi, klient.Klient_Rruga, klient.Klient_RrugaNr, klient.Klient_NrTatimor, mat_stavki_in.Mat_ST_IN_EmriArt, mat_stavki_in.Mat_ST_IN_Kol" &
               " FROM " & vbTab & "mat_stavki_in," & _
               " " & vbTab & "klient " & _
               " WHERE mat_stavki_in.Mat_ST_IN_Klient_ID = klient.Klient_ID AND mat_stavki_in.Mat_ST_IN_FID = @FID AND mat_stavki_in.Mat_ST_IN_BrDok = @BrDok ORDER BY mat_stavki_in.Mat_ST_IN_Rbr ASC "


        Dim Kantarska_Beleshka As New Mat_Print_Kantarska_Beleshka
        Kantarska_Beleshka.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        Kantarska_Beleshka.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        Kantarska_Beleshka.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        Kantarska_Beleshka.RPT_SQL.SelectCommand = SQL
        ' The @FID and @BrDok names must match the placeholders in SQL above, otherwise the data
        ' source fails when the report renders.
        Kantarska_Beleshka.RPT_SQL.Parameters.Add("@FID", System.Data.DbType.String, Par_FID)
        Kantarska_Beleshka.RPT_SQL.Parameters.Add("@BrDok", System.Data.DbType.String, Par_BrDOk)

        '**************************************************************************************************
        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = Kantarska_Beleshka
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()

    End Sub
    ''' <summary>
    ''' Sums one mat_stavki_in column for one VAT rate within one FID. It opens its own connection
    ''' for each call, so the costing preview makes one round trip per figure.
    ''' </summary>
    Public Function Shumat_Vec(Kolona As String, tatimi As Byte, tip_Dok As String, _FID As String) As Double

        Dim SQl As String
        ' Kolona and tatimi are concatenated into the text because a column name cannot be a
        ' parameter, so Kolona must be an existing column of mat_stavki_in. Only @FID is bound.
        ' Rows with a non-zero Mat_ST_IN_Oprema or Mat_St_In_Usluga never count.
        SQl = " SELECT Sum(mat_stavki_in." & Kolona & " ) FROM mat_stavki_in" &
              " WHERE mat_stavki_in.Mat_ST_IN_DDVStapka = " & tatimi & " AND Mat_ST_IN_FID = @FID AND  Mat_ST_IN_Oprema = 0 AND Mat_St_In_Usluga = 0 ;"

        Dim DataTable_DM_Nadv_KontoKart As New DataTable
        Try
            ' Using disposes the connection even when Open or Fill throws, and control then passes
            ' to the Catch below.
            Using ConnStr As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            ConnStr.Open()
            Dim Cmd = New MySql.Data.MySqlClient.MySqlCommand
            DataTable_DM_Nadv_KontoKart.Clear()
            Dim Adapter As New MySql.Data.MySqlClient.MySqlDataAdapter(SQl, ConnStr)
            ' AddWithValue takes its type from the runtime value of _FID, which is declared as
            ' String, so the FID is compared as text.
            Adapter.SelectCommand.Parameters.AddWithValue("@FID", _FID)
            Adapter.Fill(DataTable_DM_Nadv_KontoKart)
            ConnStr.Close()
            End Using

            ' An aggregate without GROUP BY returns one row even when nothing matches. The
            ' Rows.Count test is a fallback, and the usual empty case is the NULL check below.
            If DataTable_DM_Nadv_KontoKart.Rows.Count > 0 Then
                ' SUM over no matching rows still returns one row holding NULL. This branch is
                ' therefore the normal result for a VAT rate with no lines, not an error.
                If IsDBNull(DataTable_DM_Nadv_KontoKart.Rows(0)(0)) Then
                    Return 0
                Else
                    ' The value comes back as the provider's type for the summed column and is
                    ' converted to Double on return.
                    Return DataTable_DM_Nadv_KontoKart.Rows(0)(0)
                End If
            Else
                ' Reached only if the provider returned no row at all, which is then also treated
                ' as a zero total.
                Return 0
            End If
        Catch ex As Exception
            ' The full exception text, including its stack trace, is shown in a blocking message
            ' box. After that a 0 is returned, so the report still renders with 0.00 in the
            ' affected box.
            MsgBox(ex.ToString)
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' Returns the margin total for one VAT rate within one FID. Connection handling, the NULL-to-0
    ''' rule and the error message box are the same as in Shumat_Vec.
    ''' </summary>
    Public Function Shumat_Marza_Vec(tatimi As Byte, _FID As String) As Double

        Dim SQl As String
        ' The IF tests the summed Mat_ST_IN_Kol of the matched set. When that total quantity is
        ' negative the whole sum is negated.
        ' For a document of returns only, quantities -2 and -3 at a margin of 10 each give SUM
        ' -50, which is returned as 50.
        SQl = "  SELECT IF( SUM(mat_stavki_in.Mat_ST_IN_Kol) < 0, SUM(mat_stavki_in.Mat_ST_IN_Kol * mat_stavki_in.Mat_ST_IN_MarzaDen) *-1 , SUM(mat_stavki_in.Mat_ST_IN_Kol * mat_stavki_in.Mat_ST_IN_MarzaDen)) FROM mat_stavki_in" &
              " WHERE mat_stavki_in.Mat_ST_IN_DDVStapka = " & tatimi & "  AND mat_stavki_in.Mat_ST_IN_Oprema = 0 AND mat_stavki_in.Mat_St_In_Usluga = 0 AND Mat_ST_IN_FID = @FID ;"
        Dim DataTable_DM_Nadv_KontoKart As New DataTable
        Try

            Using ConnStr As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            ConnStr.Open()
            Dim Cmd = New MySql.Data.MySqlClient.MySqlCommand
            DataTable_DM_Nadv_KontoKart.Clear()
            Dim Adapter As New MySql.Data.MySqlClient.MySqlDataAdapter(SQl, ConnStr)
            Adapter.SelectCommand.Parameters.AddWithValue("@FID", _FID)
            Adapter.Fill(DataTable_DM_Nadv_KontoKart)
            ConnStr.Close()
            End Using

            ' When no line matches, SUM(Kol) is NULL, and so is the test NULL < 0. The IF then
            ' takes its else branch, whose SUM is also NULL, so the NULL check below returns 0.
            If DataTable_DM_Nadv_KontoKart.Rows.Count > 0 Then

                If IsDBNull(DataTable_DM_Nadv_KontoKart.Rows(0)(0)) Then

                    Return 0
                Else
                    ' The sign test looks at the whole document, not at each line. Quantities 5
                    ' and -2 at a margin of 10 give SUM(Kol) = 3, so the unchanged sum 50 - 20 =
                    ' 30 is returned.
                    Return (DataTable_DM_Nadv_KontoKart.Rows(0)(0))
                End If
            Else
                Return 0
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' Builds a per-document summary of lines of the fixed transfer type for suppliers matching
    ''' Par_Pr1 within the date range. Each row of the result is one FID.
    ''' </summary>
    Public Sub Print_Prenos_Grup()

        Dim SQl As String
        ' The LIKE has a leading '%' but no trailing one, so it is a suffix match. A Par_Pr1 of
        ' "12" matches "0012" and "12" but not "120". The two VAT columns are differences of the
        ' with-VAT and without-VAT sums: lines of 2 at 100 and 118 give Nab_Bez_DDV 200,
        ' Nab_SO_DDV 236 and Nab_DDV 36. DATE() drops the time of day, so every line on
        ' par_DatumDO itself falls inside the range. The dates are formatted as yyyy-MM-dd
        ' literals in the text, not bound as parameters.
        SQl = "SELECT Mat_ST_IN_Dobavuvac, Mat_ST_IN_Datum, Mat_ST_IN_Pr1, Mat_ST_IN_BrDok," &
            " SUM((Mat_ST_IN_Kol * Mat_ST_IN_KEdinCenBezDDV)) AS Nab_Bez_DDV, SUM((Mat_ST_IN_Kol * Mat_ST_IN_KEdinCenaSoDDV)) AS Nab_SO_DDV," &
            " (SUM((Mat_ST_IN_Kol * Mat_ST_IN_KEdinCenaSoDDV)) - " &
             "SUM((Mat_ST_IN_Kol * Mat_ST_IN_KEdinCenBezDDV))) AS Nab_DDV, SUM((Mat_ST_IN_Kol * Mat_ST_IN_MarzaDen)) AS MARZA, SUM((Mat_ST_IN_Kol * Mat_ST_IN_PCenaBezDDV)) AS Pro_Bez_DDV, " &
             "SUM((Mat_ST_IN_Kol * Mat_ST_IN_PCenaSoDDV)) AS Pro_So_DDV, " &
             "(SUM((Mat_ST_IN_Kol * Mat_ST_IN_PCenaSoDDV)) - " &
             "SUM((Mat_ST_IN_Kol * Mat_ST_IN_PCenaBezDDV))) AS Pro_DDV, " &
               vbTab & "Mat_ST_IN_FID " &
               "  FROM mat_stavki_in WHERE" & vbTab & " Mat_ST_IN_TipDok = '663444' AND Mat_ST_IN_Oprema = 0 AND Mat_St_In_Usluga = 0  AND Mat_ST_IN_Dobavuvac like CONCAT('%', @Pr1)" &
             " and DATE(Mat_ST_IN_Datum) BETWEEN '" & Format(par_DatumOD, "yyyy-MM-dd") &
             "' AND '" & Format(par_DatumDO, "yyyy-MM-dd") & "' GROUP BY Mat_ST_IN_FID ORDER BY mat_stavki_in.Mat_ST_IN_Datum ASC; "

        Dim Rpt_Exc_Prenos_Grup As New Rpt_Mat_Prenos_Grup
        Rpt_Exc_Prenos_Grup.PRT_SQL.ProviderName = "MySql.Data.MySqlClient"
        Rpt_Exc_Prenos_Grup.PRT_SQL.ConnectionString = My.Settings.DBConnStr
        Rpt_Exc_Prenos_Grup.PRT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        Rpt_Exc_Prenos_Grup.PRT_SQL.SelectCommand = SQl
        ' Only the supplier suffix is a bound parameter. The dates are already part of the SQL
        ' text, so changing par_DatumOD or par_DatumDO after this point has no effect.
        Rpt_Exc_Prenos_Grup.PRT_SQL.Parameters.Add("@Pr1", System.Data.DbType.String, Par_Pr1)

        Rpt_Exc_Prenos_Grup.txt_EmriFirme.Value = My.Settings.Firma_Emri

        ' LoadLogo throws if the file named after the company in the startup folder is
        ' missing. Nothing here catches that, so the preview is never shown. The company name must
        ' also form a valid file name.
        Rpt_Exc_Prenos_Grup.PictureBox1.Value = LoadLogo()
        ' The header shows the tax number as stored, with no "MK " prefix.
        Rpt_Exc_Prenos_Grup.txt_FZiro1.Value = My.Settings.Firma_Ziro1
        Rpt_Exc_Prenos_Grup.t_Edb.Value = My.Settings.Firma_EDB
        Rpt_Exc_Prenos_Grup.t_Deponent.Value = My.Settings.Firma_Depo1


        '**************************************************************************************************
        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = Rpt_Exc_Prenos_Grup
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()

    End Sub

End Class
