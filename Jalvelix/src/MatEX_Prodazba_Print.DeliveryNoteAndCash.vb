' Builds four Telerik reports and shows each one in print preview on the form's ReportViewer1. The
' report data comes from the MySQL database named by My.Settings.DBConnStr. Each method creates a
' new report object, sets its SQL and fills or hides text items from the form's Par_* fields and
' from My.Settings. It then hands the report to the viewer as an InstanceReportSource and
' refreshes it. The Par_* fields are read at call time, so the caller must set them first. Option
' Compare Text makes every string comparison here ignore letter case, including the Select Case on
' Prg_Print_Jazik, so "mk" matches "MK".
Option Compare Text

Imports System.Drawing.Printing
Imports System.Windows.Forms

Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports Telerik.WinControls.UI.Localization
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports Telerik.ReportViewer.WinForms

Imports MySql.Data.MySqlClient

Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinStatusBar
Imports System.Runtime.InteropServices


Partial Public Class MatEX_Prodazba_Print
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Previews the Mat_EX_Print_IspratnicaBezPopust report for the line items whose
    ''' Mat_Isprat_Out_FID equals Par_FID, with the title and bottom text chosen by Prg_Print_Jazik.
    ''' </summary>
    Public Sub Print_IspratnicaBezPopust()
        Dim SQL_sqlCommand As String
        ' The query reads mat_stavki_isprat_out alone, so every item of the document appears even
        ' if its buyer has no klient row. Each scalar subquery returns NULL when nothing matches,
        ' and MySQL fails the whole query when more than one ART, prg_user or komerc row matches.
        ' The potpis expression yields the user's User_Potpis, or NULL if there is none. The
        ' embedded tab characters are plain whitespace to MySQL. Rows come out in
        ' Mat_Isprat_Out_Rbr order.
        SQL_sqlCommand = "SELECT " _
           & " Mat_Isprat_Out_Select, " _
           & " Mat_Isprat_Out_ProdMesto, " _
           & " Mat_Isprat_Out_Kupuvac, " _
           & " Mat_Isprat_Out_TipDok, " _
           & " Mat_Isprat_Out_Datum, " _
           & " Mat_Isprat_Out_BrDok, " _
           & " Mat_Isprat_Out_IspBr, " _
           & " Mat_Isprat_Out_Rbr, " _
           & " Mat_Isprat_Out_Sifra, " _
           & " Mat_Isprat_Out_Naziv, " _
           & " Mat_Isprat_Out_EdMera, " _
           & " Mat_Isprat_Out_Kolicina, " _
           & " Mat_Isprat_Out_CenaBezDDV, " _
           & " Mat_Isprat_Out_CenaSoDDV, " _
           & " Mat_Isprat_Out_RabatPos, " _
           & " Mat_Isprat_Out_RabatDen, " _
           & " Mat_Isprat_Out_ProdCenaBezDDV, " _
           & " Mat_Isprat_Out_ProdCenaSoDDV, " _
           & " Mat_Isprat_Out_ProdIznosBezDDV, " _
           & " Mat_Isprat_Out_ProdIznosSoDDV, " _
           & "Mat_Isprat_Out_PresmDDV, " _
           & "Mat_Isprat_Out_Usluga, " _
           & "Mat_Isprat_Out_DDVStapka, " _
           & "Mat_Isprat_Out_FID, " _
           & "Mat_Isprat_Out_User, " _
           & "Mat_Isprat_Out_DateTimeRec, " _
           & "Mat_Isprat_Out_Faktura, " _
           & "Mat_Isprat_Out_RokDena, " _
           & "Mat_Isprat_Out_DatumDO, " _
           & "Mat_Isprat_Out_Clen32, " _
           & "Mat_Isprat_Out_Opis, " _
           & "Mat_Isprat_Out_Opis_Art_Opis, " _
           & "Mat_Isprat_Out_GUI, " _
           & "Mat_Isprat_Out_PaketKol, " _
           & "Mat_Isprat_Out_Valuta, " _
           & "Mat_Isprat_Out_Kurs, " _
           & "Mat_Isprat_Out_Dev_Cena, " _
           & "Mat_Isprat_Out_Dev_Iznos, " _
           & "Mat_Isprat_Out_Kupuvac_Ime, " _
           & "Mat_Isprat_Out_Kupuvac_Adresa, " _
           & "Mat_Isprat_Out_Kupuvac_Mesto, " _
           & "(SELECT art.Art_ID FROM ART WHERE art.Art_NrIntern = Mat_Isprat_Out_Sifra) as Art_ID, " _
           & "Mat_Isprat_Out_Opis_Faktura, " _
           & "(SELECT art.Art_Foto FROM ART WHERE art.Art_NrIntern = Mat_Isprat_Out_Sifra) as ArtFoto, " _
           & "IF (ISNULL((SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_isprat_out.Mat_Isprat_Out_User )),(NULL),(SELECT" & vbTab & "prg_user.User_Potpis FROM" & vbTab & "prg_user WHERE prg_user.User_ID = mat_stavki_isprat_out.Mat_Isprat_Out_User" & vbTab & ")) AS potpis, " _
           & "Mat_Isprat_Out_Col_Rok, " _
           & "Mat_Isprat_Out_Col_Serija , (SELECT CONCAT(komerc.Komerc_Emri, ' ', komerc.Komerc_Mbiemri, '- ' , komerc.Komerc_Tel) from komerc WHERE komerc.Komerc_ID = mat_stavki_isprat_out.Mat_Isprat_Out_Komercialist) as komercialist " _
           & " FROM mat_stavki_isprat_out" _
           & " WHERE " _
           & " Mat_Isprat_Out_FID = @FID  " _
           & " ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_Rbr ASC ;"
        ' A new report per call keeps item values set by an earlier print from carrying over.
        Dim rpt As New Mat_EX_Print_IspratnicaBezPopust
        rpt.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        rpt.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        rpt.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        rpt.RPT_SQL.SelectCommand = SQL_sqlCommand
        ' @FID is bound as a parameter rather than spliced into the SQL text, and Par_FID is
        ' passed as a string value.
        rpt.RPT_SQL.Parameters.Add(New Telerik.Reporting.SqlDataSourceParameter("@FID", System.Data.DbType.String, Par_FID))
        ' With no Case Else, a language other than MK, SQ or MKSQ keeps the title from the report
        ' design.
        Select Case My.Settings.Prg_Print_Jazik
            Case "MK"
                rpt.t_J_NazivDok.Value = "Испратница :"

            Case "SQ"
                rpt.t_J_NazivDok.Value = "Fletëdërgesë :"

            Case "MKSQ"
                rpt.t_J_NazivDok.Value = Gjuhet_MKSQ._MKSQ_Ispratnica
        End Select

        ' A Par_PrVrednost of zero hides both t_Plateno and its label t_J_Plateno. Otherwise N2
        ' prints two decimals with group separators in the current culture, e.g. 1234.5 becomes
        ' 1,234.50 under en-US.
        If Not Par_PrVrednost = 0 Then
            rpt.t_Plateno.Value = Par_PrVrednost.ToString("N2")
        Else
            rpt.t_Plateno.Visible = False
            rpt.t_J_Plateno.Visible = False
        End If

        Dim MKSQ_TextDDV As String

        MKSQ_TextDDV = ""
        ' The extra line is added only when Par_Clen32 is exactly 1. Its leading vbCrLf puts it on
        ' a line of its own under the settings text.
        If Par_Clen32 = 1 Then
            If My.Settings.Prg_Print_Jazik = "MK" Then
                MKSQ_TextDDV = vbCrLf + "Сите Цени на Артиклите се прикажани без ДДВ."
            ElseIf My.Settings.Prg_Print_Jazik = "SQ" Then
                MKSQ_TextDDV = vbCrLf + "Të gjitha çmimet e artikujve jan PA TVSH"
            ElseIf My.Settings.Prg_Print_Jazik = "MKSQ" Then
                MKSQ_TextDDV = vbCrLf + "Сите Цени на Артиклите се прикажани без ДДВ.  /  Të gjitha çmimet e artikujve jan PA TVSH"
            End If
        End If
        ' This value survives only when the language matches none of the three cases below, since
        ' each case overwrites it.
        rpt.t_J_TekstiPosht.Value = My.Settings.Prg_Print_Text_Ispratnica + vbCrLf + My.Settings.Prg_Print_Text_Ispratnica2
        Select Case My.Settings.Prg_Print_Jazik
            Case "MK"
                rpt.t_J_TekstiPosht.Value = My.Settings.Prg_Print_Text_Ispratnica + MKSQ_TextDDV

            Case "SQ"
                rpt.t_J_TekstiPosht.Value = My.Settings.Prg_Print_Text_Ispratnica2 + MKSQ_TextDDV

            Case "MKSQ"
                rpt.t_J_TekstiPosht.Value = My.Settings.Prg_Print_Text_Ispratnica + vbCrLf + My.Settings.Prg_Print_Text_Ispratnica2 + MKSQ_TextDDV
        End Select

        ' Unlike t_Plateno, this item is always shown, even as 0.00.
        rpt.t_ZaostanatDolgData.Value = Par_ZaostanatDolg.ToString("N2")

        Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = rpt

        ' BringToFront and Visible put the viewer over the form's other controls. The report's
        ' query runs on RefreshReport, after the source and view mode are set.
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        ReportViewer1.ReportSource = instanceReportSource
        ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Previews the Mat_EX_Print_Ispratnica report for Par_FID, with options for Panel_Deviza, for
    ''' which amount column is printed and for blanking all price items.
    ''' </summary>
    Public Sub Print_Ispratnica()
        Dim SQL_sqlCommand As String
        ' Unlike the query in Print_IspratnicaBezPopust, this one joins klient on
        ' Mat_Isprat_Out_Kupuvac_ID = Klient_ID to fetch Klient_NrTatimor. As a result, items
        ' whose buyer ID has no klient row are left out of the printout.
        SQL_sqlCommand = "SELECT " _
           & " Mat_Isprat_Out_Select, " _
           & " Mat_Isprat_Out_ProdMesto, " _
           & " Mat_Isprat_Out_Kupuvac, " _
           & " Mat_Isprat_Out_TipDok, " _
           & " Mat_Isprat_Out_Datum, " _
           & " Mat_Isprat_Out_BrDok, " _
           & " Mat_Isprat_Out_IspBr, " _
           & " Mat_Isprat_Out_Rbr, " _
           & " Mat_Isprat_Out_Sifra, " _
           & " Mat_Isprat_Out_Naziv, " _
           & " Mat_Isprat_Out_EdMera, " _
           & " Mat_Isprat_Out_Kolicina, " _
           & " Mat_Isprat_Out_CenaBezDDV, " _
           & " Mat_Isprat_Out_CenaSoDDV, " _
           & " Mat_Isprat_Out_RabatPos, " _
           & " Mat_Isprat_Out_RabatDen, " _
           & " Mat_Isprat_Out_ProdCenaBezDDV, " _
           & " Mat_Isprat_Out_ProdCenaSoDDV, " _
           & " Mat_Isprat_Out_ProdIznosBezDDV, " _
           & " Mat_Isprat_Out_ProdIznosSoDDV, " _
           & "Mat_Isprat_Out_PresmDDV, " _
           & "Mat_Isprat_Out_Usluga, " _
           & "Mat_Isprat_Out_DDVStapka, " _
           & "Mat_Isprat_Out_FID, " _
           & "Mat_Isprat_Out_User, " _
           & "Mat_Isprat_Out_DateTimeRec, " _
           & "Mat_Isprat_Out_Faktura, " _
           & "Mat_Isprat_Out_RokDena, " _
           & "Mat_Isprat_Out_DatumDO, " _
           & "Mat_Isprat_Out_Clen32, " _
           & "Mat_Isprat_Out_Opis, " _
           & "Mat_Isprat_Out_Opis_Art_Opis, " _
           & "Mat_Isprat_Out_GUI, " _
           & "Mat_Isprat_Out_PaketKol, " _
           & "Mat_Isprat_Out_Valuta, " _
           & "Mat_Isprat_Out_Kurs, " _
           & "Mat_Isprat_Out_Dev_Cena, " _
           & "Mat_Isprat_Out_Dev_Iznos, " _
           & "Mat_Isprat_Out_Kupuvac_Ime, " _
           & "Mat_Isprat_Out_Kupuvac_Adresa, " _
           & "Mat_Isprat_Out_Kupuvac_Mesto, " _
           & "(SELECT art.Art_ID FROM ART WHERE art.Art_NrIntern = Mat_Isprat_Out_Sifra) as Art_ID, " _
           & "Mat_Isprat_Out_Opis_Faktura, " _
           & "(SELECT art.Art_Foto FROM ART WHERE art.Art_NrIntern = Mat_Isprat_Out_Sifra) as ArtFoto, " _
           & "IF (ISNULL((SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_isprat_out.Mat_Isprat_Out_User )),(NULL),(SELECT" & vbTab & "prg_user.User_Potpis FROM" & vbTab & "prg_user WHERE prg_user.User_ID = mat_stavki_isprat_out.Mat_Isprat_Out_User" & vbTab & ")) AS potpis, " _
           & "Mat_Isprat_Out_Col_Rok, " _
           & "Mat_Isprat_Out_Col_Serija , (SELECT CONCAT(komerc.Komerc_Emri, ' ', komerc.Komerc_Mbiemri, '- ' , komerc.Komerc_Tel) from komerc WHERE komerc.Komerc_ID = mat_stavki_isprat_out.Mat_Isprat_Out_Komercialist) as komercialist, Klient_NrTatimor " _
           & " FROM mat_stavki_isprat_out, klient" _
           & " WHERE Mat_Isprat_Out_Kupuvac_ID = Klient_ID AND " _
           & " Mat_Isprat_Out_FID = @FID  " _
           & " ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_Rbr ASC ;"
        Dim rpt As New Mat_EX_Print_Ispratnica
        rpt.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        rpt.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        rpt.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        rpt.RPT_SQL.SelectCommand = SQL_sqlCommand
        rpt.RPT_SQL.Parameters.Add(New Telerik.Reporting.SqlDataSourceParameter("@FID", System.Data.DbType.String, Par_FID))

        ' The report evaluates this expression per row, and it needs the Klient_NrTatimor column
        ' that only this method's query returns.
        rpt.txt_KupVendiTel.Value = "= Fields.Mat_Isprat_Out_Kupuvac_Mesto + ' ' + Fields.Klient_NrTatimor"

        Select Case My.Settings.Prg_Print_Jazik
            Case "MK"
                rpt.t_J_NazivDok.Value = "Испратница :"

            Case "SQ"
                rpt.t_J_NazivDok.Value = "Faturë / Fletëdërgesë :"

            Case "MKSQ"
                rpt.t_J_NazivDok.Value = Gjuhet_MKSQ._MKSQ_Ispratnica
        End Select

        ' When Par_Deviza is 1, the amount item shows Mat_Isprat_Out_Dev_Iznos and its header
        ' shows Mat_Isprat_Out_Valuta. Any other value hides Panel_Deviza and the four currency
        ' and rate items.
        If Par_Deviza = 1 Then
            rpt.Panel_Deviza.Visible = True
            rpt.t_IznosSoDDV.Value = "=Fields.Mat_Isprat_Out_Dev_Iznos"
            rpt.t_J_IznosSoDDV.Value = "=Fields.Mat_Isprat_Out_Valuta"
        Else
            rpt.Panel_Deviza.Visible = False
            rpt.j_Valuta.Visible = False
            rpt.j_kurs.Visible = False
            rpt.t_Valutanolt.Visible = False
            rpt.t_kursNolt.Visible = False
        End If

        ' This block runs after the Par_Deviza block and overwrites the same two items. So with
        ' Prg_Opt_Ispratnica_Cena = 1 the column shows ProdIznosBezDDV even when Par_Deviza is 1.
        If My.Settings.Prg_Opt_Ispratnica_Cena = 1 Then
            Select Case My.Settings.Prg_Print_Jazik
                Case "MK"
                    rpt.t_J_IznosSoDDV.Value = "Износ Без ДДВ"

                Case "SQ"
                    rpt.t_J_IznosSoDDV.Value = "Vlera pa TVSH"

                Case "MKSQ"
                    rpt.t_J_IznosSoDDV.Value = Gjuhet_MKSQ._MKSQ_Iznos2Line
            End Select

            rpt.t_IznosSoDDV.Value = "=Fields.Mat_Isprat_Out_ProdIznosBezDDV"
            ' txt_Vkupno adds the RabatDen sum to the ProdIznosBezDDV sum, while txt_VkupnoPlat
            ' does not. For example, rows with ProdIznosBezDDV 100 and 50 and RabatDen 10 and 0
            ' give txt_Vkupno 160 and txt_VkupnoPlat 150.
            rpt.txt_Vkupno.Value = "=SUM(Fields.Mat_Isprat_Out_ProdIznosBezDDV) + Sum(Fields.Mat_Isprat_Out_RabatDen)"
            rpt.txt_VkupnoPlat.Value = "=SUM(Fields.Mat_Isprat_Out_ProdIznosBezDDV)"

        End If

        If Not Par_PrVrednost = 0 Then
            rpt.t_Plateno.Value = Par_PrVrednost.ToString("N2")
        Else
            rpt.t_Plateno.Visible = False
            rpt.t_J_Plateno.Visible = False
        End If
        ' Blanking comes after the Par_Deviza and price-option blocks, so a single space replaces
        ' whatever expressions they set. Moving it earlier would let those expressions come back.
        If Not Par_PrintCeniIsp = 0 Then
            rpt.p_gjithsejt.Visible = False
            rpt.t_cenaBezDDV.Value = " "
            rpt.t_CenaSo_DDV.Value = " "
            rpt.t_IznosSoDDV.Value = " "
            rpt.t_vredNaDDV.Value = " "
            rpt.txt_Vkupno.Value = " "
            rpt.txt_rabat_Vkupno.Value = " "
            rpt.txt_VkupnoPlat.Value = " "
        End If
        ' As in Print_IspratnicaBezPopust, this value is always printed with two decimals.
        rpt.t_ZaostanatDolgData.Value = Par_ZaostanatDolg.ToString("N2")

        Dim MKSQ_TextDDV As String
        MKSQ_TextDDV = ""
        ' The extra line follows the same Par_Clen32 rule as in Print_IspratnicaBezPopust.
        If Par_Clen32 = 1 Then
            If My.Settings.Prg_Print_Jazik = "MK" Then
                MKSQ_TextDDV = vbCrLf + "Сите Цени на Артиклите се прикажани без ДДВ."
            ElseIf My.Settings.Prg_Print_Jazik = "SQ" Then
                MKSQ_TextDDV = vbCrLf + "Të gjitha çmimet e artikujve jan PA TVSH"
            ElseIf My.Settings.Prg_Print_Jazik = "MKSQ" Then
                MKSQ_TextDDV = vbCrLf + "Сите Цени на Артиклите се прикажани без ДДВ.  /  Të gjitha çmimet e artikujve jan PA TVSH"
            End If
        End If

        ' No fallback text is set beforehand here, so an unmatched language keeps the bottom text
        ' from the report design.
        Select Case My.Settings.Prg_Print_Jazik
            Case "MK"
                rpt.t_J_TekstiPosht.Value = My.Settings.Prg_Print_Text_Ispratnica + MKSQ_TextDDV

            Case "SQ"
                rpt.t_J_TekstiPosht.Value = My.Settings.Prg_Print_Text_Ispratnica2 + MKSQ_TextDDV

            Case "MKSQ"
                rpt.t_J_TekstiPosht.Value = My.Settings.Prg_Print_Text_Ispratnica + vbCrLf + My.Settings.Prg_Print_Text_Ispratnica2 + MKSQ_TextDDV
        End Select

        Dim instanceReportSource2 As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource2.ReportDocument = rpt

        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        ReportViewer1.ReportSource = instanceReportSource2
        ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Previews Mat_EX_RPT_Finansisko_KasaPrimi. Its whole query comes from Par_RPT_SQL, which must
    ''' be complete SQL because no parameters are added.
    ''' </summary>
    Public Sub Print_KasaPrimi()
        Dim SQL_sqlCommand As String
        SQL_sqlCommand = Par_RPT_SQL

        Dim rpt As New Mat_EX_RPT_Finansisko_KasaPrimi

        rpt.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        rpt.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        rpt.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        rpt.RPT_SQL.SelectCommand = SQL_sqlCommand

        ' The header items are filled twice, once for the items without a suffix and once for
        ' those ending in 2, so both copies in the report carry the same Firma_* values.
        rpt.t_FEmriFirmes.Value = My.Settings.Firma_Emri
        rpt.t_FAdresa.Value = My.Settings.Firma_Adresa + "  " + My.Settings.Firma_AdresaBr + " * " + My.Settings.Firma_Mesto + " * " + My.Settings.Firma_Zip
        rpt.t_Femail.Value = My.Settings.Firma_Tel + " * " + My.Settings.Firma_email + " * " + My.Settings.Firma_web

        rpt.t_FDeponent.Value = My.Settings.Firma_Depo1
        rpt.txt_FEDB.Value = My.Settings.Firma_EDB

        ' LoadLogo throws if the logo file named after Firma_Emri is missing from
        ' AppStartup.
        rpt.PictureBox1.Value = LoadLogo()

        rpt.t_FEmriFirmes2.Value = My.Settings.Firma_Emri
        rpt.t_FAdresa2.Value = My.Settings.Firma_Adresa + "  " + My.Settings.Firma_AdresaBr + " * " + My.Settings.Firma_Mesto + " * " + My.Settings.Firma_Zip
        rpt.t_Femail2.Value = My.Settings.Firma_Tel + " * " + My.Settings.Firma_email + " * " + My.Settings.Firma_web

        rpt.t_FDeponent2.Value = My.Settings.Firma_Depo1
        rpt.txt_FEDB2.Value = My.Settings.Firma_EDB

        rpt.PictureBox2.Value = LoadLogo()

        ' When Par_BrDOk is above zero, both txt_KasaBr items are bound to a Kasabr column, so
        ' Par_RPT_SQL must return that column. Otherwise the designed values stay.
        If Par_BrDOk > 0 Then
            rpt.txt_KasaBr.Value = "= Fields.Kasabr"
            rpt.txt_KasaBr1.Value = "= Fields.Kasabr"
        End If

        Dim instanceReportSource2 As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource2.ReportDocument = rpt

        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        ReportViewer1.ReportSource = instanceReportSource2
        ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Previews Mat_EX_RPT_Finansisko_KasaIsplati in the same way as Print_KasaPrimi. It adds
    ''' Firma_Ziro1 to both header copies and has no Kasabr binding.
    ''' </summary>
    Public Sub Print_KasaIsplati()
        Dim SQL_sqlCommand As String
        SQL_sqlCommand = Par_RPT_SQL

        Dim rpt As New Mat_EX_RPT_Finansisko_KasaIsplati

        rpt.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        rpt.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        rpt.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        rpt.RPT_SQL.SelectCommand = SQL_sqlCommand

        rpt.t_FEmriFirmes.Value = My.Settings.Firma_Emri
        rpt.t_FAdresa.Value = My.Settings.Firma_Adresa + "  " + My.Settings.Firma_AdresaBr + " * " + My.Settings.Firma_Mesto + " * " + My.Settings.Firma_Zip
        rpt.t_Femail.Value = My.Settings.Firma_Tel + " * " + My.Settings.Firma_email + " * " + My.Settings.Firma_web
        rpt.t_fZiro.Value = My.Settings.Firma_Ziro1
        rpt.t_FDeponent.Value = My.Settings.Firma_Depo1
        rpt.txt_FEDB.Value = My.Settings.Firma_EDB

        ' LoadLogo throws if the logo file named after Firma_Emri is missing from
        ' AppStartup.
        rpt.PictureBox1.Value = LoadLogo()

        rpt.t_FEmriFirmes2.Value = My.Settings.Firma_Emri
        rpt.t_FAdresa2.Value = My.Settings.Firma_Adresa + "  " + My.Settings.Firma_AdresaBr + " * " + My.Settings.Firma_Mesto + " * " + My.Settings.Firma_Zip
        rpt.t_Femail2.Value = My.Settings.Firma_Tel + " * " + My.Settings.Firma_email + " * " + My.Settings.Firma_web
        rpt.t_fZiro2.Value = My.Settings.Firma_Ziro1
        rpt.t_FDeponent2.Value = My.Settings.Firma_Depo1
        rpt.txt_FEDB2.Value = My.Settings.Firma_EDB

        rpt.PictureBox2.Value = LoadLogo()

        ' The report is handed to the viewer the same way as in the other methods, so the query
        ' from Par_RPT_SQL only runs on RefreshReport.
        Dim instanceReportSource2 As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource2.ReportDocument = rpt

        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        ReportViewer1.ReportSource = instanceReportSource2
        ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        ReportViewer1.RefreshReport()
    End Sub

End Class
