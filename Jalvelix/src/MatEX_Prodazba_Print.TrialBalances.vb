' Builds print previews of the zaklucen_list_print listing and looks up njesia_pune details and
' per-rate sums from mat_stavki_out, all through the MySQL connection string in
' My.Settings.DBConnStr. Each Print_Zaklucni_* method creates a Telerik report, points its SQL
' data source at the whole zaklucen_list_print table, sets the company and period header values,
' picks which columns feed the report's two grouping fields, and shows the result in ReportViewer1
' as a print preview. The MeriteDhenat* methods run parameterized queries and leave their results
' in form-level fields, so those fields hold looked-up values only after the matching method has
' run. Option Compare Text makes the string comparisons with "mk" and "sq" below case-insensitive.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Telerik.Reporting
Imports Telerik
Partial Public Class MatEX_Prodazba_Print
    Inherits System.Windows.Forms.Form

#Region "Variablat V Modulit"

    ''' <summary>
    ''' Set only by MeriteDhenat_Kupuvac. They stay Nothing until its first lookup that returns
    ''' exactly one row. Later lookups that return zero or several rows, or that fail, leave the
    ''' previous values in place, so a reader can see data from an earlier konto.
    ''' </summary>
    Dim KupuvacEmri As String
    Dim KupuvacAdresa As String
    Dim KupuvacVendi As String
    Dim KupuvacTel As String
    ''' <summary>
    ''' Same rules as the Kupuvac fields, but set by MeriteDhenat_ProdMesto. The two groups never
    ''' overwrite each other even when both lookups use the same konto.
    ''' </summary>
    Dim ProdEmri As String
    Dim ProdAdresa As String
    Dim ProdVendi As String
    Dim ProdTel As String



#End Region

#Region "Finansovo Zaklucni Print"

    ''' <summary>
    ''' Uses its own report class, Rpt_Fin_Zaklucni_Print_Sintetik, and sets no txt_Fusha* values.
    ''' Its grouping comes entirely from that report's own design, unlike the four methods below,
    ''' which share one report class and configure it at run time.
    ''' </summary>
    Public Sub Print_Zaklucni_Sintetika()
        Dim _Rpt1 As New Rpt_Fin_Zaklucni_Print_Sintetik

        Dim SqlString As String
       
        ' There is no WHERE or ORDER BY. The report lists every row the table holds when the
        ' viewer renders, and the period dates only reach the header text fields, never the query.
        ' The same column list is repeated in all five methods, so a column added to the table
        ' must be added to each copy that should see it.
        SqlString = " SELECT " &
                                        "zaklucen_list_print.Zakl_Print_list_ID, " &
                                        "zaklucen_list_print.Zakl_Print_List_Klasa, " &
                                        "zaklucen_list_print.Zakl_Print_List_Grupa, " &
                                        "zaklucen_list_print.Zakl_Print_List_Sint, " &
                                        "zaklucen_list_print.Zakl_Print_List_konto, " &
                                        "zaklucen_list_print.Zakl_Print_List_Konto_emri, " &
                                        "zaklucen_list_print.Zakl_Print_List_Poc_Dolzi, " &
                                        "zaklucen_list_print.Zakl_Print_List_Poc_Pob, " &
                                        "zaklucen_list_print.Zakl_Print_List_Tek_Dolzi, " &
                                        "zaklucen_list_print.Zakl_Print_List_Tek_Pob, " &
                                        "zaklucen_list_print.Zakl_Print_List_Vkup_Dolzi, " &
                                        "zaklucen_list_print.Zakl_Print_List_Vkup_Pob, " &
                                        "zaklucen_list_print.Zakl_Print_List_Saldo_Dolzi, " &
                                        "zaklucen_list_print.Zakl_Print_List_Saldo_Pob, " &
                                        "zaklucen_list_print.Zakl_Print_List_SubAnal " &
                                    "FROM " &
                                    "zaklucen_list_print "


        ' The query does not run here. The Telerik SqlDataSource runs it with this provider and
        ' connection string only when the viewer renders the report in RefreshReport below.
        _Rpt1.RptSQL.ProviderName = "MySql.Data.MySqlClient"
        _Rpt1.RptSQL.ConnectionString = My.Settings.DBConnStr
        _Rpt1.RptSQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        _Rpt1.RptSQL.SelectCommand = SqlString

        ' These are static text values for the page header, copied once from settings and the
        ' form's period values. They do not depend on any data row.
        _Rpt1.emrifirmes.Value = My.Settings.Firma_Emri
        _Rpt1.txt_edb.Value = My.Settings.Firma_EDB
        ' par_DatumOD and par_DatumDO are read at call time. Whatever they hold when this method
        ' runs is what the preview shows, even if they change later.
        _Rpt1.tdatumod.Value = par_DatumOD
        _Rpt1.tdatumdo.Value = par_DatumDO

        ' InstanceReportSource hands the already configured report object to the viewer. All
        ' property changes above must be made before RefreshReport, because that is when rendering
        ' reads them.
        Dim instanceReportSource1 As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource1.ReportDocument = _Rpt1
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        ' BringToFront and Visible come first so the viewer is on top of the form's other controls
        ' when the preview appears.
        Me.ReportViewer1.ReportSource = instanceReportSource1
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        ' Starts rendering, which runs the SQL set above. A database error at this point surfaces
        ' inside the viewer, not as an exception in this method.
        Me.ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' Uses the shared grouping report, with Fusha1 bound to the Sint column and Fusha2 to the
    ''' account column. The header labels are fixed text, with no language branch.
    ''' </summary>
    Public Sub Print_Zaklucni_AnalSint()

        Dim _Rpt1 As New Rpt_Fin_Zaklucni_Print_AnalSintGrupaKlasa

        Dim SqlString As String
        SqlString = " SELECT " &
                                        "zaklucen_list_print.Zakl_Print_list_ID, " &
                                        "zaklucen_list_print.Zakl_Print_List_Klasa, " &
                                        "zaklucen_list_print.Zakl_Print_List_Grupa, " &
                                        "zaklucen_list_print.Zakl_Print_List_Sint, " &
                                        "zaklucen_list_print.Zakl_Print_List_konto, " &
                                        "zaklucen_list_print.Zakl_Print_List_Konto_emri, " &
                                        "zaklucen_list_print.Zakl_Print_List_Poc_Dolzi, " &
                                        "zaklucen_list_print.Zakl_Print_List_Poc_Pob, " &
                                        "zaklucen_list_print.Zakl_Print_List_Tek_Dolzi, " &
                                        "zaklucen_list_print.Zakl_Print_List_Tek_Pob, " &
                                        "zaklucen_list_print.Zakl_Print_List_Vkup_Dolzi, " &
                                        "zaklucen_list_print.Zakl_Print_List_Vkup_Pob, " &
                                        "zaklucen_list_print.Zakl_Print_List_Saldo_Dolzi, " &
                                        "zaklucen_list_print.Zakl_Print_List_Saldo_Pob, " &
                                        "zaklucen_list_print.Zakl_Print_List_SubAnal " &
                                    "FROM " &
                                    "zaklucen_list_print "


        _Rpt1.RptSQL.ProviderName = "MySql.Data.MySqlClient"
        _Rpt1.RptSQL.ConnectionString = My.Settings.DBConnStr
        _Rpt1.RptSQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        _Rpt1.RptSQL.SelectCommand = SqlString

        _Rpt1.emrifirmes.Value = My.Settings.Firma_Emri
        _Rpt1.txt_edb.Value = My.Settings.Firma_EDB
        _Rpt1.tdatumod.Value = par_DatumOD
        _Rpt1.tdatumdo.Value = par_DatumDO
        ' The txt_Fusha1 and txt_Fusha2 values are plain captions. The matching *Vlera values
        ' below start with "=", which makes Telerik treat them as expressions evaluated on each
        ' data row.
        _Rpt1.txt_Fusha1.Value = 	"Синтетика"
        _Rpt1.txt_Fusha2.Value = 	"Аналитика"
        ' The doubled quotes inside the VB string become a single " " literal inside the Telerik
        ' expression.
        _Rpt1.txt_Fusha1Vlera.Value = "=Fields.Zakl_Print_List_Sint"


        ' With the setting equal to 1, the second field joins konto, a space and SubAnal. For
        ' example, konto "1200" and SubAnal "05" print as "1200 05". Any other setting value
        ' prints the konto alone.
        If My.Settings.Prg_Fin_Subanalitika = 1 Then
            _Rpt1.txt_Fusha2Vlera.Value = "=Fields.Zakl_Print_List_konto + "" "" + Fields.Zakl_Print_List_SubAnal"
        Else
            _Rpt1.txt_Fusha2Vlera.Value = "=Fields.Zakl_Print_List_konto"
        End If


        Dim instanceReportSource1 As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource1.ReportDocument = _Rpt1
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource1
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' Same as Print_Zaklucni_AnalSint except that the first grouping field is bound to the Grupa
    ''' column and gets its own caption.
    ''' </summary>
    Public Sub Print_Zaklucni_AnalGrupa()

        Dim _Rpt1 As New Rpt_Fin_Zaklucni_Print_AnalSintGrupaKlasa

        Dim SqlString As String
        SqlString = " SELECT " &
                                        "zaklucen_list_print.Zakl_Print_list_ID, " &
                                        "zaklucen_list_print.Zakl_Print_List_Klasa, " &
                                        "zaklucen_list_print.Zakl_Print_List_Grupa, " &
                                        "zaklucen_list_print.Zakl_Print_List_Sint, " &
                                        "zaklucen_list_print.Zakl_Print_List_konto, " &
                                        "zaklucen_list_print.Zakl_Print_List_Konto_emri, " &
                                        "zaklucen_list_print.Zakl_Print_List_Poc_Dolzi, " &
                                        "zaklucen_list_print.Zakl_Print_List_Poc_Pob, " &
                                        "zaklucen_list_print.Zakl_Print_List_Tek_Dolzi, " &
                                        "zaklucen_list_print.Zakl_Print_List_Tek_Pob, " &
                                        "zaklucen_list_print.Zakl_Print_List_Vkup_Dolzi, " &
                                        "zaklucen_list_print.Zakl_Print_List_Vkup_Pob, " &
                                        "zaklucen_list_print.Zakl_Print_List_Saldo_Dolzi, " &
                                        "zaklucen_list_print.Zakl_Print_List_Saldo_Pob, " &
                                        "zaklucen_list_print.Zakl_Print_List_SubAnal " &
                                    "FROM " &
                                    "zaklucen_list_print "


        _Rpt1.RptSQL.ProviderName = "MySql.Data.MySqlClient"
        _Rpt1.RptSQL.ConnectionString = My.Settings.DBConnStr
        _Rpt1.RptSQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        _Rpt1.RptSQL.SelectCommand = SqlString

        _Rpt1.emrifirmes.Value = My.Settings.Firma_Emri
        _Rpt1.txt_edb.Value = My.Settings.Firma_EDB
        _Rpt1.tdatumod.Value = par_DatumOD
        _Rpt1.tdatumdo.Value = par_DatumDO
        ' These captions are fixed Cyrillic text whatever the language setting. Only the SintGrupa
        ' and KlasaSint methods switch captions by language.
        _Rpt1.txt_Fusha1.Value = 	"Група"
        _Rpt1.txt_Fusha2.Value = 	"Аналитика"
        _Rpt1.txt_Fusha1Vlera.Value = "=Fields.Zakl_Print_List_Grupa"

        If My.Settings.Prg_Fin_Subanalitika = 1 Then
            _Rpt1.txt_Fusha2Vlera.Value = "=Fields.Zakl_Print_List_konto + "" "" + Fields.Zakl_Print_List_SubAnal"
        Else
            _Rpt1.txt_Fusha2Vlera.Value = "=Fields.Zakl_Print_List_konto"
        End If
        
        Dim instanceReportSource1 As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource1.ReportDocument = _Rpt1
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource1
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Groups by Grupa and then by Sint, with no konto or SubAnal column. This method also rewrites
    ''' the detail section's conditional-formatting filter.
    ''' </summary>
    Public Sub Print_Zaklucni_SintGrupa()

        Dim _Rpt1 As New Rpt_Fin_Zaklucni_Print_AnalSintGrupaKlasa
        Dim SqlString As String
        SqlString = " SELECT " &
                                        "zaklucen_list_print.Zakl_Print_list_ID, " &
                                        "zaklucen_list_print.Zakl_Print_List_Klasa, " &
                                        "zaklucen_list_print.Zakl_Print_List_Grupa, " &
                                        "zaklucen_list_print.Zakl_Print_List_Sint, " &
                                        "zaklucen_list_print.Zakl_Print_List_konto, " &
                                        "zaklucen_list_print.Zakl_Print_List_Konto_emri, " &
                                        "zaklucen_list_print.Zakl_Print_List_Poc_Dolzi, " &
                                        "zaklucen_list_print.Zakl_Print_List_Poc_Pob, " &
                                        "zaklucen_list_print.Zakl_Print_List_Tek_Dolzi, " &
                                        "zaklucen_list_print.Zakl_Print_List_Tek_Pob, " &
                                        "zaklucen_list_print.Zakl_Print_List_Vkup_Dolzi, " &
                                        "zaklucen_list_print.Zakl_Print_List_Vkup_Pob, " &
                                        "zaklucen_list_print.Zakl_Print_List_Saldo_Dolzi, " &
                                        "zaklucen_list_print.Zakl_Print_List_Saldo_Pob, " &
                                        "zaklucen_list_print.Zakl_Print_List_SubAnal " &
                                    "FROM " &
                                    "zaklucen_list_print "

        _Rpt1.RptSQL.ProviderName = "MySql.Data.MySqlClient"
        _Rpt1.RptSQL.ConnectionString = My.Settings.DBConnStr
        _Rpt1.RptSQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        _Rpt1.RptSQL.SelectCommand = SqlString

        _Rpt1.emrifirmes.Value = My.Settings.Firma_Emri
        _Rpt1.txt_edb.Value = My.Settings.Firma_EDB
        _Rpt1.tdatumod.Value = par_DatumOD
        _Rpt1.tdatumdo.Value = par_DatumDO

        ' Only "sq" gives Latin captions. "mk" and every other value, including an empty one, fall
        ' through to the same Cyrillic captions. Because of Option Compare Text, "SQ" also
        ' matches. _gjuha() may be called twice here.
        If Funkcionet_Perbashketa._gjuha() = "mk" Then
            _Rpt1.txt_Fusha1.Value = "Група"
            _Rpt1.txt_Fusha2.Value = "Синтетика"
        ElseIf Funkcionet_Perbashketa._gjuha() = "sq" Then
            _Rpt1.txt_Fusha1.Value = "Grupa"
            _Rpt1.txt_Fusha2.Value = "Sintetika"
        Else
            _Rpt1.txt_Fusha1.Value = "Група"
            _Rpt1.txt_Fusha2.Value = "Синтетика"
        End If


        ' The Subanalitika setting is not checked here, because the second field shows Sint rather
        ' than the konto.
        _Rpt1.txt_Fusha1Vlera.Value = "=Fields.Zakl_Print_List_Grupa"
        _Rpt1.txt_Fusha2Vlera.Value = "=Fields.Zakl_Print_List_Sint"
        ' Replaces the expression of the first filter in the detail section's first
        ' conditional-formatting rule, so that rule now fires for rows whose Sint is null or
        ' empty. The report design must contain at least one such rule with at least one filter,
        ' or this indexing throws before anything is shown.
        _Rpt1.detail.ConditionalFormatting(0).Filters(0).Value = "=fields.Zakl_Print_List_Sint IS Null OR fields.Zakl_Print_List_Sint = ''"

        Dim instanceReportSource1 As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource1.ReportDocument = _Rpt1
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource1
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' The same flow as Print_Zaklucni_SintGrupa, but the outer field is bound to the Klasa column
    ''' instead of Grupa.
    ''' </summary>
    Public Sub Print_Zaklucni_KlasaSint()
        Dim _Rpt1 As New Rpt_Fin_Zaklucni_Print_AnalSintGrupaKlasa
        Dim SqlString As String
        SqlString = " SELECT " &
                                        "zaklucen_list_print.Zakl_Print_list_ID, " &
                                        "zaklucen_list_print.Zakl_Print_List_Klasa, " &
                                        "zaklucen_list_print.Zakl_Print_List_Grupa, " &
                                        "zaklucen_list_print.Zakl_Print_List_Sint, " &
                                        "zaklucen_list_print.Zakl_Print_List_konto, " &
                                        "zaklucen_list_print.Zakl_Print_List_Konto_emri, " &
                                        "zaklucen_list_print.Zakl_Print_List_Poc_Dolzi, " &
                                        "zaklucen_list_print.Zakl_Print_List_Poc_Pob, " &
                                        "zaklucen_list_print.Zakl_Print_List_Tek_Dolzi, " &
                                        "zaklucen_list_print.Zakl_Print_List_Tek_Pob, " &
                                        "zaklucen_list_print.Zakl_Print_List_Vkup_Dolzi, " &
                                        "zaklucen_list_print.Zakl_Print_List_Vkup_Pob, " &
                                        "zaklucen_list_print.Zakl_Print_List_Saldo_Dolzi, " &
                                        "zaklucen_list_print.Zakl_Print_List_Saldo_Pob, " &
                                        "zaklucen_list_print.Zakl_Print_List_SubAnal " &
                                    "FROM " &
                                    "zaklucen_list_print "


        _Rpt1.RptSQL.ProviderName = "MySql.Data.MySqlClient"
        _Rpt1.RptSQL.ConnectionString = My.Settings.DBConnStr
        _Rpt1.RptSQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        _Rpt1.RptSQL.SelectCommand = SqlString

        _Rpt1.emrifirmes.Value = My.Settings.Firma_Emri
        _Rpt1.txt_edb.Value = My.Settings.Firma_EDB
        _Rpt1.tdatumod.Value = par_DatumOD
        _Rpt1.tdatumdo.Value = par_DatumDO
        ' The language branch works as in SintGrupa: "sq" gives Latin captions, and "mk" or any
        ' other value gives Cyrillic.
        If Funkcionet_Perbashketa._gjuha() = "mk" Then
            _Rpt1.txt_Fusha1.Value = "Класа"
            _Rpt1.txt_Fusha2.Value = "Синтетика"
        ElseIf Funkcionet_Perbashketa._gjuha() = "sq" Then
            _Rpt1.txt_Fusha1.Value = "Klasa"
            _Rpt1.txt_Fusha2.Value = "Sintetika"
        Else
            _Rpt1.txt_Fusha1.Value = "Класа"
            _Rpt1.txt_Fusha2.Value = "Синтетика"
        End If

        ' Klasa feeds the first field and Sint the second. The same null-or-empty Sint filter
        ' follows, so rows with no Sint value get the rule's formatting.
        _Rpt1.txt_Fusha1Vlera.Value = "=Fields.Zakl_Print_List_Klasa"
        _Rpt1.txt_Fusha2Vlera.Value = "=Fields.Zakl_Print_List_Sint"
        _Rpt1.detail.ConditionalFormatting(0).Filters(0).Value = "=fields.Zakl_Print_List_Sint IS Null OR fields.Zakl_Print_List_Sint = ''"

        Dim instanceReportSource1 As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource1.ReportDocument = _Rpt1
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource1
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
    End Sub
