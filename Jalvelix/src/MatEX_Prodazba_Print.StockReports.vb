' Builds three Telerik print previews on this form. Each method creates a report instance, points
' its RPT_SQL data source at the MySQL connection from My.Settings, fills the header text boxes
' with company settings and hands the instance to ReportViewer1. The two stock methods run the
' query held in Par_RPT_SQL and print the period from par_DatumOD and par_DatumDO, so these must
' be set before either call. Print_DeviznaFaktura builds its own grouped query from Par_FID and
' Par_BrDOk instead. Option Compare Text makes every string = and Select Case here
' case-insensitive, so "mk" also matches "MK".
Option Compare Text
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports Telerik.WinControls.UI
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class MatEX_Prodazba_Print
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fills Rpt_Zaliha_Browse and shows it. Unlike the Po_Dobavuvac variant, it also changes the
    ''' value columns according to the first three characters of Par_OE and the Prg_Odluka_NabCeni
    ''' setting.
    ''' </summary>
    Public Sub Print_Zaliha_Na_Artikli()
        Dim it As Rpt_Zaliha_Browse = New Rpt_Zaliha_Browse
        ' The provider name selects the MySQL client, so DBConnStr must be a MySQL connection
        ' string. The query is sent as plain text when the report renders.
        it.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        it.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        it.RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
        ' Par_RPT_SQL is used verbatim and no parameters are added, so it must already hold every
        ' filter value.
        it.RPT_SQL.SelectCommand = Par_RPT_SQL

        it.txt_EmriFirme.Value = My.Settings.Firma_Emri
        ' Joins five settings, with two spaces after the street and " * " between the rest. For
        ' example, A, 5, B and 1000 give "A  5 * B * 1000". An empty setting still leaves its
        ' separators.
        it.txt_FAdresa.Value = My.Settings.Firma_Adresa + "  " + My.Settings.Firma_AdresaBr + " * " + My.Settings.Firma_Mesto + " * " + My.Settings.Firma_Zip
        it.txt_email.Value = My.Settings.Firma_Tel + " * " + My.Settings.Firma_email + " * " + My.Settings.Firma_web
        it.txt_FZiro1.Value = My.Settings.Firma_Ziro1
        it.txt_FDeponent1.Value = My.Settings.Firma_Depo1
        ' Firma_EdbMK acts as a flag. At 0 the EDB prints as stored. Any other value prefixes "MK
        ' ", so an EDB of X prints as "MK X".
        If My.Settings.Firma_EdbMK = 0 Then
            it.txt_FEDB.Value = My.Settings.Firma_EDB
        Else
            it.txt_FEDB.Value = "MK " + My.Settings.Firma_EDB
        End If
        ' Both period bounds pass through CStr, so their printed form is whatever CStr yields for
        ' their type under the current culture.
        it.t_Data_OD.Value = CStr(par_DatumOD)
        it.t_Data_Do.Value = CStr(par_DatumDO)

        Dim Pom_DD_Prefix As String
        ' Substring(0, 3) throws ArgumentOutOfRangeException when Par_OE is shorter than three
        ' characters, and throws NullReferenceException when Par_OE is Nothing.
        Pom_DD_Prefix = Par_OE.Substring(0, 3)

        ' Prefixes 310, 633, 630 and 660 run identical branches. Prefix 663 always hides the value
        ' columns. Any other prefix leaves the report items exactly as designed.
        If Pom_DD_Prefix = "310" Then
            ' When the setting is 3, the four header captions are replaced and the two Nab fields
            ' are rebound to entry and exit values. The separate Vlez/Izlez items keep their
            ' designed state.
            If My.Settings.Prg_Odluka_NabCeni = 3 Then
                ' MK selects Cyrillic captions, SQ selects Latin ones and MKSQ joins both with a
                ' slash. Any other value skips both the captions and the rebinding, because the
                ' rebinding sits inside each Case.
                Select Case My.Settings.Prg_Print_Jazik
                    Case "MK"
                        it.t_J_ProdCena.Value = "Планска Цена"
                        it.t_J_Iznos.Value = "Плански Износ"
                        it.t_J_Nab_Cena.Value = "Влез Износ"
                        it.t_J_Nab_Iznos.Value = "Излез Износ"
                        ' A value starting with "=" is a Telerik Reporting expression, so these
                        ' boxes now print each row's Zal_Vlez_Vrednost and Zal_Izlez_Vrednost. The
                        ' result of Par_RPT_SQL must therefore contain those columns.
                        it.f_Nab_Cena.Value = "=Fields.Zal_Vlez_Vrednost"
                        it.f_Nab_Iznos.Value = "=Fields.Zal_Izlez_Vrednost"
                    Case "SQ"
                        it.t_J_ProdCena.Value = "Plan Cmim "
                        it.t_J_Iznos.Value = "Plan Vlera "
                        it.t_J_Nab_Cena.Value = "Vlera Hyrse "
                        it.t_J_Nab_Iznos.Value = "Vlera Dalese"
                        it.f_Nab_Cena.Value = "=Fields.Zal_Vlez_Vrednost"
                        it.f_Nab_Iznos.Value = "=Fields.Zal_Izlez_Vrednost"
                    Case "MKSQ"
                        it.t_J_ProdCena.Value = "Планска Цена/ Plan Cmim "
                        it.t_J_Iznos.Value = "Плански Износ / Plan Vlera "
                        it.t_J_Nab_Cena.Value = "Влез Износ / Vlera Hyrse "
                        it.t_J_Nab_Iznos.Value = "Излез Износ / Vlera Dalese"
                        it.f_Nab_Cena.Value = "=Fields.Zal_Vlez_Vrednost"
                        it.f_Nab_Iznos.Value = "=Fields.Zal_Izlez_Vrednost"
                End Select
            Else
                ' For any other Prg_Odluka_NabCeni value, the two Vlez/Izlez captions and their
                ' two data fields are emptied and hidden. Neither the captions nor the values
                ' print.
                it.t_J_Vlez_Vrednost.Value = ""
                it.t_J_Vlez_Vrednost.Visible = False
                it.t_J_zlez_Vrednost.Value = ""
                it.t_J_zlez_Vrednost.Visible = False
                it.f_Izlez_Vrednost.Value = ""
                it.f_Izlez_Vrednost.Visible = False
                it.f_Vlez_vrednost.Value = ""
                it.f_Vlez_vrednost.Visible = False
            End If
        ElseIf Pom_DD_Prefix = "633" Then
            ' Same rule as the 310 branch. A change to captions or bindings must be repeated in
            ' all four copies to keep these prefixes printing alike.
            If My.Settings.Prg_Odluka_NabCeni = 3 Then
                Select Case My.Settings.Prg_Print_Jazik
                    Case "MK"
                        it.t_J_ProdCena.Value = "Планска Цена"
                        it.t_J_Iznos.Value = "Плански Износ"
                        it.t_J_Nab_Cena.Value = "Влез Износ"
                        it.t_J_Nab_Iznos.Value = "Излез Износ"
                        it.f_Nab_Cena.Value = "=Fields.Zal_Vlez_Vrednost"
                        it.f_Nab_Iznos.Value = "=Fields.Zal_Izlez_Vrednost"
                    Case "SQ"
                        it.t_J_ProdCena.Value = "Plan Cmim "
                        it.t_J_Iznos.Value = "Plan Vlera "
                        it.t_J_Nab_Cena.Value = "Vlera Hyrse "
                        it.t_J_Nab_Iznos.Value = "Vlera Dalese"
                        it.f_Nab_Cena.Value = "=Fields.Zal_Vlez_Vrednost"
                        it.f_Nab_Iznos.Value = "=Fields.Zal_Izlez_Vrednost"
                    Case "MKSQ"
                        it.t_J_ProdCena.Value = "Планска Цена/ Plan Cmim "
                        it.t_J_Iznos.Value = "Плански Износ / Plan Vlera "
                        it.t_J_Nab_Cena.Value = "Влез Износ / Vlera Hyrse "
                        it.t_J_Nab_Iznos.Value = "Излез Износ / Vlera Dalese"
                        it.f_Nab_Cena.Value = "=Fields.Zal_Vlez_Vrednost"
                        it.f_Nab_Iznos.Value = "=Fields.Zal_Izlez_Vrednost"
                End Select
            Else
                it.t_J_Vlez_Vrednost.Value = ""
                it.t_J_Vlez_Vrednost.Visible = False
                it.t_J_zlez_Vrednost.Value = ""
                it.t_J_zlez_Vrednost.Visible = False
                it.f_Izlez_Vrednost.Value = ""
                it.f_Izlez_Vrednost.Visible = False
                it.f_Vlez_vrednost.Value = ""
                it.f_Vlez_vrednost.Visible = False
            End If
        ElseIf Pom_DD_Prefix = "630" Then
            ' Third copy of the same caption and binding logic.
            If My.Settings.Prg_Odluka_NabCeni = 3 Then
                Select Case My.Settings.Prg_Print_Jazik
                    Case "MK"
                        it.t_J_ProdCena.Value = "Планска Цена"
                        it.t_J_Iznos.Value = "Плански Износ"
                        it.t_J_Nab_Cena.Value = "Влез Износ"
                        it.t_J_Nab_Iznos.Value = "Излез Износ"
                        it.f_Nab_Cena.Value = "=Fields.Zal_Vlez_Vrednost"
                        it.f_Nab_Iznos.Value = "=Fields.Zal_Izlez_Vrednost"
                    Case "SQ"
                        it.t_J_ProdCena.Value = "Plan Cmim "
                        it.t_J_Iznos.Value = "Plan Vlera "
                        it.t_J_Nab_Cena.Value = "Vlera Hyrse "
                        it.t_J_Nab_Iznos.Value = "Vlera Dalese"
                        it.f_Nab_Cena.Value = "=Fields.Zal_Vlez_Vrednost"
                        it.f_Nab_Iznos.Value = "=Fields.Zal_Izlez_Vrednost"
                    Case "MKSQ"
                        it.t_J_ProdCena.Value = "Планска Цена/ Plan Cmim "
                        it.t_J_Iznos.Value = "Плански Износ / Plan Vlera "
                        it.t_J_Nab_Cena.Value = "Влез Износ / Vlera Hyrse "
                        it.t_J_Nab_Iznos.Value = "Излез Износ / Vlera Dalese"
                        it.f_Nab_Cena.Value = "=Fields.Zal_Vlez_Vrednost"
                        it.f_Nab_Iznos.Value = "=Fields.Zal_Izlez_Vrednost"
                End Select
            Else
                it.t_J_Vlez_Vrednost.Value = ""
                it.t_J_Vlez_Vrednost.Visible = False
                it.t_J_zlez_Vrednost.Value = ""
                it.t_J_zlez_Vrednost.Visible = False
                it.f_Izlez_Vrednost.Value = ""
                it.f_Izlez_Vrednost.Visible = False
                it.f_Vlez_vrednost.Value = ""
                it.f_Vlez_vrednost.Visible = False
            End If
        ElseIf Pom_DD_Prefix = "660" Then
            ' Fourth copy of the same caption and binding logic.
            If My.Settings.Prg_Odluka_NabCeni = 3 Then
                Select Case My.Settings.Prg_Print_Jazik
                    Case "MK"
                        it.t_J_ProdCena.Value = "Планска Цена"
                        it.t_J_Iznos.Value = "Плански Износ"
                        it.t_J_Nab_Cena.Value = "Влез Износ"
                        it.t_J_Nab_Iznos.Value = "Излез Износ"
                        it.f_Nab_Cena.Value = "=Fields.Zal_Vlez_Vrednost"
                        it.f_Nab_Iznos.Value = "=Fields.Zal_Izlez_Vrednost"
                    Case "SQ"
                        it.t_J_ProdCena.Value = "Plan Cmim "
                        it.t_J_Iznos.Value = "Plan Vlera "
                        it.t_J_Nab_Cena.Value = "Vlera Hyrse "
                        it.t_J_Nab_Iznos.Value = "Vlera Dalese"
                        it.f_Nab_Cena.Value = "=Fields.Zal_Vlez_Vrednost"
                        it.f_Nab_Iznos.Value = "=Fields.Zal_Izlez_Vrednost"
                    Case "MKSQ"
                        it.t_J_ProdCena.Value = "Планска Цена/ Plan Cmim "
                        it.t_J_Iznos.Value = "Плански Износ / Plan Vlera "
                        it.t_J_Nab_Cena.Value = "Влез Износ / Vlera Hyrse "
                        it.t_J_Nab_Iznos.Value = "Излез Износ / Vlera Dalese"
                        it.f_Nab_Cena.Value = "=Fields.Zal_Vlez_Vrednost"
                        it.f_Nab_Iznos.Value = "=Fields.Zal_Izlez_Vrednost"
                End Select
            Else
                it.t_J_Vlez_Vrednost.Value = ""
                it.t_J_Vlez_Vrednost.Visible = False
                it.t_J_zlez_Vrednost.Value = ""
                it.t_J_zlez_Vrednost.Visible = False
                it.f_Izlez_Vrednost.Value = ""
                it.f_Izlez_Vrednost.Visible = False
                it.f_Vlez_vrednost.Value = ""
                it.f_Vlez_vrednost.Visible = False
            End If
        ElseIf Pom_DD_Prefix = "663" Then
            ' Prefix 663 hides the Vlez/Izlez pair whatever Prg_Odluka_NabCeni holds, and it never
            ' relabels the captions.
            it.t_J_Vlez_Vrednost.Value = ""
            it.t_J_Vlez_Vrednost.Visible = False
            it.t_J_zlez_Vrednost.Value = ""
            it.t_J_zlez_Vrednost.Visible = False
            it.f_Izlez_Vrednost.Value = ""
            it.f_Izlez_Vrednost.Visible = False
            it.f_Vlez_vrednost.Value = ""
            it.f_Vlez_vrednost.Visible = False
        End If

        ' LoadLogo throws if no file named after the full company name sits in AppStartup. A
        ' company name with characters not allowed in file names fails the same way.
        it.PictureBox1.Value = LoadLogo()

        ' The configured instance is wrapped in an InstanceReportSource so the viewer renders
        ' exactly this object. Every item change must therefore come before RefreshReport, which
        ' runs the query and renders the pages.
        Dim instanceReportSource As Telerik.Reporting.InstanceReportSource
        instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = it
        ' BringToFront raises the viewer above the form's other controls so the preview is not
        ' hidden behind them.
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        ReportViewer1.ReportSource = instanceReportSource
        ' PrintPreview shows the pages as they will print rather than the interactive layout.
        ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' Configures Rpt_Zaliha_Browse_Po_Dob with the same Par_RPT_SQL, header and period as
    ''' Print_Zaliha_Na_Artikli. It never reads Par_OE, so its columns always print as designed.
    ''' </summary>
    Public Sub Print_Zaliha_Na_Artikli_Po_Dobavuvac()
        Dim it As Rpt_Zaliha_Browse_Po_Dob = New Rpt_Zaliha_Browse_Po_Dob
        it.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        it.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        it.RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
        it.RPT_SQL.SelectCommand = Par_RPT_SQL

        it.txt_EmriFirme.Value = My.Settings.Firma_Emri
        it.txt_FAdresa.Value = My.Settings.Firma_Adresa + "  " + My.Settings.Firma_AdresaBr + " * " + My.Settings.Firma_Mesto + " * " + My.Settings.Firma_Zip
        it.txt_email.Value = My.Settings.Firma_Tel + " * " + My.Settings.Firma_email + " * " + My.Settings.Firma_web
        it.txt_FZiro1.Value = My.Settings.Firma_Ziro1
        it.txt_FDeponent1.Value = My.Settings.Firma_Depo1

        If My.Settings.Firma_EdbMK = 0 Then
            it.txt_FEDB.Value = My.Settings.Firma_EDB
        Else
            it.txt_FEDB.Value = "MK " + My.Settings.Firma_EDB
        End If
        it.t_Data_OD.Value = CStr(par_DatumOD)
        it.t_Data_Do.Value = CStr(par_DatumDO)
        ' The logo is assigned before the report source is set, so the first render already
        ' includes it.
        it.PictureBox1.Value = LoadLogo()

        Dim instanceReportSource As Telerik.Reporting.InstanceReportSource
        instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = it
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        ReportViewer1.ReportSource = instanceReportSource
        ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' Builds Rpt_MatEX_DeviznaFaktura_Stavki from its own query over mat_stavki_out for one FID
    ''' and document number. It prints most company address parts transliterated to Latin script.
    ''' </summary>
    Public Sub Print_DeviznaFaktura()
        Dim sSQL As String
        ' The comma join with art keeps only lines whose Mat_Stavki_Out_Sifra matches an
        ' Art_NrIntern, and art supplies Art_HScode. Grouping by Sifra merges lines of the same
        ' article. Quantity, amount without DDV and Dev amount are summed, so lines of 2 and 3
        ' units become one line of 5. Every other column comes from one row of the group, and the
        ' rows are ordered by Rbr.
        sSQL = " SELECT mat_stavki_out.Mat_Stavki_Out_ProdMesto, mat_stavki_out.Mat_Stavki_Out_Kupuvac, mat_stavki_out.Mat_Stavki_Out_TipDok, mat_stavki_out.Mat_Stavki_Out_Datum, mat_stavki_out.Mat_Stavki_Out_Rbr, mat_stavki_out.Mat_Stavki_Out_Sifra, mat_stavki_out.Mat_Stavki_Out_Naziv, mat_stavki_out.Mat_Stavki_Out_EdMera, SUM(Mat_Stavki_Out_Kolicina) as Mat_Stavki_Out_Kolicina , Mat_Stavki_Out_ProCenaBezDDV, SUM(Mat_Stavki_Out_IznosBezDDV) as Mat_Stavki_Out_IznosBezDDV, mat_stavki_out.Mat_Stavki_Out_Opis, mat_stavki_out.Mat_Stavki_Out_Dev_ArtEmri,   mat_stavki_out.Mat_Stavki_Out_Dev_Valuta, mat_stavki_out.Mat_Stavki_Out_Dev_Kurs,  mat_stavki_out.Mat_Stavki_Out_Dev_Cena, SUM(Mat_Stavki_Out_Dev_Iznos) as Mat_Stavki_Out_Dev_Iznos, mat_stavki_out.Mat_Stavki_Out_Klient_Emri, mat_stavki_out.Mat_Stavki_Out_Klient_Adresa, mat_stavki_out.Mat_Stavki_Out_Klient_Mesto, mat_stavki_out.Mat_Stavki_Out_BrFakt, mat_stavki_out.Mat_Stavki_Out_BrDok ,Mat_Stavki_Out_Dev_NetoKgr, Mat_Stavki_Out_Dev_BrutoKgr, Mat_Stavki_Out_Dev_NrPelet, Mat_Stavki_Out_Dev_Brtablica, Mat_Stavki_Out_Art_Opis, Mat_Stavki_Out_Opis_Faktura, Mat_Stavki_Out_Col_Rok, Mat_Stavki_Out_Transporter, Mat_Stavki_Out_Dev_Vkup_Kol,  Art_HScode " & _
                " FROM mat_stavki_out, art  WHERE Mat_Stavki_Out_Sifra = Art_NrIntern AND mat_stavki_out.Mat_Stavki_Out_FID = @Par_FID AND mat_stavki_out.Mat_Stavki_Out_BrDok = " & CStr(Par_BrDOk) & " GROUP BY mat_stavki_out.Mat_Stavki_Out_Sifra ORDER BY mat_stavki_out.Mat_Stavki_Out_Rbr ASC "
        Dim it As Rpt_MatEX_DeviznaFaktura_Stavki = New Rpt_MatEX_DeviznaFaktura_Stavki
        it.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        it.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        it.RPT_SQL.SelectCommandType = SqlDataSourceCommandType.Text
        it.RPT_SQL.SelectCommand = sSQL
        ' Binds @Par_FID as a string parameter matching the placeholder in sSQL. Par_BrDOk needs
        ' no parameter because CStr has already put it into the text, so it must convert to a
        ' value the WHERE clause accepts.
        it.RPT_SQL.Parameters.Add("@Par_FID", System.Data.DbType.String, Par_FID)
        ' The header uses Firma_EmriShkurt rather than Firma_Emri.
        it.txt_EmriFirme.Value = My.Settings.Firma_EmriShkurt
        ' Char_Convert_Kir_To_Lat is applied to the street, number and place, but not to the zip.
        it.txt_FAdresa.Value = Char_Convert_Kir_To_Lat(My.Settings.Firma_Adresa) + "  " + Char_Convert_Kir_To_Lat(My.Settings.Firma_AdresaBr) + " * " + Char_Convert_Kir_To_Lat(My.Settings.Firma_Mesto) + " * " + My.Settings.Firma_Zip
        ' Phone, email and web print unchanged, as do Ziro1, EDB, IBAN and SWIFT further down.
        ' Only Depo1 and the representative's name are also transliterated.
        it.txt_email.Value = My.Settings.Firma_Tel + " * " + My.Settings.Firma_email + " * " + My.Settings.Firma_web
        it.txt_FZiro1.Value = My.Settings.Firma_Ziro1
        it.txt_FDeponent1.Value = Char_Convert_Kir_To_Lat(My.Settings.Firma_Depo1)
        If My.Settings.Firma_EdbMK = 0 Then
            it.txt_FEDB.Value = My.Settings.Firma_EDB
        Else
            it.txt_FEDB.Value = "MK " + My.Settings.Firma_EDB
        End If
        ' CInt converts App_user_id to Integer and throws InvalidCastException if the value is not
        ' numeric. The returned name is transliterated and appended after a fixed English caption.
        it.txt_Direktor.Value = " Legal representative , " + Char_Convert_Kir_To_Lat(Kthe_Emrin_Mbiemrin_Username(CInt(My.Settings.App_user_id)))
        it.txt_iban1.Value = My.Settings.Firma_IBAN1
        it.txt_SwiftCode1.Value = My.Settings.Firma_SWIFT1
        it.PictureBox1.Value = LoadLogo()

        ' Display follows the same order as the stock reports: wrap the instance, show the viewer,
        ' assign the source, switch to PrintPreview and refresh.
        Dim instanceReportSource As Telerik.Reporting.InstanceReportSource
        instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = it
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        ReportViewer1.ReportSource = instanceReportSource
        ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        ReportViewer1.RefreshReport()
    End Sub

End Class
