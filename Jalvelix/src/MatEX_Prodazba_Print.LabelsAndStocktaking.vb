' Opens print previews of label, stock-count and two financial reports inside this form's
' ReportViewer1. Each public method builds one report object and, where it sets up the report's
' SQL data source, points it at the MySQL database in My.Settings.DBConnStr. It fills header
' fields such as the logo and company name from settings, wraps the report in an
' InstanceReportSource and hands it to the viewer. The three Print_Popis3xx/6xx methods read the
' form's Par_OE and Par_Datum, so both must hold the wanted values before those methods are
' called. Each call replaces whatever report the viewer was showing.
Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms
Imports Telerik.Reporting.Processing
Partial Public Class MatEX_Prodazba_Print
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prints every row of art_tiket with this ticket layout and the company logo. The query has no
    ''' WHERE clause, so the preview holds exactly the rows the table contains when the report is
    ''' processed.
    ''' </summary>
    Public Sub Print_TiketaS_24_0_0_0_0_0()

        Dim strSQL As String
        ' The five selected columns are the fields the ticket layouts receive. All four ticket
        ' methods use this same text, so adding or renaming a column here affects only the layout
        ' built in this method.
        strSQL = "SELECT ArtTik_Sifra, ArtTik_Emri, ArtTik_Cmimi, ArtTik_Barcode, ArtTik_Model FROM art_tiket ;"

        Dim ReportDoc As New MatEX_PLT_Ticket_Print_24_0_0_0_0_0
        '------------------------------------------------------------------sql source-------------------------------------------------------------------
        ReportDoc.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        ' The provider name set just above makes Telerik's SqlDataSource use the MySQL ADO.NET
        ' client. The connection string comes from application settings, so moving to another
        ' database means changing DBConnStr rather than this code.
        ReportDoc.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        ' Text command type makes the source run strSQL as a literal statement instead of treating
        ' it as a stored procedure name.
        ReportDoc.RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
        ReportDoc.RPT_SQL.SelectCommand = strSQL
        '------------------------------------------------------------------sql source-------------------------------------------------------------------
        ReportDoc.PictureBox1.Value = LoadLogo()
        ' InstanceReportSource carries the already configured object to the viewer, so the data
        ' source and header values set above are used as they are.
        Dim report = New Telerik.Reporting.InstanceReportSource()
        report.ReportDocument = ReportDoc
        '-------------------------------------------------------------------------------
        ReportViewer1.BringToFront()
        ' BringToFront and Visible put the viewer over the form's other controls. RefreshReport is
        ' called last, after the source and view mode are assigned, so the viewer processes the
        ' new report straight into print-preview layout. The SQL data source is queried during
        ' that processing.
        ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = report
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
        '----------------------------------------------------------------------'''''''''''''''''''

    End Sub

    ''' <summary>
    ''' Uses the same query and viewer steps as Print_TiketaS_24_0_0_0_0_0 but with a barcode layout
    ''' class. No logo is assigned to this report.
    ''' </summary>
    Public Sub Print_TiketaB_65_3_5_10_10()

        Dim strSQL As String
        strSQL = "SELECT ArtTik_Sifra, ArtTik_Emri, ArtTik_Cmimi, ArtTik_Barcode, ArtTik_Model FROM art_tiket ;"

        Dim ReportDoc As New MatEX_PLT_Ticket_Print_Barcode_65_3_5_10_10
        '------------------------------------------------------------------sql source-------------------------------------------------------------------
        ReportDoc.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        ReportDoc.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        ReportDoc.RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
        ReportDoc.RPT_SQL.SelectCommand = strSQL
        '------------------------------------------------------------------sql source-------------------------------------------------------------------

        Dim report = New Telerik.Reporting.InstanceReportSource()
        report.ReportDocument = ReportDoc
        '-------------------------------------------------------------------------------
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = report
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
        '----------------------------------------------------------------------'''''''''''''''''''

    End Sub

    ''' <summary>
    ''' Same query and viewer steps as Print_TiketaB_65_3_5_10_10, but uses the
    ''' MatEX_PLT_Ticket_Print_65_3_5_10_10 layout, again without a logo.
    ''' </summary>
    Public Sub Print_TiketaS_65_3_5_10_10()

        Dim strSQL As String
        strSQL = "SELECT ArtTik_Sifra, ArtTik_Emri, ArtTik_Cmimi, ArtTik_Barcode, ArtTik_Model FROM art_tiket ;"

        Dim ReportDoc As New MatEX_PLT_Ticket_Print_65_3_5_10_10
        '------------------------------------------------------------------sql source-------------------------------------------------------------------
        ReportDoc.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        ReportDoc.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        ReportDoc.RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
        ReportDoc.RPT_SQL.SelectCommand = strSQL
        '------------------------------------------------------------------sql source-------------------------------------------------------------------

        Dim report = New Telerik.Reporting.InstanceReportSource()
        report.ReportDocument = ReportDoc
        '-------------------------------------------------------------------------------
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = report
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
        '----------------------------------------------------------------------'''''''''''''''''''

    End Sub
    ''' <summary>
    ''' Barcode layout that also gets the logo, unlike Print_TiketaB_65_3_5_10_10.
    ''' </summary>
    Public Sub Print_TiketaB_44_7_9_10_10()

        Dim strSQL As String
        strSQL = "SELECT ArtTik_Sifra, ArtTik_Emri, ArtTik_Cmimi, ArtTik_Barcode, ArtTik_Model FROM art_tiket ;"

        Dim ReportDoc As New MatEX_PLT_Ticket_Print_Barcode_44_7_9_10_10
        '------------------------------------------------------------------sql source-------------------------------------------------------------------
        ReportDoc.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        ReportDoc.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        ReportDoc.RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
        ReportDoc.RPT_SQL.SelectCommand = strSQL
        '------------------------------------------------------------------sql source-------------------------------------------------------------------
        ReportDoc.PictureBox1.Value = LoadLogo()
        Dim report = New Telerik.Reporting.InstanceReportSource()
        report.ReportDocument = ReportDoc
        '-------------------------------------------------------------------------------
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = report
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
        '----------------------------------------------------------------------'''''''''''''''''''


    End Sub

    ''' <summary>
    ''' No SQL source is configured on this report here. Only the logo and the company header fields
    ''' are filled in from My.Settings before the preview is shown.
    ''' </summary>
    Public Sub Print_PopisPrep()
        Dim ReportDoc As New Rpt_Popis_Prepare

        ReportDoc.PictureBox1.Value = LoadLogo()
        ReportDoc.txt_EmriFirme.Value = My.Settings.Firma_Emri
        ' Joins the address parts with fixed separators. For example, "Main", "5" and "Town" give
        ' "Main  5 - Town", with two spaces before the number. An empty part still leaves its
        ' separator in place.
        ReportDoc.txt_FAdresa.Value = My.Settings.Firma_Adresa & "  " & My.Settings.Firma_AdresaBr & " - " & My.Settings.Firma_Mesto
        ' E-mail and phone share one field separated by " - ". If both settings are empty, the
        ' field shows just " - ".
        ReportDoc.txt_email.Value = My.Settings.Firma_email & " - " & My.Settings.Firma_Tel
        ReportDoc.txt_FZiro1.Value = My.Settings.Firma_Ziro1
        ReportDoc.txt_FDeponent1.Value = My.Settings.Firma_Depo1
        ReportDoc.txt_FEDB.Value = My.Settings.Firma_EDB
        Dim report = New Telerik.Reporting.InstanceReportSource()
        report.ReportDocument = ReportDoc
        '-------------------------------------------------------------------------------
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = report
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()


    End Sub

    ''' <summary>
    ''' Lists the mat_stavki_in rows of the fixed document type whose Mat_ST_IN_Pr1 equals Par_OE
    ''' and whose date falls in Par_Datum's year. Each row also gets the article name and the
    ''' account name.
    ''' </summary>
    Public Sub Print_Popis310()

        Dim strSQL As String
        ' EMRI joins the article name and model with a space. IFNULL keeps a missing model from
        ' turning the whole CONCAT into NULL, so name "X" with no model gives "X ". KONTO looks up
        ' the account name for the Pr1 value. No match gives NULL, and more than one match makes
        ' MySQL fail the query. The year is written into the text as a quoted number, and MySQL
        ' converts it for the comparison with YEAR().
        strSQL = "SELECT mat_stavki_in.Mat_ST_IN_Rbr, " &
                " mat_stavki_in.Mat_ST_IN_Sifra, " &
                " (SELECT CONCAT(art.Art_Emri, ' ', IFNULL(art.Art_Model,'')) from art WHERE art.Art_NrIntern = mat_stavki_in.Mat_ST_IN_Sifra) as EMRI, " &
                " mat_stavki_in.Mat_ST_IN_EdMera, " &
                " mat_stavki_in.Mat_ST_IN_Kol, " &
                " mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV, " &
                " mat_stavki_in.Mat_ST_IN_Datum, " &
                " mat_stavki_in.Mat_ST_IN_Pr1, " &
                " (SELECT konplan_anal.Anal_Emri FROM konplan_anal WHERE konplan_anal.Anal_konto = mat_stavki_in.Mat_ST_IN_Pr1) as KONTO  " &
                "FROM mat_stavki_in " &
                " WHERE  mat_stavki_in.Mat_ST_IN_TipDok = '663300' AND YEAR(Mat_ST_IN_Datum) = '" & CInt(Par_Datum.Year).ToString & "' " &
                "AND  mat_stavki_in.Mat_ST_IN_Pr1 = @OE "
        Dim ReportDoc As New Rpt_Popis_310
        '------------------------------------------------------------------sql source-------------------------------------------------------------------
        ReportDoc.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        ReportDoc.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        ReportDoc.RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
        ReportDoc.RPT_SQL.SelectCommand = strSQL
        ' The name "@OE" must match the placeholder in strSQL. If() replaces a Nothing Par_OE with
        ' an empty string. The query then returns only rows whose Pr1 is empty instead of failing.
        ReportDoc.RPT_SQL.Parameters.Add("@OE", DbType.String, If(Par_OE, ""))
        '------------------------------------------------------------------sql source-------------------------------------------------------------------
        ReportDoc.PictureBox1.Value = LoadLogo()
        ' Header fields are filled from settings the same way in all three Popis variants. Only
        ' the selected columns differ between them.
        ReportDoc.txt_EmriFirme.Value = My.Settings.Firma_Emri
        ReportDoc.txt_EDB.Value = My.Settings.Firma_EDB
        Dim report = New Telerik.Reporting.InstanceReportSource()
        report.ReportDocument = ReportDoc
        '-------------------------------------------------------------------------------
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = report
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
        '----------------------------------------------------------------------'''''''''''''''''''


    End Sub

    ''' <summary>
    ''' Same filter as Print_Popis310, with the Pr1 and year conditions in the other order. The
    ''' column list adds Mat_ST_IN_PCenaBezDDV.
    ''' </summary>
    Public Sub Print_Popis660()
        Dim strSQL As String
        ' The final year condition becomes YEAR(Mat_ST_IN_Datum) = '<year of Par_Datum>'. Rows
        ' with the same Pr1 from any other year are excluded, so changing Par_Datum to another day
        ' in the same year gives the same result.
        strSQL = " SELECT mat_stavki_in.Mat_ST_IN_Rbr, " &
                          "mat_stavki_in.Mat_ST_IN_Sifra, " &
                          "(SELECT CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')) from art WHERE art.Art_NrIntern = mat_stavki_in.Mat_ST_IN_Sifra) AS EMRI, " &
                          "mat_stavki_in.Mat_ST_IN_EdMera, " &
                          "mat_stavki_in.Mat_ST_IN_Kol, " &
                          "mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV, " &
                          "mat_stavki_in.Mat_ST_IN_Datum, " &
                          "mat_stavki_in.Mat_ST_IN_Pr1, " &
                           " (SELECT konplan_anal.Anal_Emri FROM konplan_anal WHERE konplan_anal.Anal_konto = mat_stavki_in.Mat_ST_IN_Pr1) AS KONTO, " &
                          "mat_stavki_in.Mat_ST_IN_PCenaBezDDV " &
                          "FROM mat_stavki_in " &
                          "WHERE mat_stavki_in.Mat_ST_IN_TipDok = '663300' " &
                           "AND mat_stavki_in.Mat_ST_IN_Pr1 = @OE " &
                            "AND YEAR(Mat_ST_IN_Datum) = '" & CInt(Par_Datum.Year).ToString & "';"


        Dim ReportDoc As New Rpt_Popis_660
        '------------------------------------------------------------------sql source-------------------------------------------------------------------
        ReportDoc.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        ReportDoc.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        ReportDoc.RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
        ReportDoc.RPT_SQL.SelectCommand = strSQL
        ' Par_OE is bound as a typed string parameter rather than pasted into the SQL text. A
        ' Nothing value again falls back to the empty string.
        ReportDoc.RPT_SQL.Parameters.Add("@OE", DbType.String, If(Par_OE, ""))
        '------------------------------------------------------------------sql source-------------------------------------------------------------------
        ReportDoc.PictureBox1.Value = LoadLogo()
        ReportDoc.txt_EmriFirme.Value = My.Settings.Firma_Emri
        ReportDoc.txt_EDB.Value = My.Settings.Firma_EDB
        Dim report = New Telerik.Reporting.InstanceReportSource()
        report.ReportDocument = ReportDoc
        '-------------------------------------------------------------------------------
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = report
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
        '----------------------------------------------------------------------'''''''''''''''''''

    End Sub

    ''' <summary>
    ''' Same rows as the other two Popis methods, but the price columns differ.
    ''' Mat_ST_IN_KEdinCenBezDDV is not selected, and Mat_ST_IN_PCenaSoDDV and
    ''' Mat_ST_IN_KEdinCenaSoDDV are selected instead. Mat_ST_IN_Datum, Pr1 and KONTO are kept.
    ''' </summary>
    Public Sub Print_Popis663()
        Dim strSQL As String
        ' Aliases EMRI and KONTO are the names under which the report receives the two looked-up
        ' values. Renaming them changes what the report gets under those names.
        strSQL = "SELECT mat_stavki_in.Mat_ST_IN_Rbr, " &
                          "mat_stavki_in.Mat_ST_IN_Sifra, " &
                          "(SELECT CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')) from art WHERE art.Art_NrIntern = mat_stavki_in.Mat_ST_IN_Sifra) AS EMRI,  " &
                          "mat_stavki_in.Mat_ST_IN_EdMera, " &
                          "mat_stavki_in.Mat_ST_IN_Kol, " &
                          "mat_stavki_in.Mat_ST_IN_Datum, " &
                          "mat_stavki_in.Mat_ST_IN_Pr1," &
                          " (SELECT konplan_anal.Anal_Emri FROM konplan_anal WHERE konplan_anal.Anal_konto = mat_stavki_in.Mat_ST_IN_Pr1) AS KONTO, " &
                          "mat_stavki_in.Mat_ST_IN_PCenaSoDDV, " &
                          "mat_stavki_in.Mat_ST_IN_KEdinCenaSoDDV " &
                          "FROM mat_stavki_in " &
                          " WHERE mat_stavki_in.Mat_ST_IN_TipDok = '663300' " &
                          "AND mat_stavki_in.Mat_ST_IN_Pr1 = @OE " &
                           "AND YEAR(Mat_ST_IN_Datum) = '" & CInt(Par_Datum.Year).ToString & "' ; "

        Dim ReportDoc As New Rpt_Popis_663
        '------------------------------------------------------------------sql source-------------------------------------------------------------------
        ReportDoc.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        ReportDoc.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        ReportDoc.RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
        ReportDoc.RPT_SQL.SelectCommand = strSQL
        ' @OE is added after SelectCommand is set. Both only take effect when the viewer processes
        ' the report.
        ReportDoc.RPT_SQL.Parameters.Add("@OE", DbType.String, If(Par_OE, ""))
        '------------------------------------------------------------------sql source-------------------------------------------------------------------
        ReportDoc.PictureBox1.Value = LoadLogo()
        ReportDoc.txt_EmriFirme.Value = My.Settings.Firma_Emri
        ReportDoc.txt_EDB.Value = My.Settings.Firma_EDB
        Dim report = New Telerik.Reporting.InstanceReportSource()
        report.ReportDocument = ReportDoc
        '-------------------------------------------------------------------------------
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = report
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
        '----------------------------------------------------------------------'''''''''''''''''''

    End Sub

    ''' <summary>
    ''' Previews the AOP report. The data source gets its provider, connection string and command
    ''' type, and the header gets the company name.
    ''' </summary>
    Public Sub Print_AOP_List()

        Dim strSQL As String
        strSQL = " SELECT bilans_bs.Bil_BS_AOP, bilans_bs.Bil_BS_Vlera_Tek " &
                  "FROM bilans_bs " &
                  "WHERE Bil_BS_Vlera_Tek <> 0 " &
                  "union ALL " &
                  "SELECT bilans_bu.Bil_BU_AOP, bilans_bu.Bil_BU_Vlera_Tek " &
                  "FROM bilans_bu WHERE Bil_BU_Vlera_Tek <> 0  " &
                  "union ALL " &
                  "SELECT bilans_pospod.Bil_PP_AOP, bilans_pospod.Bil_PP_Vlera_Tek " &
                  "FROM bilans_pospod  where Bil_PP_Vlera_Tek <> 0  " &
                  "union all " &
                  "SELECT bilans_spd.Bilans_SPD_IntID, bilans_spd.Bilans_SPD_Vlera FROM bilans_spd "


        Dim ReportDoc As New Fin_Bilans_Rpt_AOP
        '------------------------------------------------------------------sql source-------------------------------------------------------------------

        ReportDoc.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        ' Connection and provider are set the same way as in the ticket and Popis methods, so all
        ' these reports read the same database.
        ReportDoc.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        ReportDoc.RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
        ' Only the company name goes into this report's header. The logo and tax number fields
        ' used elsewhere are not set here.
        ReportDoc.txt_Firma.Value = My.Settings.Firma_Emri
        '------------------------------------------------------------------sql source-------------------------------------------------------------------
        Dim report = New Telerik.Reporting.InstanceReportSource()
        report.ReportDocument = ReportDoc
        '-------------------------------------------------------------------------------
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = report
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
        '----------------------------------------------------------------------'''''''''''''''''''

    End Sub
    ''' <summary>
    ''' Previews the depreciation report with the company name in its header and the same viewer
    ''' steps as the other methods.
    ''' </summary>
    Public Sub Print_Amortizacija()

        Dim strSQL As String
        strSQL = " SELECT * from amort_pres ;"


        Dim ReportDoc As New Fin_Amort_Presmet
        '------------------------------------------------------------------sql source-------------------------------------------------------------------

        ReportDoc.RptSQL.ProviderName = "MySql.Data.MySqlClient"
        ' This report class names its data source RptSQL rather than RPT_SQL, so a rename in
        ' either place must be matched here.
        ReportDoc.RptSQL.ConnectionString = My.Settings.DBConnStr
        ReportDoc.RptSQL.SelectCommandType = SqlDataSourceCommandType.Text
        ' The company name field is named txt_EmriFirme here, as in the Popis reports, not
        ' txt_Firma as in the AOP report.
        ReportDoc.txt_EmriFirme.Value = My.Settings.Firma_Emri
        '------------------------------------------------------------------sql source-------------------------------------------------------------------
        Dim report = New Telerik.Reporting.InstanceReportSource()
        report.ReportDocument = ReportDoc
        '-------------------------------------------------------------------------------
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = report
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
        '----------------------------------------------------------------------'''''''''''''''''''

    End Sub
End Class