#End Region

#Region "MeritePrint"

    ''' <summary>
    ''' Looks up one njesia_pune row by its konto and copies four of its columns into the Kupuvac*
    ''' fields. It returns nothing and shows any error in a message box, so callers cannot tell
    ''' whether the fields were updated.
    ''' </summary>
    Sub MeriteDhenat_Kupuvac(ByVal Kontoja As String)
        Dim sqlStr As String
        sqlStr = "SELECT " &
                                    "njesia_pune.NjesiaPune_Emri, " &
                                    "njesia_pune.NjesiaPune_Vendi, " &
                                    "njesia_pune.NjesiaPune_Tel, " &
                                    "njesia_pune.NjesiaPune_Adresa " &
                                    "from njesia_pune " &
                                    "WHERE njesia_pune.NjesiaPune_Konto = @Kontoja "
        ' Item indexes below follow the SELECT order: 0 is Emri, 1 is Vendi, 2 is Tel and 3 is
        ' Adresa. Reordering the SELECT without updating the indexes would put values into the
        ' wrong fields.
        Dim rsmeritedhenat As New DataTable
        Try
            ' Using disposes the connection when the block exits, including when Fill throws and
            ' control jumps to the Catch.
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim comm As New MySqlCommand
            rsmeritedhenat.Clear()
            Dim da As New MySqlDataAdapter(sqlStr, conn)
            ' A Nothing konto is sent as an empty string, so the parameter is never null. The
            ' query then matches only rows whose konto is an empty string.
            da.SelectCommand.Parameters.AddWithValue("@Kontoja", If(Kontoja, ""))
            da.Fill(rsmeritedhenat)
            conn.Close()
            End Using
            ' Fields change only when exactly one row matches. For example, if two njesia_pune
            ' rows share konto "2200", the count is 2 and all four fields keep their old values.
            If rsmeritedhenat.Rows.Count = 1 Then
                'Nazivi
                If IsDBNull(rsmeritedhenat.Rows(0).Item(0)) Then
                    KupuvacEmri = ""
                Else
                    ' The value is converted implicitly from the DataRow object to String. DBNull
                    ' is handled just above, so a null column becomes "" instead of throwing.
                    KupuvacEmri = rsmeritedhenat.Rows(0).Item(0)
                End If
                'Adresa
                If IsDBNull(rsmeritedhenat.Rows(0).Item(3)) Then
                    KupuvacAdresa = ""
                Else
                    KupuvacAdresa = rsmeritedhenat.Rows(0).Item(3)
                End If
                'Vendi
                If IsDBNull(rsmeritedhenat.Rows(0).Item(1)) Then
                    KupuvacVendi = ""
                Else
                    KupuvacVendi = rsmeritedhenat.Rows(0).Item(1)
                End If
                'tel
                If IsDBNull(rsmeritedhenat.Rows(0).Item(2)) Then
                    KupuvacTel = ""
                Else
                    KupuvacTel = rsmeritedhenat.Rows(0).Item(2)
                End If

            End If
        Catch ex As Exception
            ' Shows the full exception text, including the stack trace, and then returns normally.
            ' The fields stay as they were before the call.
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Same lookup as MeriteDhenat_Kupuvac, but the result goes into the Prod* fields. The queries
    ''' are identical, so the two methods differ only in which fields they fill.
    ''' </summary>
    Sub MeriteDhenat_ProdMesto(ByVal Kontoja As String)
        Dim sqlStr As String
        sqlStr = "SELECT " &
                                    "njesia_pune.NjesiaPune_Emri, " &
                                    "njesia_pune.NjesiaPune_Vendi, " &
                                    "njesia_pune.NjesiaPune_Tel, " &
                                    "njesia_pune.NjesiaPune_Adresa " &
                                    "from njesia_pune " &
                                    "WHERE njesia_pune.NjesiaPune_Konto = @Kontoja "
        Dim rsmeritedhenat As New DataTable
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim comm As New MySqlCommand
            rsmeritedhenat.Clear()
            Dim da As New MySqlDataAdapter(sqlStr, conn)
            da.SelectCommand.Parameters.AddWithValue("@Kontoja", If(Kontoja, ""))
            da.Fill(rsmeritedhenat)
            conn.Close()
            End Using
            ' The exactly-one-row rule applies here too. With no match or several matches, the
            ' Prod* fields keep their earlier values.
            If rsmeritedhenat.Rows.Count = 1 Then
                'Nazivi
                If IsDBNull(rsmeritedhenat.Rows(0).Item(0)) Then
                    ProdEmri = ""
                Else
                    ProdEmri = rsmeritedhenat.Rows(0).Item(0)
                End If
                'Adresa
                If IsDBNull(rsmeritedhenat.Rows(0).Item(3)) Then
                    ProdAdresa = ""
                Else
                    ProdAdresa = rsmeritedhenat.Rows(0).Item(3)
                End If
                'Vendi
                If IsDBNull(rsmeritedhenat.Rows(0).Item(1)) Then
                    ProdVendi = ""
                Else
                    ProdVendi = rsmeritedhenat.Rows(0).Item(1)
                End If
                'tel
                If IsDBNull(rsmeritedhenat.Rows(0).Item(2)) Then
                    ProdTel = ""
                Else
                    ProdTel = rsmeritedhenat.Rows(0).Item(2)
                End If

            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' One pair per rate handled in MeriteDhenatSumat, holding the summed amounts of one FID's
    ''' lines at that rate. Each pair changes only when that method is called with that exact rate.
    ''' </summary>
    Dim Prod_VredBezDDV5 As Double
    Dim Prod_DDV5 As Double
    Dim Prod_VredBezDDV8 As Double
    Dim Prod_DDV8 As Double
    Dim Prod_VredBezDDV18 As Double
    Dim Prod_DDV18 As Double
    Dim Prod_VredBezDDV10 As Double
    Dim Prod_DDV10 As Double
    ''' <summary>
    ''' Rate 0 has only the sum without the tax part. Its PresDDV sum is queried but not stored
    ''' anywhere.
    ''' </summary>
    Dim Prod_VredBezDDV0 As Double


    ''' <summary>
    ''' Sums two amount columns of mat_stavki_out for one FID at one DDVStapka rate and stores them
    ''' in the field pair for that rate. Callers must call it once per rate they need. A rate other
    ''' than 0, 5, 8, 10 or 18 runs the query but stores nothing.
    ''' </summary>
    Sub MeriteDhenatSumat(ByVal BYFID As String, ByVal tatimi As Double)
        Dim sqlStr As String
        ' An aggregate with no GROUP BY always returns exactly one row. When no line matches, both
        ' SUMs are NULL in that row, which the code below turns into 0.
        sqlStr = " SELECT " &
                                "Sum(mat_stavki_out.Mat_Stavki_Out_PresDDV), " &
                                "Sum(mat_stavki_out.Mat_Stavki_Out_IznosBezDDV) " &
                                " FROM " &
                                    "mat_stavki_out" &
                                " WHERE " &
                                " mat_stavki_out.Mat_Stavki_Out_DDVStapka = @tatimi" &
                                " AND " &
                                    " mat_stavki_out.Mat_Stavki_Out_FID = @BYFID "

        ' Item(0) is the PresDDV sum and Item(1) is the IznosBezDDV sum, following the SELECT
        ' order. The rate blocks read them crosswise: VredBezDDV from Item(1) and DDV from
        ' Item(0).
        Dim rsmeritedhenat As New DataTable
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim comm As New MySqlCommand
            rsmeritedhenat.Clear()
            Dim da As New MySqlDataAdapter(sqlStr, conn)
            da.SelectCommand.Parameters.AddWithValue("@tatimi", tatimi)
            ' The rate is passed as a Double and compared to DDVStapka in SQL. A call with 18
            ' matches only lines whose stored rate equals 18.
            da.SelectCommand.Parameters.AddWithValue("@BYFID", If(BYFID, ""))
            da.Fill(rsmeritedhenat)
            conn.Close()
            End Using
            'DDV 5 ***********************************************************************
            If tatimi = 5 Then
                ' The count check guards against an empty result. With the aggregate query, that
                ' case occurs only if the Fill itself produced no row.
                If rsmeritedhenat.Rows.Count = 1 Then
                    ' Worked case: FID "A1" with two 5% lines of 100 and 200 without tax, and 5
                    ' and 10 tax, gives Item(1) = 300 and Item(0) = 15. So Prod_VredBezDDV5 = 300
                    ' and Prod_DDV5 = 15. If no 5% lines exist, both are NULL and both fields
                    ' become 0.
                    If IsDBNull(rsmeritedhenat.Rows(0).Item(1)) Then
                        Prod_VredBezDDV5 = 0
                    Else
                        Prod_VredBezDDV5 = rsmeritedhenat.Rows(0).Item(1)
                    End If

                    If IsDBNull(rsmeritedhenat.Rows(0).Item(0)) Then
                        Prod_DDV5 = 0
                    Else
                        Prod_DDV5 = rsmeritedhenat.Rows(0).Item(0)
                    End If
                Else
                    ' Unlike the lookup methods, a result that is not exactly one row resets this
                    ' rate's pair to 0 instead of keeping old values.
                    Prod_VredBezDDV5 = 0
                    Prod_DDV5 = 0
                End If
            End If
            'DDV 5 **********************************************************************

            'DDV 8 ***********************************************************************
            If tatimi = 8 Then
                If rsmeritedhenat.Rows.Count = 1 Then
                    If IsDBNull(rsmeritedhenat.Rows(0).Item(1)) Then
                        Prod_VredBezDDV8 = 0
                    Else
                        Prod_VredBezDDV8 = rsmeritedhenat.Rows(0).Item(1)
                    End If

                    If IsDBNull(rsmeritedhenat.Rows(0).Item(0)) Then
                        Prod_DDV8 = 0
                    Else
                        Prod_DDV8 = rsmeritedhenat.Rows(0).Item(0)
                    End If
                Else
                    Prod_VredBezDDV8 = 0
                    Prod_DDV8 = 0
                End If
            End If
            'DDV 8 **********************************************************************

            'DDV 18 ***********************************************************************
            If tatimi = 18 Then
                If rsmeritedhenat.Rows.Count = 1 Then
                    If IsDBNull(rsmeritedhenat.Rows(0).Item(1)) Then
                        Prod_VredBezDDV18 = 0
                    Else
                        Prod_VredBezDDV18 = rsmeritedhenat.Rows(0).Item(1)
                    End If

                    If IsDBNull(rsmeritedhenat.Rows(0).Item(0)) Then
                        Prod_DDV18 = 0
                    Else
                        Prod_DDV18 = rsmeritedhenat.Rows(0).Item(0)
                    End If
                Else
                    Prod_VredBezDDV18 = 0
                    Prod_DDV18 = 0
                End If
            End If
            'DDV 18 **********************************************************************

            'DDV 10 ***********************************************************************
            If tatimi = 10 Then
                If rsmeritedhenat.Rows.Count = 1 Then
                    If IsDBNull(rsmeritedhenat.Rows(0).Item(1)) Then
                        Prod_VredBezDDV10 = 0
                    Else
                        Prod_VredBezDDV10 = rsmeritedhenat.Rows(0).Item(1)
                    End If

                    If IsDBNull(rsmeritedhenat.Rows(0).Item(0)) Then
                        Prod_DDV10 = 0
                    Else
                        Prod_DDV10 = rsmeritedhenat.Rows(0).Item(0)
                    End If
                Else
                    Prod_VredBezDDV10 = 0
                    Prod_DDV10 = 0
                End If
            End If
            'DDV 10 **********************************************************************

            'DDV 0 **********************************************************************
            If tatimi = 0 Then
                If rsmeritedhenat.Rows.Count = 1 Then
                    If IsDBNull(rsmeritedhenat.Rows(0).Item(1)) Then
                        Prod_VredBezDDV0 = 0
                    Else
                        Prod_VredBezDDV0 = rsmeritedhenat.Rows(0).Item(1)
                    End If

                Else
                    ' A missing row resets only the one zero-rate field.
                    Prod_VredBezDDV0 = 0
                End If
            End If
            'DDV 0 **********************************************************************
        Catch ex As Exception
            ' On a query or conversion error, the full exception text is shown and the method
            ' returns. The rate's fields keep their previous values, because the error occurs
            ' before any assignment or during the first one.
            MsgBox(ex.ToString)
        End Try
    End Sub

#End Region
    
End Class
