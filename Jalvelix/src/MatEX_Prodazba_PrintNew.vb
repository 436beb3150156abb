' Builds Telerik report previews for sales documents on this form. Each public method creates a
' new report object, points its SQL data source at the MySQL database in My.Settings.DBConnStr,
' fills header, totals and language-dependent texts, then gives the report to ReportViewer1 in
' print-preview mode. Callers must set the Par_* properties before calling a print method, because
' every method reads them at call time and none resets them afterwards. Print_Faktura_Fiskalna
' builds its own parameterised query from Par_FID and Par_Pr1, while Faktura_PP30 and
' Faktura_PP30Blanco run the caller-built Par_RPT_SQL and take their VAT totals from
' MeriteDhenatSumat. Option Compare Text makes every string comparison here case-insensitive,
' including the Select Case on the print language and the document-type tests.
Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports Telerik.ReportViewer.WinForms
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports System.Drawing
Imports DunaComputers.Fiscal.Razvigorec.Regular
Imports System.Windows.Forms.AccessibleObject

Partial Public Class MatEX_Prodazba_Print
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Printed with format N2 in t_ZaostanatDolgData by all three methods. Because it is an Int32
    ''' it never carries decimals, so 1500 prints as 1,500.00, with separators taken from the
    ''' current culture.
    ''' </summary>
    Public Property Par_ZaostanatDolg() As Int32 ' Do pecatenje i namesten
    ''' <summary>
    ''' Only Print_Faktura_Fiskalna reads this property, and any nonzero value blanks the price,
    ''' amount and total items.
    ''' </summary>
    Public Property Par_PrintCeniIsp() As Int32 ' Do pecatenje i namesten
    ''' <summary>
    ''' Only the value 1 switches Print_Faktura_Fiskalna to the currency columns; any other value
    ''' hides them.
    ''' </summary>
    Public Property Par_Deviza() As Int32 ' Do pecatenje i namesten
    ''' <summary>
    ''' Zero hides the Clen32 text block in the PP30 reports. Any other value fills that block with
    ''' the computed 5% and 18% amounts.
    ''' </summary>
    Public Property Par_Clen32() As Int32 ' Do pecatenje i namesten
    ''' <summary>
    ''' Passed to the title and signer helpers, and compared with FK, ISP and FKMES to decide
    ''' whether the month and year items are shown.
    ''' </summary>
    Public Property Par_LlojDokumenti() As String ' Do pecatenje i namesten
    ''' <summary>
    ''' The complete SELECT text, which the PP30 reports run as it is. No parameters are added to
    ''' it, so it must already contain its own filter values.
    ''' </summary>
    Public Property Par_RPT_SQL() As String ' Do pecatenje i namesten
    Public Property Par_Pr1() As String ' Do pecatenje i namesten
    Public Property Par_FID() As String ' Do pecatenje i namesten

    ''' <summary>
    ''' Shows the Mat_EX_Print_Ispratnica report for the document selected by Par_FID and Par_Pr1.
    ''' The query does not run in this method: the data source only stores the SQL and its
    ''' parameters until RefreshReport processes the report.
    ''' </summary>
    Public Sub Print_Faktura_Fiskalna()

        ' The join Mat_Isprat_Out_Kupuvac_ID = Klient_ID drops item rows whose client row is
        ' missing. The scalar subqueries on ART, prg_user and komerc expect at most one matching
        ' row, and MySQL raises an error when one returns more. potpis is NULL when the user has
        ' no signature or no prg_user row. MySQL CONCAT also gives NULL for komercialist if any of
        ' its parts is NULL. Rows are sorted by Rbr, which sets the print order.
        Dim sqlIzvestaj As String = "SELECT " & _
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
                " Mat_Isprat_Out_ProdIznosSoDDV, " & _
                "Mat_Isprat_Out_PresmDDV, " & _
                "Mat_Isprat_Out_Usluga, " & _
                "Mat_Isprat_Out_DDVStapka, " & _
                "Mat_Isprat_Out_FID, " & _
                "Mat_Isprat_Out_User, " & _
                "Mat_Isprat_Out_DateTimeRec, " & _
                "Mat_Isprat_Out_Faktura, " & _
                "Mat_Isprat_Out_RokDena, " & _
                "Mat_Isprat_Out_DatumDO, " & _
                "Mat_Isprat_Out_Clen32, " & _
                "Mat_Isprat_Out_Opis, " & _
                "Mat_Isprat_Out_Opis_Art_Opis, " & _
                "Mat_Isprat_Out_GUI, " & _
                "Mat_Isprat_Out_PaketKol, " & _
                "Mat_Isprat_Out_Valuta, " & _
                "Mat_Isprat_Out_Kurs, " & _
                "Mat_Isprat_Out_Dev_Cena, " & _
                "Mat_Isprat_Out_Dev_Iznos, " & _
                "Mat_Isprat_Out_Kupuvac_Ime, " & _
                "Mat_Isprat_Out_Kupuvac_Adresa, " & _
                "Mat_Isprat_Out_Kupuvac_Mesto, " & _
                "(SELECT art.Art_ID FROM ART WHERE art.Art_NrIntern = Mat_Isprat_Out_Sifra) as Art_ID, " & _
                "Mat_Isprat_Out_Opis_Faktura, " & _
                "(SELECT art.Art_Foto FROM ART WHERE art.Art_NrIntern = Mat_Isprat_Out_Sifra) as ArtFoto, " & _
                "IF (ISNULL((SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_isprat_out.Mat_Isprat_Out_User )),(NULL),(SELECT	prg_user.User_Potpis FROM	prg_user WHERE prg_user.User_ID = mat_stavki_isprat_out.Mat_Isprat_Out_User	)) AS potpis, " & _
                "Mat_Isprat_Out_Col_Rok, " & _
                "Mat_Isprat_Out_Col_Serija, " & _
                "Klient_NrTatimor, " & _
                "   (SELECT CONCAT(Komerc_Emri, ' ', Komerc_Mbiemri,' - ', Komerc_Tel ) FROM komerc WHERE Komerc_ID = Mat_Isprat_Out_Komercialist) AS komercialist " & _
                " FROM mat_stavki_isprat_out, klient WHERE Mat_Isprat_Out_Kupuvac_ID = Klient_ID AND " & _
                " Mat_Isprat_Out_FID = @Par_FID AND " & _
                " Mat_Isprat_Out_ProdMesto = @Par_Pr1 " & _
                " ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_Rbr ASC ;"

        ' A new report instance is created on every call, so changes made here never carry over to
        ' the next preview.
        Dim ReportIspratnica As New Mat_EX_Print_Ispratnica
        ReportIspratnica.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        ReportIspratnica.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        ReportIspratnica.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        ReportIspratnica.RPT_SQL.SelectCommand = sqlIzvestaj
        ' The parameter names must match @Par_FID and @Par_Pr1 in the query text exactly. The
        ' values are bound rather than joined into the SQL string.
        ReportIspratnica.RPT_SQL.Parameters.Add("@Par_FID", DbType.String, Par_FID)
        ReportIspratnica.RPT_SQL.Parameters.Add("@Par_Pr1", DbType.String, Par_Pr1)

        ' A report expression that is evaluated for each row and joins the client place and
        ' Klient_NrTatimor with a space.
        ReportIspratnica.txt_KupVendiTel.Value = "= Fields.Mat_Isprat_Out_Kupuvac_Mesto + ' ' + Fields.Klient_NrTatimor"


        ' A language code other than MK or MKSQ leaves the title and footer text as designed in
        ' the report.
        Select Case My.Settings.Prg_Print_Jazik
            Case "MK"
                ReportIspratnica.t_J_NazivDok.Value = "Фактура/Фискална :"
                ReportIspratnica.t_text_Posht_fisk.Value = "За издадената Фактура е Издадена и Фискална"
            Case "MKSQ"
                ReportIspratnica.t_J_NazivDok.Value = Gjuhet_MKSQ._MKSQ_FakturaFiskalna
                ReportIspratnica.t_text_Posht_fisk.Value = "За издадената Фактура е Издадена и Фискална  Per Faturen e dhene eshte leshuar edhe Llogari Fiskale"
        End Select


        ' The currency branch points the amount column and its label to the currency fields. The
        ' other branch hides the currency panel and the j_ and t_ currency and rate items instead.
        If Par_Deviza = 1 Then
            ReportIspratnica.Panel_Deviza.Visible = True
            ReportIspratnica.t_IznosSoDDV.Value = "=Fields.Mat_Isprat_Out_Dev_Iznos"
            ReportIspratnica.t_J_IznosSoDDV.Value = "=Fields.Mat_Isprat_Out_Valuta"
        Else
            ReportIspratnica.Panel_Deviza.Visible = False

            ReportIspratnica.j_Valuta.Visible = False
            ReportIspratnica.j_kurs.Visible = False

            ReportIspratnica.t_Valutanolt.Visible = False
            ReportIspratnica.t_kursNolt.Visible = False
        End If


        ' This runs after the currency branch, so when both apply, the blank t_IznosSoDDV set here
        ' replaces the Dev_Iznos expression set above. A single space replaces each expression so
        ' the item prints empty.
        If Par_PrintCeniIsp <> 0 Then

            ReportIspratnica.p_gjithsejt.Visible = False


            ReportIspratnica.t_cenaBezDDV.Value = " "
            ReportIspratnica.t_CenaSo_DDV.Value = " "

            ReportIspratnica.t_IznosSoDDV.Value = " "

            ReportIspratnica.t_vredNaDDV.Value = " "

            ReportIspratnica.txt_Vkupno.Value = " "
            ReportIspratnica.txt_rabat_Vkupno.Value = " "
            ReportIspratnica.txt_VkupnoPlat.Value = " "

        End If

        ReportIspratnica.t_ZaostanatDolgData.Value = Par_ZaostanatDolg.ToString("N2")

        ' The two settings texts are joined with CRLF, which gives a two-line footer.
        ReportIspratnica.t_J_TekstiPosht.Value = My.Settings.Prg_Print_Text_Ispratnica & vbCrLf & My.Settings.Prg_Print_Text_Ispratnica2

        ' InstanceReportSource passes the report object already configured above to the viewer, so
        ' those changes are what gets rendered.
        Dim reportSourceIspratnica As New Telerik.Reporting.InstanceReportSource()

        reportSourceIspratnica.ReportDocument = ReportIspratnica
        ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        ReportViewer1.ReportSource = reportSourceIspratnica
        ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        ' RefreshReport starts report processing, and that is when the SQL is sent to the
        ' database.
        ReportViewer1.RefreshReport()

    End Sub


    ''' <summary>
    ''' Shows the Mat_EX_Print_Faktura_PP30 invoice. The item rows come from Par_RPT_SQL, but the
    ''' VAT summary is filled here from MeriteDhenatSumat by rate. Both must describe the same
    ''' document for the totals to match the rows.
    ''' </summary>
    Sub Faktura_PP30() 'Interni momentalen sto se vodi Edb-od 01-01-2010
        Dim _izr As String

        _izr = Par_RPT_SQL

        Dim ReportFaktura As New Mat_EX_Print_Faktura_PP30
        ReportFaktura.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        ReportFaktura.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        ReportFaktura.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        ReportFaktura.RPT_SQL.SelectCommand = _izr


        ' The title and the signer text depend only on Par_LlojDokumenti.
        ReportFaktura.t_J_NazivDok.Value = _kthe_Print_Titullin(Par_LlojDokumenti)
        ReportFaktura.t_J_Tekst_Potpisnik.Value = _kthe_Print_Potpisnikun(Par_LlojDokumenti)

        ' These are computed from each base at the nominal rate, separately from Prod_DDV5 and
        ' Prod_DDV18, and are used only in the Clen32 text. They stay 0 when Firma_EdbMK is not 1.
        Dim ddv18neto As Double = 0
        Dim ddv5neto As Double = 0

        ' When Firma_EdbMK is 1, rates 0, 5, 18 and 10 each get their own MeriteDhenatSumat call.
        ' Each rate's Prod_ fields are read right after its call, and the combined totals read all
        ' of them after the last call.
        If My.Settings.Firma_EdbMK = 1 Then
            MeriteDhenatSumat(Par_FID, 0)

            ReportFaktura.txt_Osn0.Value = Prod_VredBezDDV0.ToString("N2")

            ReportFaktura.txt_ddvOsn0.Value = (0).ToString("N2")
            ReportFaktura.txt_VkupnoDDV0levo.Value = Prod_VredBezDDV0.ToString("N2")

            MeriteDhenatSumat(Par_FID, 5)

            ReportFaktura.txt_Osn5.Value = Prod_VredBezDDV5.ToString("N2")
            ' Example: a 5% base of 2,000.00 gives ddv5neto = 2000 * 5 / 100 = 100.00.
            ddv5neto = Prod_VredBezDDV5 * 5 / 100


            ' The printed VAT is Prod_DDV5, not the ddv5neto computed above; the two are separate
            ' values.
            ReportFaktura.txt_ddvOsn5.Value = Prod_DDV5.ToString("N2")
            ReportFaktura.txt_VkupnoDDV5levo.Value = (Prod_VredBezDDV5 + Prod_DDV5).ToString("N2")

            ReportFaktura.txt_DDV5.Value = Prod_DDV5.ToString("N2")

            MeriteDhenatSumat(Par_FID, 18)


            ReportFaktura.txt_Osn18.Value = Prod_VredBezDDV18.ToString("N2")

            ddv18neto = Prod_VredBezDDV18 * 18 / 100

            ReportFaktura.txt_ddvOsn18.Value = Prod_DDV18.ToString("N2")
            ReportFaktura.txt_VkupnoDDV18levo.Value = (Prod_VredBezDDV18 + Prod_DDV18).ToString("N2")

            ReportFaktura.txt_DDV18.Value = Prod_DDV18.ToString("N2")

            MeriteDhenatSumat(Par_FID, 10)

            ReportFaktura.txt_Osn10.Value = Prod_VredBezDDV10.ToString("N2")

            ReportFaktura.txt_ddvOsn10.Value = Prod_DDV10.ToString("N2")
            ReportFaktura.txt_VkupnoDDV10levo.Value = (Prod_VredBezDDV10 + Prod_DDV10).ToString("N2")

            ReportFaktura.txt_DDV10.Value = Prod_DDV10.ToString("N2")

            ' Example: bases of 100 at 0%, 200 at 5%, 1000 at 18% and 0 at 10%, with VAT of 10 and
            ' 180, give txt_VkupOsn 1,300.00, txt_vkupOsnDDV 190.00 and a grand total of 1,490.00.
            ' The 0% bucket adds no VAT term.
            ReportFaktura.txt_VkupOsn.Value = (Prod_VredBezDDV18 + Prod_VredBezDDV5 + Prod_VredBezDDV10 + Prod_VredBezDDV0).ToString("N2")

            ReportFaktura.txt_vkupOsnDDV.Value = (Prod_DDV5 + Prod_DDV18 + Prod_DDV10).ToString("N2")
            ReportFaktura.txt_VkupnoVkupnoLevo.Value = (Prod_VredBezDDV18 + Prod_VredBezDDV5 + Prod_DDV5 + Prod_DDV18 + _
            Prod_DDV10 + Prod_VredBezDDV10 + Prod_VredBezDDV0).ToString("N2")

            ' This is the same sum as txt_VkupnoVkupnoLevo, but it goes through rumb before
            ' formatting, so any difference between the two fields comes only from rumb.
            ReportFaktura.txt_VkupnoPlat.Value = rumb(Prod_VredBezDDV18 + Prod_VredBezDDV5 + Prod_DDV5 + Prod_DDV18 + _
            Prod_DDV10 + Prod_VredBezDDV10 + Prod_VredBezDDV0).ToString("N2")
        Else

            ' Only the 0% sum is read in this branch, and it is printed in the 18% row with zero
            ' VAT. The 0%, 5% and 10% bases and the combined totals are not set here and keep the
            ' report's own values.
            MeriteDhenatSumat(Par_FID, 0)

            ReportFaktura.txt_Osn18.Value = Prod_VredBezDDV0.ToString("N2")

            ReportFaktura.txt_ddvOsn18.Value = (0).ToString("N2")
            ReportFaktura.txt_VkupnoDDV18levo.Value = Prod_VredBezDDV0.ToString("N2")

            ReportFaktura.txt_DDV18.Value = (0).ToString("N2")
            ReportFaktura.txt_DDV5.Value = (0).ToString("N2")
            ReportFaktura.txt_DDV10.Value = (0).ToString("N2")

            ReportFaktura.txt_VkupnoPlat.Value = rumb(Prod_VredBezDDV0).ToString("N2")
        End If

        ' If Prg_Print_Jazik is neither MK nor MKSQ, the Clen32 item keeps its report value and
        ' visibility.
        If Par_Clen32 = 0 Then
            ReportFaktura.t_J_Cen32.Value = " "
            ReportFaktura.t_J_Cen32.Visible = False
        Else
            Select Case My.Settings.Prg_Print_Jazik
                Case "MK"

                    ' The amounts come from ddv5neto and ddv18neto, so outside the EdbMK branch
                    ' both print as 0.00.
                    ReportFaktura.t_J_Cen32.Value = _
                        "Пренесување на даночна обврска по член 32-а точка (1) од ЗДДВ, а примателот на добрата и услугите е нов даночен должник во износ од: " & vbNewLine & _
                        " ДДВ 5%= " & ddv5neto.ToString("N2") & " и ДДВ 18%= " & ddv18neto.ToString("N2") & " ."
                Case "MKSQ"
                    ReportFaktura.t_J_Cen32.Value = _
                        "Пренесување на даночна обврска по член 32-а точка (1) од ЗДДВ, а примателот на добрата и услугите е нов даночен должник во износ од: " & vbNewLine & _
                        "Transferim i TVSH sipas nenit 32-a pika (1) te LTVSH, dhe shfrytëzuesi bëhet TVSH obligues në vlerë prej: " & vbNewLine & _
                        "   ДДВ/TVSH 5%= " & ddv5neto.ToString("N2") & "       ДДВ/TVSH 18%= " & ddv18neto.ToString("N2") & " ."
            End Select
        End If

        ReportFaktura.t_ZaostanatDolgData.Value = Par_ZaostanatDolg.ToString("N2")

        ' Only FKMES shows the month and year items; FK, ISP and every other value hide them.
        ' Because of Option Compare Text, fkmes also matches.
        If Par_LlojDokumenti = "FK" Then

            ReportFaktura.t_J_Mesec.Visible = False
            ReportFaktura.t_J_Godina.Visible = False
            ReportFaktura.t_MesecData.Visible = False
            ReportFaktura.t_GodinaData.Visible = False

        ElseIf Par_LlojDokumenti = "ISP" Then

            ReportFaktura.t_J_Mesec.Visible = False
            ReportFaktura.t_J_Godina.Visible = False
            ReportFaktura.t_MesecData.Visible = False
            ReportFaktura.t_GodinaData.Visible = False

        ElseIf Par_LlojDokumenti = "FKMES" Then
            ReportFaktura.t_J_Mesec.Visible = True
            ReportFaktura.t_J_Godina.Visible = True
            ReportFaktura.t_MesecData.Visible = True
            ReportFaktura.t_GodinaData.Visible = True
        Else
            ReportFaktura.t_J_Mesec.Visible = False
            ReportFaktura.t_J_Godina.Visible = False
            ReportFaktura.t_MesecData.Visible = False
            ReportFaktura.t_GodinaData.Visible = False
        End If


        ' Loading the logo throws if the logo file is missing, and this stops the preview. The file
        ' is read into memory, so it is not kept locked.
        ReportFaktura.PictureBox1.Value = LoadLogo()


        Dim reportSourceFaktura As New Telerik.Reporting.InstanceReportSource()
        reportSourceFaktura.ReportDocument = ReportFaktura
        ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        ReportViewer1.ReportSource = reportSourceFaktura
        ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' Runs the same steps as Faktura_PP30, but on the Mat_EX_Print_Faktura_PP30_Blanko layout. Any
    ''' change to the totals or the Clen32 logic in one of the two methods has to be repeated in the
    ''' other to keep both layouts consistent.
    ''' </summary>
    Public Sub Faktura_PP30Blanco() 'Interni momentalen sto se vodi Edb-od 01-01-2010
        Dim _izr As String

        _izr = Par_RPT_SQL

        Dim ReportFaktura As New Mat_EX_Print_Faktura_PP30_Blanko
        ReportFaktura.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        ReportFaktura.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        ReportFaktura.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        ReportFaktura.RPT_SQL.SelectCommand = _izr


        ReportFaktura.t_J_NazivDok.Value = _kthe_Print_Titullin(Par_LlojDokumenti)
        ReportFaktura.t_J_Tekst_Potpisnik.Value = _kthe_Print_Potpisnikun(Par_LlojDokumenti)

        Dim ddv5Neto As Double = 0
        Dim ddv18neto As Double = 0

        ' Uses the same sequence by rate as Faktura_PP30: each Prod_ field is read after the
        ' MeriteDhenatSumat call for its rate, and the totals read all of them after the last
        ' call.
        If My.Settings.Firma_EdbMK = 1 Then
            MeriteDhenatSumat(Par_FID, 0)
            ReportFaktura.txt_Osn0.Value = Prod_VredBezDDV0.ToString("N2")
            ReportFaktura.txt_ddvOsn0.Value = (0).ToString("N2")
            ReportFaktura.txt_VkupnoDDV0levo.Value = Prod_VredBezDDV0.ToString("N2")

            MeriteDhenatSumat(Par_FID, 5)
            ReportFaktura.txt_Osn5.Value = Prod_VredBezDDV5.ToString("N2")
            ddv5Neto = Prod_VredBezDDV5 * 5 / 100


            ReportFaktura.txt_ddvOsn5.Value = Prod_DDV5.ToString("N2")
            ReportFaktura.txt_VkupnoDDV5levo.Value = (Prod_VredBezDDV5 + Prod_DDV5).ToString("N2")
            ReportFaktura.txt_DDV5.Value = Prod_DDV5.ToString("N2")

            MeriteDhenatSumat(Par_FID, 18)


            ReportFaktura.txt_Osn18.Value = Prod_VredBezDDV18.ToString("N2")

            ddv18neto = Prod_VredBezDDV18 * 18 / 100

            ReportFaktura.txt_ddvOsn18.Value = Prod_DDV18.ToString("N2")
            ReportFaktura.txt_VkupnoDDV18levo.Value = (Prod_VredBezDDV18 + Prod_DDV18).ToString("N2")
            ReportFaktura.txt_DDV18.Value = Prod_DDV18.ToString("N2")

            MeriteDhenatSumat(Par_FID, 10)
            ReportFaktura.txt_Osn10.Value = Prod_VredBezDDV10.ToString("N2")
            ReportFaktura.txt_ddvOsn10.Value = Prod_DDV10.ToString("N2")
            ReportFaktura.txt_VkupnoDDV10levo.Value = (Prod_VredBezDDV10 + Prod_DDV10).ToString("N2")
            ReportFaktura.txt_DDV10.Value = Prod_DDV10.ToString("N2")
            ReportFaktura.txt_VkupOsn.Value = (Prod_VredBezDDV18 + Prod_VredBezDDV5 + Prod_VredBezDDV10 + Prod_VredBezDDV0).ToString("N2")
            ReportFaktura.txt_vkupOsnDDV.Value = (Prod_DDV5 + Prod_DDV18 + Prod_DDV10).ToString("N2")
            ReportFaktura.txt_VkupnoVkupnoLevo.Value = (Prod_VredBezDDV18 + Prod_VredBezDDV5 + Prod_DDV5 + Prod_DDV18 + _
            Prod_DDV10 + Prod_VredBezDDV10 + Prod_VredBezDDV0).ToString("N2")

            ReportFaktura.txt_VkupnoPlat.Value = rumb(Prod_VredBezDDV18 + Prod_VredBezDDV5 + Prod_DDV5 + Prod_DDV18 + _
            Prod_DDV10 + Prod_VredBezDDV10 + Prod_VredBezDDV0).ToString("N2")
        Else

            ' Outside the EdbMK branch, only the 0% sum is printed, in the 18% row. The other
            ' buckets and the combined totals keep their report values.
            MeriteDhenatSumat(Par_FID, 0)
            ReportFaktura.txt_Osn18.Value = Prod_VredBezDDV0.ToString("N2")
            ReportFaktura.txt_ddvOsn18.Value = (0).ToString("N2")
            ReportFaktura.txt_VkupnoDDV18levo.Value = Prod_VredBezDDV0.ToString("N2")
            ReportFaktura.txt_DDV18.Value = (0).ToString("N2")
            ReportFaktura.txt_DDV5.Value = (0).ToString("N2")
            ReportFaktura.txt_DDV10.Value = (0).ToString("N2")


            ReportFaktura.txt_VkupnoPlat.Value = rumb(Prod_VredBezDDV0).ToString("N2")

        End If

        ' As in Faktura_PP30, the 5% and 18% amounts come from the nominal-rate locals, which are
        ' 0 outside the EdbMK branch.
        If Par_Clen32 = 0 Then
            ReportFaktura.t_J_Cen32.Value = " "
            ReportFaktura.t_J_Cen32.Visible = False
        Else
            Select Case My.Settings.Prg_Print_Jazik
                Case "MK"

                    ReportFaktura.t_J_Cen32.Value = _
                        "Пренесување на даночна обврска по член 32-а точка (1) од ЗДДВ, а примателот на добрата и услугите е нов даночен должник во износ од: " & vbNewLine & _
                        " ДДВ 5%= " & ddv5Neto.ToString("N2") & " и ДДВ 18%= " & ddv18neto.ToString("N2") & " ."
                Case "MKSQ"
                    ReportFaktura.t_J_Cen32.Value = _
                        "Пренесување на даночна обврска по член 32-а точка (1) од ЗДДВ, а примателот на добрата и услугите е нов даночен должник во износ од: " & vbNewLine & _
                        "Transferim i TVSH sipas nenit 32-a pika (1) te LTVSH, dhe shfrytëzuesi bëhet TVSH obligues në vlerë prej: " & vbNewLine & _
                        "   ДДВ/TVSH 5%= " & ddv5Neto.ToString("N2") & "       ДДВ/TVSH 18%= " & ddv18neto.ToString("N2") & " ."
            End Select
        End If
        ReportFaktura.t_ZaostanatDolgData.Value = Par_ZaostanatDolg.ToString("N2")

        ' The month and year items appear only for FKMES.
        If Par_LlojDokumenti = "FK" Then

            ReportFaktura.t_J_Mesec.Visible = False
            ReportFaktura.t_J_Godina.Visible = False
            ReportFaktura.t_MesecData.Visible = False
            ReportFaktura.t_GodinaData.Visible = False

        ElseIf Par_LlojDokumenti = "ISP" Then

            ReportFaktura.t_J_Mesec.Visible = False
            ReportFaktura.t_J_Godina.Visible = False
            ReportFaktura.t_MesecData.Visible = False
            ReportFaktura.t_GodinaData.Visible = False

        ElseIf Par_LlojDokumenti = "FKMES" Then
            ReportFaktura.t_J_Mesec.Visible = True
            ReportFaktura.t_J_Godina.Visible = True
            ReportFaktura.t_MesecData.Visible = True
            ReportFaktura.t_GodinaData.Visible = True
        Else
            ReportFaktura.t_J_Mesec.Visible = False
            ReportFaktura.t_J_Godina.Visible = False
            ReportFaktura.t_MesecData.Visible = False
            ReportFaktura.t_GodinaData.Visible = False
        End If


        ReportFaktura.PictureBox1.Value = LoadLogo()


        Dim reportSource As New Telerik.Reporting.InstanceReportSource()
        reportSource.ReportDocument = ReportFaktura
        ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        ReportViewer1.ReportSource = reportSource
        ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        ' The query in Par_RPT_SQL runs when RefreshReport processes the report, not when
        ' SelectCommand is assigned.
        ReportViewer1.RefreshReport()


    End Sub


End Class
