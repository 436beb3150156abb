' Builds Telerik reports against the MySQL database and shows them in this form's ReportViewer1 in
' print preview. Each public Print_ method follows the same path: create a report class, point its
' SQL data source at My.Settings.DBConnStr with either inline SQL or the caller-supplied
' Par_RPT_SQL, fill header text from My.Settings, attach the logo, and then hand the report to the
' viewer. The logo is read once into _logo and shared by every report shown from this form until
' the form is disposed. Callers must set the Par_* members a method reads before calling it.
' Option Compare Text makes the string = and <> comparisons here case-insensitive.
Option Compare Text

Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms
Imports Telerik.Reporting.Processing


Partial Public Class MatEX_Prodazba_Print
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every Print_ method reuses this single viewer, so each call replaces whatever report the
    ''' form was showing before.
    ''' </summary>
    Friend WithEvents ReportViewer1 As Telerik.ReportViewer.WinForms.ReportViewer

    ''' <summary>
    ''' Cached logo image handed to each report's picture box; it is shared rather than copied per
    ''' report and is disposed only in LogoRelease.
    ''' </summary>
    Private _logo As Image
    ''' <summary>
    ''' Path that _logo was read from, compared in LoadLogo to decide whether the cache can be
    ''' reused.
    ''' </summary>
    Private _logoPath As String

    ''' <summary>
    ''' Builds the logo path from the startup folder and the company name, and reads the file only
    ''' when nothing is cached or the path has changed. Repeated prints with unchanged settings
    ''' therefore reuse one Image without touching the disk.
    ''' </summary>
    Private Function LoadLogo() As Image
        Dim path As String = Variables.AppStartup & "\" & My.Settings.Firma_Emri & ".jpg"
        ' Under Option Compare Text this comparison ignores case, so a path that differs only in
        ' letter case reuses the cached image.
        If _logo Is Nothing OrElse _logoPath <> path Then
            ' If ReadAllBytes throws, _logo and _logoPath keep their previous values, so the next
            ' call tries the read again.
            _logo = Byte2Image(IO.File.ReadAllBytes(path))
            ' Set only after the read succeeds, so the cache never records a path whose image
            ' failed to load.
            _logoPath = path
        End If
        Return _logo
    End Function

    ''' <summary>
    ''' Runs on the form's own Disposed event and frees the cached image; clearing the field means a
    ''' later LoadLogo call would read the file again instead of returning a disposed object.
    ''' </summary>
    Private Sub LogoRelease(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Disposed
        If _logo IsNot Nothing Then
            _logo.Dispose()
            _logo = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Shows one delivery document's items: rows from mat_stavki_out matching Par_FID, Par_BrDOk
    ''' and Par_OE, joined to the customer's unit record and the point-of-sale account name, in Rbr
    ''' order.
    ''' </summary>
    Public Sub Print_Popratnica()
        '*** Povikuvanje na Stavki
        Dim SQLNa As String = " SELECT " & _
                            "mat_stavki_out.Mat_Stavki_Out_ProdMesto, " & _
                            "konplan_anal.Anal_Emri, mat_stavki_out.Mat_Stavki_Out_Kupuvac, njesia_pune.NjesiaPune_Emri, mat_stavki_out.Mat_Stavki_Out_Datum, " & _
                            "mat_stavki_out.Mat_Stavki_Out_BrDok, mat_stavki_out.Mat_Stavki_Out_Rbr, " & _
                            "mat_stavki_out.Mat_Stavki_Out_Sifra, " & _
                            "mat_stavki_out.Mat_Stavki_Out_Naziv, " & _
                            "mat_stavki_out.Mat_Stavki_Out_EdMera, " & _
                            "mat_stavki_out.Mat_Stavki_Out_Kolicina,   " & _
                            "mat_stavki_out.Mat_Stavki_Out_ProCenaBezDDV, " & _
                            "mat_stavki_out.Mat_Stavki_Out_ProCenaSoDDV, " & _
                            "mat_stavki_out.Mat_Stavki_Out_IznosBezDDV, " & _
                            "mat_stavki_out.Mat_Stavki_Out_IznosSoDDV, " & _
                            "mat_stavki_out.Mat_Stavki_Out_DDVStapka, " & _
                            "mat_stavki_out.Mat_Stavki_Out_FID, " & _
                            "njesia_pune.NjesiaPune_Adresa, njesia_pune.NjesiaPune_Tel, " & _
                            "Mat_Stavki_Out_Nab_Cena_SoDDV, Mat_Stavki_Out_Nab_Cena_BezDDV " & _
                            "FROM mat_stavki_out , njesia_pune , konplan_anal " & _
                            " WHERE mat_stavki_out.Mat_Stavki_Out_ProdMesto = konplan_anal.Anal_konto " & _
                            "AND mat_stavki_out.Mat_Stavki_Out_Kupuvac = njesia_pune.NjesiaPune_Konto " & _
                            "AND mat_stavki_out.Mat_Stavki_Out_FID = @Par_FID " & _
                            "AND mat_stavki_out.Mat_Stavki_Out_BrDok = @Par_BrDOk " & _
                            "AND mat_stavki_out.Mat_Stavki_Out_ProdMesto = @Par_OE " & _
                            "ORDER BY mat_stavki_out.Mat_Stavki_Out_Rbr ASC "

        ' A fresh report instance per call, so the parameters added below never pile up across
        ' repeated prints.
        Dim Rpt As New Rpt_MatEX_Popratnica_Stavki

        With Rpt
            ' The ADO.NET invariant name of the MySQL Connector/NET provider; that provider must
            ' be registered for the data source to open DBConnStr.
            .RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
            .RPT_SQL.ConnectionString = My.Settings.DBConnStr
            .RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
            .RPT_SQL.SelectCommand = SQLNa
            ' The parameter names must match the @ placeholders in SQLNa exactly. The values are
            ' read from the form's members here, when the report is configured, not later.
            .RPT_SQL.Parameters.Add("@Par_FID", DbType.String, Me.Par_FID)
            ' The document number is typed Int32, unlike the two string parameters, so Par_BrDOk
            ' must hold a value that converts to an integer.
            .RPT_SQL.Parameters.Add("@Par_BrDOk", DbType.Int32, Me.Par_BrDOk)
            .RPT_SQL.Parameters.Add("@Par_OE", DbType.String, Me.Par_OE)
            .txt_EmriFirme.Value = My.Settings.Firma_Emri
            .txt_FAdresa.Value = My.Settings.Firma_Adresa & "  " & My.Settings.Firma_AdresaBr & " * " & My.Settings.Firma_Mesto & " * " & My.Settings.Firma_Zip
            .txt_email.Value = My.Settings.Firma_Tel & " * " & My.Settings.Firma_email & " * " & My.Settings.Firma_web
            .txt_FZiro1.Value = My.Settings.Firma_Ziro1
            .txt_FDeponent1.Value = My.Settings.Firma_Depo1
            ' Firma_EdbMK = 0 prints the tax number as stored; any other value prefixes it, so a
            ' stored "123" prints as "MK 123".
            If My.Settings.Firma_EdbMK = 0 Then
                .txt_FEDB.Value = My.Settings.Firma_EDB
            Else
                .txt_FEDB.Value = "MK " & My.Settings.Firma_EDB
            End If
            ' Formats with two decimals and group separators in the current culture, e.g. 1234.5
            ' prints as "1,234.50" under en-US. This value comes from the form member, not from
            ' the query rows.
            .txt_Nab_Vrednost.Value = Me.Par_PrVrednost.ToString("N2")

            ' The logo path is AppStartup\<Firma_Emri>.jpg, so renaming the company in settings
            ' also requires renaming the file. LoadLogo throws if the file is missing,
            ' before the viewer is shown. This applies to every report here.
            .PictureBox1.Value = LoadLogo()
        End With

        ' The report object set up above is wrapped as an instance source, so the viewer renders
        ' exactly this configured object.
        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = Rpt
        ' Brings the viewer in front of the form's other controls and makes it visible before the
        ' report is attached.
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        ' The source is set before ViewMode and RefreshReport so that the refresh processes this
        ' report; the SQL configured above runs during that processing, not while this method
        ' fills in the fields.
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()

    End Sub
    ''' <summary>
    ''' Lists customers or suppliers using the complete SQL the caller put in Par_RPT_SQL. No
    ''' parameters are added here, so that text must already contain all of its filters.
    ''' </summary>
    Public Sub Print_katalog_Kupuvaci()
        Dim Rpt As New Rpt_Mat_Katalog_Klient
        With Rpt
            .PRT_SQL.ProviderName = "MySql.Data.MySqlClient"
            .PRT_SQL.ConnectionString = My.Settings.DBConnStr
            .PRT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
            ' This report exposes its data source as PRT_SQL rather than RPT_SQL; the setup is
            ' otherwise the same as in the other methods.
            .PRT_SQL.SelectCommand = Me.Par_RPT_SQL
            .txt_EmriFirme.Value = My.Settings.Firma_Emri
            .PictureBox1.Value = LoadLogo()
            .txt_FZiro1.Value = My.Settings.Firma_Ziro1
            .t_Edb.Value = My.Settings.Firma_EDB
            .t_Deponent.Value = My.Settings.Firma_Depo1
            ' The match is case-insensitive because of Option Compare Text. Any other value,
            ' including an empty string, gets the supplier title.
            If Me.Par_LlojDokumenti = "Kupuvac" Then
                .J_Titulli.Value = "Листа на Купувачи / Клиенти"
            Else
                .J_Titulli.Value = "Листа на Добавувачи"
            End If
        End With

        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = Rpt
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Shows an account card from the caller's Par_RPT_SQL, with the company name, logo and date
    ''' range in the header.
    ''' </summary>
    Public Sub Print_Kartica_Konto()
        Dim Rpt As New rpt_Fin_Kartica_Konti_Print
        With Rpt
            .RptSQL.ProviderName = "MySql.Data.MySqlClient"
            .RptSQL.ConnectionString = My.Settings.DBConnStr
            .RptSQL.SelectCommandType = SqlDataSourceCommandType.Text
            ' The query is used as is and gets no parameters, so any date filtering must already
            ' be part of Par_RPT_SQL.
            .RptSQL.SelectCommand = Me.Par_RPT_SQL
            .t_Firma.Value = My.Settings.Firma_Emri
            .pictureBox1.Value = LoadLogo()
            ' The two dates are only displayed; they do not restrict the rows the query returns.
            .txt_Od_Datum.Value = Me.par_DatumOD
            .txt_Do_Datum.Value = Me.par_DatumDO
        End With

        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = Rpt
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Shows return-document items for Par_FID, limited to rows whose TipDok is '663201'. Unlike
    ''' Print_Popratnica, it filters on neither document number nor point of sale.
    ''' </summary>
    Public Sub Print_Povratnica()
        '*** Povikuvanje na Stavki
        Dim SQLNa As String
        ' The setting chooses which customer column the items are joined on: Klient_Konto when it
        ' is 0, Klient_Konto_Sub otherwise. The two queries differ only in that condition.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            ' OEja comes from a correlated scalar subquery, so an item whose point of sale has no
            ' konplan_anal row still appears with a NULL name instead of being dropped. Items
            ' without a matching klient row are dropped by the join.
            SQLNa = "SELECT mat_stavki_out.Mat_Stavki_Out_ProdMesto, (SELECT konplan_anal.Anal_Emri from konplan_anal where konplan_anal.Anal_konto = mat_stavki_out.Mat_Stavki_Out_ProdMesto) as OEja, " & _
                                   "mat_stavki_out.Mat_Stavki_Out_Kupuvac, klient.Klient_Emri, klient.Klient_Rruga, klient.Klient_RrugaNr, klient.Klient_Vendi, " & _
                                   "mat_stavki_out.Mat_Stavki_Out_BrFakt, mat_stavki_out.Mat_Stavki_Out_Datum, " & _
                                   "mat_stavki_out.Mat_Stavki_Out_BrDok, " & _
                                   "mat_stavki_out.Mat_Stavki_Out_Rbr,  " & _
                                   "mat_stavki_out.Mat_Stavki_Out_Sifra, " & _
                                   "mat_stavki_out.Mat_Stavki_Out_Naziv, " & _
                                   "mat_stavki_out.Mat_Stavki_Out_EdMera, " & _
                                   "mat_stavki_out.Mat_Stavki_Out_Kolicina, " & _
                                   "mat_stavki_out.Mat_Stavki_Out_ProCenaBezDDV, " & _
                                   "mat_stavki_out.Mat_Stavki_Out_ProCenaSoDDV, " & _
                                   "mat_stavki_out.Mat_Stavki_Out_IznosBezDDV, " & _
                                   "mat_stavki_out.Mat_Stavki_Out_IznosSoDDV, " & _
                                   "mat_stavki_out.Mat_Stavki_Out_DDVStapka, " & _
                                   "mat_stavki_out.Mat_Stavki_Out_FID  " & _
                                   "FROM mat_stavki_out , klient " & _
                                   "WHERE mat_stavki_out.Mat_Stavki_Out_Kupuvac = klient.Klient_Konto AND  " & _
                                   "mat_stavki_out.Mat_Stavki_Out_FID = @Par_FID AND mat_stavki_out.Mat_Stavki_Out_TipDok = '663201' " & _
                                   "ORDER BY mat_stavki_out.Mat_Stavki_Out_Rbr ASC "
        Else
            ' Klient_Konto_Sub is unqualified here and resolves against the joined klient table.
            SQLNa = "SELECT mat_stavki_out.Mat_Stavki_Out_ProdMesto, (SELECT konplan_anal.Anal_Emri from konplan_anal where konplan_anal.Anal_konto = mat_stavki_out.Mat_Stavki_Out_ProdMesto) as OEja, " & _
                                   "mat_stavki_out.Mat_Stavki_Out_Kupuvac, klient.Klient_Emri, klient.Klient_Rruga, klient.Klient_RrugaNr, klient.Klient_Vendi, " & _
                                   "mat_stavki_out.Mat_Stavki_Out_BrFakt, mat_stavki_out.Mat_Stavki_Out_Datum, " & _
                                   "mat_stavki_out.Mat_Stavki_Out_BrDok, " & _
                                   "mat_stavki_out.Mat_Stavki_Out_Rbr,  " & _
                                   "mat_stavki_out.Mat_Stavki_Out_Sifra, " & _
                                   "mat_stavki_out.Mat_Stavki_Out_Naziv, " & _
                                   "mat_stavki_out.Mat_Stavki_Out_EdMera, " & _
                                   "mat_stavki_out.Mat_Stavki_Out_Kolicina, " & _
                                   "mat_stavki_out.Mat_Stavki_Out_ProCenaBezDDV, " & _
                                   "mat_stavki_out.Mat_Stavki_Out_ProCenaSoDDV, " & _
                                   "mat_stavki_out.Mat_Stavki_Out_IznosBezDDV, " & _
                                   "mat_stavki_out.Mat_Stavki_Out_IznosSoDDV, " & _
                                   "mat_stavki_out.Mat_Stavki_Out_DDVStapka, " & _
                                   "mat_stavki_out.Mat_Stavki_Out_FID  " & _
                                   "FROM mat_stavki_out , klient " & _
                                   "WHERE mat_stavki_out.Mat_Stavki_Out_Kupuvac = Klient_Konto_Sub AND  " & _
                                   "mat_stavki_out.Mat_Stavki_Out_FID = @Par_FID AND mat_stavki_out.Mat_Stavki_Out_TipDok = '663201' " & _
                                   "ORDER BY mat_stavki_out.Mat_Stavki_Out_Rbr ASC "
        End If
        ' A new report per call, so the single @Par_FID parameter is added exactly once.
        Dim Rpt As New Rpt_MatEX_Povratnica_Stavki

        With Rpt
            .RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
            .RPT_SQL.ConnectionString = My.Settings.DBConnStr
            .RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
            .RPT_SQL.SelectCommand = SQLNa
            ' Only one parameter is bound because both query variants reference only @Par_FID.
            .RPT_SQL.Parameters.Add("@Par_FID", DbType.String, Me.Par_FID)
            .txt_EmriFirme.Value = My.Settings.Firma_Emri
            .txt_FAdresa.Value = My.Settings.Firma_Adresa & "  " & My.Settings.Firma_AdresaBr & " * " & My.Settings.Firma_Mesto & " * " & My.Settings.Firma_Zip
            .txt_email.Value = My.Settings.Firma_Tel & " * " & My.Settings.Firma_email & " * " & My.Settings.Firma_web
            .txt_FZiro1.Value = My.Settings.Firma_Ziro1
            .txt_FDeponent1.Value = My.Settings.Firma_Depo1
            If My.Settings.Firma_EdbMK = 0 Then
                .txt_FEDB.Value = My.Settings.Firma_EDB
            Else
                .txt_FEDB.Value = "MK " & My.Settings.Firma_EDB
            End If

            .PictureBox1.Value = LoadLogo()
        End With

        ' The display steps match Print_Popratnica: wrap the report, raise the viewer, attach the
        ' source, switch to print preview and refresh.
        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = Rpt
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Prints every row of art_tiket with no filter or parameter. Which rows get printed therefore
    ''' depends entirely on what was written into that table beforehand.
    ''' </summary>
    Public Sub Print_TiketaS()
        '*** Povikuvanje na Stavki
        Dim SQLNa As String = "SELECT ArtTik_Sifra, ArtTik_Emri, ArtTik_Cmimi, ArtTik_Barcode, ArtTik_Model FROM art_tiket ;"

        ' Besides the query, only the logo is set on this report; the company header fields used
        ' by the document reports are not filled.
        Dim Rpt As New MatEX_PLT_Ticket_Print

        With Rpt
            .RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
            .RPT_SQL.ConnectionString = My.Settings.DBConnStr
            .RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
            .RPT_SQL.SelectCommand = SQLNa

            .PictureBox1.Value = LoadLogo()
        End With

        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = Rpt
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Same unfiltered art_tiket query and logo as Print_TiketaS. Only the report class used for
    ''' the layout differs.
    ''' </summary>
    Public Sub Print_TiketaS_24_0_0_8_8()
        '*** Povikuvanje na Stavki
        Dim SQLNa As String = "SELECT ArtTik_Sifra, ArtTik_Emri, ArtTik_Cmimi, ArtTik_Barcode, ArtTik_Model FROM art_tiket ;"

        Dim Rpt As New MatEX_PLT_Ticket_Print_24_0_0_8_8

        With Rpt
            .RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
            .RPT_SQL.ConnectionString = My.Settings.DBConnStr
            .RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
            .RPT_SQL.SelectCommand = SQLNa

            .PictureBox1.Value = LoadLogo()
        End With

        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = Rpt
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Another layout over the same query; adding a new label layout means copying one of these
    ''' methods and changing only the report class on the New line.
    ''' </summary>
    Public Sub Print_TiketaS_44_7_9_10_10()
        '*** Povikuvanje na Stavki
        Dim SQLNa As String = "SELECT ArtTik_Sifra, ArtTik_Emri, ArtTik_Cmimi, ArtTik_Barcode, ArtTik_Model FROM art_tiket ;"

        Dim Rpt As New MatEX_PLT_Ticket_Print_44_7_9_10_10

        With Rpt
            .RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
            .RPT_SQL.ConnectionString = My.Settings.DBConnStr
            .RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
            .RPT_SQL.SelectCommand = SQLNa

            .PictureBox1.Value = LoadLogo()
        End With

        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = Rpt
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Identical flow to the other ticket methods, using the MatEX_PLT_Ticket_Print_44_9_9_10_10_0
    ''' report class.
    ''' </summary>
    Public Sub Print_TiketaS_44_9_9_10_10_0()
        '*** Povikuvanje na Stavki
        Dim SQLNa As String = "SELECT ArtTik_Sifra, ArtTik_Emri, ArtTik_Cmimi, ArtTik_Barcode, ArtTik_Model FROM art_tiket ;"

        Dim Rpt As New MatEX_PLT_Ticket_Print_44_9_9_10_10_0

        With Rpt
            .RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
            .RPT_SQL.ConnectionString = My.Settings.DBConnStr
            .RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
            .RPT_SQL.SelectCommand = SQLNa

            .PictureBox1.Value = LoadLogo()
        End With

        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = Rpt
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Same flow again; the method name and the report class name below end differently, so search
    ''' for the class name when tracing this layout.
    ''' </summary>
    Public Sub Print_TiketaS_36_7_7_8_8_2()
        '*** Povikuvanje na Stavki
        Dim SQLNa As String = "SELECT ArtTik_Sifra, ArtTik_Emri, ArtTik_Cmimi, ArtTik_Barcode, ArtTik_Model FROM art_tiket ;"

        Dim Rpt As New MatEX_PLT_Ticket_Print_36_7_7_8_8_2_21

        With Rpt
            .RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
            .RPT_SQL.ConnectionString = My.Settings.DBConnStr
            .RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
            .RPT_SQL.SelectCommand = SQLNa

            .PictureBox1.Value = LoadLogo()
        End With

        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = Rpt
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' The barcode family of ticket methods reads the same art_tiket columns, including
    ''' ArtTik_Barcode, as the plain ticket methods.
    ''' </summary>
    Public Sub Print_TiketaB()
        '*** Povikuvanje na Stavki
        Dim SQLNa As String = "SELECT ArtTik_Sifra, ArtTik_Emri, ArtTik_Cmimi, ArtTik_Barcode, ArtTik_Model FROM art_tiket ;"

        ' MatEX_PLT_Ticket_Print_Barcode is the only difference from Print_TiketaS; data source,
        ' query and logo are set the same way.
        Dim Rpt As New MatEX_PLT_Ticket_Print_Barcode

        With Rpt
            .RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
            .RPT_SQL.ConnectionString = My.Settings.DBConnStr
            .RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
            .RPT_SQL.SelectCommand = SQLNa

            .PictureBox1.Value = LoadLogo()
        End With

        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = Rpt
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Barcode layout over the same unfiltered query, using
    ''' MatEX_PLT_Ticket_Print_Barcode_24_0_0_8_8.
    ''' </summary>
    Public Sub Print_TiketaB_24_0_0_8_8()
        '*** Povikuvanje na Stavki
        Dim SQLNa As String = "SELECT ArtTik_Sifra, ArtTik_Emri, ArtTik_Cmimi, ArtTik_Barcode, ArtTik_Model FROM art_tiket ;"

        Dim Rpt As New MatEX_PLT_Ticket_Print_Barcode_24_0_0_8_8

        With Rpt
            .RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
            .RPT_SQL.ConnectionString = My.Settings.DBConnStr
            .RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
            .RPT_SQL.SelectCommand = SQLNa

            .PictureBox1.Value = LoadLogo()
        End With

        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = Rpt
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Barcode layout over the same unfiltered query, using
    ''' MatEX_PLT_Ticket_Print_Barcode_24_8_8_13_13.
    ''' </summary>
    Public Sub Print_TiketaB_24_8_8_13_13()
        '*** Povikuvanje na Stavki
        Dim SQLNa As String = "SELECT ArtTik_Sifra, ArtTik_Emri, ArtTik_Cmimi, ArtTik_Barcode, ArtTik_Model FROM art_tiket ;"

        Dim Rpt As New MatEX_PLT_Ticket_Print_Barcode_24_8_8_13_13

        With Rpt
            .RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
            .RPT_SQL.ConnectionString = My.Settings.DBConnStr
            .RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
            .RPT_SQL.SelectCommand = SQLNa

            .PictureBox1.Value = LoadLogo()
        End With

        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = Rpt
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Plain ticket layout that pairs with Print_TiketaB_24_8_8_13_13, using the same query and the
    ''' same logo setup.
    ''' </summary>
    Public Sub Print_TiketaS_24_8_8_13_13()
        '*** Povikuvanje na Stavki
        Dim SQLNa As String = "SELECT ArtTik_Sifra, ArtTik_Emri, ArtTik_Cmimi, ArtTik_Barcode, ArtTik_Model FROM art_tiket ;"

        Dim Rpt As New MatEX_PLT_Ticket_Print_24_8_8_13_13

        With Rpt
            .RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
            .RPT_SQL.ConnectionString = My.Settings.DBConnStr
            .RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
            .RPT_SQL.SelectCommand = SQLNa

            .PictureBox1.Value = LoadLogo()
        End With

        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = Rpt
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
    End Sub


End Class
