' Builds an invoice print preview from the lines of one document. One of two SQL queries is
' chosen, bound to a Telerik report with the document identifier as its parameter, and the
' report's tax-rate summary boxes and legal notes are filled. Rows and fields that do not apply
' are then hidden, and the report is shown in the form's viewer. Print_Faktura takes no arguments
' and reads the form's Par_ properties, so those must be set before it is called. Option Compare
' Text makes every string comparison here case-insensitive, including the document-type checks,
' the language Select Case and the zero-VAT tests.
Option Compare Text

Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms
Imports MySql.Data.MySqlClient
Imports Telerik.Reporting.Processing

Partial Public Class MatEX_Prodazba_Print
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When set to 1, the "issued by" caption and value are hidden and the line-number column shows
    ''' a sale-point prefix with the article code instead; any other value leaves the report's
    ''' design as it is.
    ''' </summary>
    Public Property Par_MultiOE As Integer

    ''' <summary>
    ''' The steps run in this order: choose the query, configure the data source, set the captions,
    ''' fill the per-rate totals, build the article 32-a note, show or hide rows, set up the footer,
    ''' then hand the report to the viewer. The visibility tests near the end read text values
    ''' written earlier, so those assignments must come first.
    ''' </summary>
    Public Sub Print_Faktura()
        ' Declared but not used in this method; only the three rate-specific amounts below feed
        ' the article 32-a note.
        Dim ClenVrednost32 As Double
        Dim ClenVrednost32_18 As Double
        Dim ClenVrednost32_8 As Double
        Dim ClenVrednost32_5 As Double


        Dim SqlStr As String

        ' Setting 1 merges invoice lines by article code. For example, two lines of the same code
        ' with quantities 2 and 3 and amounts 100 and 150 print as one row with quantity 5 and
        ' amount 250. Columns that are not summed come from a row of the group.
        If My.Settings.Prg_Print_Grup_Art_Fakt = 1 Then

            SqlStr = " SELECT " & _
            " Mat_Stavki_Out_ID, Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Kupuvac, Mat_Stavki_Out_TipDok, Mat_Stavki_Out_Datum, Mat_Stavki_Out_Rok, Mat_Stavki_Out_DatumDO, Mat_Stavki_Out_BrDok, Mat_Stavki_Out_BrFakt, Mat_Stavki_Out_Clen32, Mat_Stavki_Out_Rbr, Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Naziv, Mat_Stavki_Out_EdMera, SUM(Mat_Stavki_Out_Kolicina) as Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_CenaBezDDV, Mat_Stavki_Out_CenaSoDDV, Mat_Stavki_Out_RabatPos, Mat_Stavki_Out_RabatDen, Mat_Stavki_Out_ProCenaBezDDV, Mat_Stavki_Out_ProCenaSoDDV, SUM(Mat_Stavki_Out_IznosBezDDV) as Mat_Stavki_Out_IznosBezDDV, SUM(Mat_Stavki_Out_IznosSoDDV) as Mat_Stavki_Out_IznosSoDDV, Mat_Stavki_Out_PresDDV, Mat_Stavki_Out_Usluga, " & _
            " Mat_Stavki_Out_DDVStapka, Mat_Stavki_Out_FID, Mat_Stavki_Out_User, Mat_Stavki_Out_DateTimeRec, Mat_Stavki_Out_BrKasa, Mat_Stavki_Out_Save, Mat_Stavki_Out_Storno, Mat_Stavki_Out_Nacin, Mat_Stavki_Out_DatumKasa, Mat_Stavki_Out_Kasa_CC, Mat_Stavki_Rest_Pershkrimi, Mat_Stavki_Rest_Gati, Mat_Stavki_Rest_GatiDateTime, Mat_Stavki_Rest_PorGati, Mat_Stavki_Rest_PorGatiDateTime, Mat_Stavki_IntMagacin, Mat_Stavki_Out_Opis, Mat_Stavki_Out_Dev_ArtEmri, Mat_Stavki_Out_Dev_Valuta, Mat_Stavki_Out_Dev_Kurs, Mat_Stavki_Out_Dev_Cena, SUM(Mat_Stavki_Out_Dev_Iznos) as Mat_Stavki_Out_Dev_Iznos, Mat_Stavki_Out_Klient_Emri, Mat_Stavki_Out_Klient_Adresa, Mat_Stavki_Out_Klient_Mesto, Mat_Stavki_Out_Dev_NetoKgr, Mat_Stavki_Out_Dev_BrutoKgr, " & _
            " Mat_Stavki_Out_Dev_NrPelet, Mat_Stavki_Out_Dev_Brtablica, Mat_Stavki_Out_Art_Opis, Mat_Stavki_Out_GUI, Mat_Stavki_Out_Plateno, Mat_Stavki_Out_Analitic, Mat_Stavki_Out_PaketKol, Mat_Stavki_Out_Kir_Firma, Mat_Stavki_Out_Kir_Adresa, Mat_Stavki_Out_Kir_Mesto, Mat_Stavki_Out_Firma_Ziro, Mat_Stavki_Out_Firma_Deponent, Mat_Stavki_Out_Firma_DeponentKir, Mat_Stavki_Out_Klient_Kir, Mat_Stavki_Out_Klient_Kir_Adresa, Mat_Stavki_Out_Klient_Kir_Mesto, Mat_Stavki_Out_PP30_CelDoznaka, Mat_Stavki_Out_PP30_Iznos, Mat_Stavki_Out_Potpisnik, Mat_Stavki_Out_Mesec, Mat_Stavki_Out_Godina," & _
            " Mat_Stavki_Out_KlientID, " & _
            " (select art.Art_ID from art where art.Art_NrIntern = Mat_Stavki_Out_Sifra) as Art_ID," & _
            " IF (ISNULL((SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_out.Mat_Stavki_Out_User )),(NULL),(SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_out.Mat_Stavki_Out_User	)) AS potpis," & _
            " mat_stavki_out.Mat_Stavki_Out_Opis_Faktura, " & _
            " SUM(Mat_Stavki_Out_Dev_Iznos) as Mat_Stavki_Out_Dev_Iznos, Mat_Stavki_Out_Valuta , Mat_Stavki_Out_Col_Serija, Mat_Stavki_Out_Col_Rok," & _
            " (SELECT CONCAT(komerc.Komerc_Emri, ' ', komerc.Komerc_Mbiemri, '- ' , komerc.Komerc_Tel) from komerc WHERE komerc.Komerc_ID = mat_stavki_out.Mat_Stavki_Out_Komercialist) as komercialist," & _
            " klient.Klient_NrTatimor,(SELECT klient_sub.KlientSub_Emri FROM klient_sub WHERE klient_sub.KlientSub_ID = mat_stavki_out.Mat_Stavki_Out_KlientSub) as KlientSubEmri " & _
            " FROM mat_stavki_out," & _
            " klient " & _
            " WHERE Mat_Stavki_Out_Kupuvac_ID = Klient_ID AND  mat_stavki_out.Mat_Stavki_Out_FID = @FID GROUP BY Mat_Stavki_Out_Sifra ORDER BY mat_stavki_out.Mat_Stavki_Out_Rbr ASC ; "
        Else
            ' Ungrouped variant: one report row per stored line, with the same columns and
            ' ordering as the grouped query.
            SqlStr = " SELECT " & _
            " Mat_Stavki_Out_ID, Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Kupuvac, Mat_Stavki_Out_TipDok, Mat_Stavki_Out_Datum, Mat_Stavki_Out_Rok, Mat_Stavki_Out_DatumDO, Mat_Stavki_Out_BrDok, Mat_Stavki_Out_BrFakt, Mat_Stavki_Out_Clen32, Mat_Stavki_Out_Rbr, Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Naziv, Mat_Stavki_Out_EdMera, Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_CenaBezDDV, Mat_Stavki_Out_CenaSoDDV, Mat_Stavki_Out_RabatPos, Mat_Stavki_Out_RabatDen, Mat_Stavki_Out_ProCenaBezDDV, Mat_Stavki_Out_ProCenaSoDDV, Mat_Stavki_Out_IznosBezDDV, Mat_Stavki_Out_IznosSoDDV, Mat_Stavki_Out_PresDDV, Mat_Stavki_Out_Usluga, " & _
            " Mat_Stavki_Out_DDVStapka, Mat_Stavki_Out_FID, Mat_Stavki_Out_User, Mat_Stavki_Out_DateTimeRec, Mat_Stavki_Out_BrKasa, Mat_Stavki_Out_Save, Mat_Stavki_Out_Storno, Mat_Stavki_Out_Nacin, Mat_Stavki_Out_DatumKasa, Mat_Stavki_Out_Kasa_CC, Mat_Stavki_Rest_Pershkrimi, Mat_Stavki_Rest_Gati, Mat_Stavki_Rest_GatiDateTime, Mat_Stavki_Rest_PorGati, Mat_Stavki_Rest_PorGatiDateTime, Mat_Stavki_IntMagacin, Mat_Stavki_Out_Opis, Mat_Stavki_Out_Dev_ArtEmri, Mat_Stavki_Out_Dev_Valuta, Mat_Stavki_Out_Dev_Kurs, Mat_Stavki_Out_Dev_Cena, Mat_Stavki_Out_Dev_Iznos, Mat_Stavki_Out_Klient_Emri, Mat_Stavki_Out_Klient_Adresa, Mat_Stavki_Out_Klient_Mesto, Mat_Stavki_Out_Dev_NetoKgr, Mat_Stavki_Out_Dev_BrutoKgr, " & _
            " Mat_Stavki_Out_Dev_NrPelet, Mat_Stavki_Out_Dev_Brtablica, Mat_Stavki_Out_Art_Opis, Mat_Stavki_Out_GUI, Mat_Stavki_Out_Plateno, Mat_Stavki_Out_Analitic, Mat_Stavki_Out_PaketKol, Mat_Stavki_Out_Kir_Firma, Mat_Stavki_Out_Kir_Adresa, Mat_Stavki_Out_Kir_Mesto, Mat_Stavki_Out_Firma_Ziro, Mat_Stavki_Out_Firma_Deponent, Mat_Stavki_Out_Firma_DeponentKir, Mat_Stavki_Out_Klient_Kir, Mat_Stavki_Out_Klient_Kir_Adresa, Mat_Stavki_Out_Klient_Kir_Mesto, Mat_Stavki_Out_PP30_CelDoznaka, Mat_Stavki_Out_PP30_Iznos, Mat_Stavki_Out_Potpisnik, Mat_Stavki_Out_Mesec, Mat_Stavki_Out_Godina," & _
            " Mat_Stavki_Out_KlientID, " & _
            " (select art.Art_ID from art where art.Art_NrIntern = Mat_Stavki_Out_Sifra) as Art_ID," & _
            " IF (ISNULL((SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_out.Mat_Stavki_Out_User )),(NULL),(SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_out.Mat_Stavki_Out_User	)) AS potpis," & _
            " mat_stavki_out.Mat_Stavki_Out_Opis_Faktura, " & _
            " Mat_Stavki_Out_Dev_Iznos, Mat_Stavki_Out_Valuta , Mat_Stavki_Out_Col_Serija, Mat_Stavki_Out_Col_Rok," & _
            " (SELECT CONCAT(komerc.Komerc_Emri, ' ', komerc.Komerc_Mbiemri, '- ' , komerc.Komerc_Tel) from komerc WHERE komerc.Komerc_ID = mat_stavki_out.Mat_Stavki_Out_Komercialist) as komercialist," & _
            " klient.Klient_NrTatimor,(SELECT klient_sub.KlientSub_Emri FROM klient_sub WHERE klient_sub.KlientSub_ID = mat_stavki_out.Mat_Stavki_Out_KlientSub) as KlientSubEmri " & _
            " FROM mat_stavki_out," & _
            " klient " & _
            " WHERE Mat_Stavki_Out_Kupuvac_ID = Klient_ID AND  mat_stavki_out.Mat_Stavki_Out_FID = @FID  ORDER BY mat_stavki_out.Mat_Stavki_Out_Rbr ASC ; "
        End If

        ' A new report instance is made on each call, so visibility and values set below do not
        ' carry over from an earlier print.
        Dim report1 = New Mat_EX_Print_Faktura()

        ' The provider name matches the MySQL client library imported above, and the connection
        ' string comes from application settings.
        report1.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        report1.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        ' The query is plain text, and its @FID placeholder is bound below to the form's document
        ' identifier as a string parameter.
        report1.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        report1.RPT_SQL.SelectCommand = SqlStr
        ' This is the only filter on invoice lines; both query variants also join to klient on the
        ' buyer identifier, so lines without a matching client row are left out.
        report1.RPT_SQL.Parameters.Add("@FID", System.Data.DbType.String, Par_FID)

        ' Title and signatory text are both derived from the document type; the signatory text is
        ' written to both the body box and the footer box.
        report1.t_J_NazivDok.Value = _kthe_Print_Titullin(Par_LlojDokumenti)

        report1.t_J_Tekst_Potpisnik.Value = _kthe_Print_Potpisnikun(Par_LlojDokumenti)
        report1.t_J_Tekst_Potpisnik_Footer.Value = _kthe_Print_Potpisnikun(Par_LlojDokumenti)
        ' The currency panel is shown only when Par_Deviza is exactly 1; any other value hides it.
        If Par_Deviza = 1 Then
            report1.Panel_Deviza.Visible = True
        Else
            report1.Panel_Deviza.Visible = False
        End If

        ' Reset to zero so the 32-a note reports 0.00 for any rate not computed below, as happens
        ' in the Else branch of the next If.
        ClenVrednost32_5 = 0.00
        ClenVrednost32_18 = 0.00
        ClenVrednost32_8 = 0.00
        ClenVrednost32 = 0.00

        ' With setting 1, every rate (0, 5, 8, 10, 18) gets its own summary row. The Prod_ values
        ' for a rate are read only after MeriteDhenatSumat is called with that rate.
        If My.Settings.Firma_EdbMK = 1 Then
            MeriteDhenatSumat(Par_FID, 0)
            report1.txt_Osn0.Value = Prod_VredBezDDV0.ToString("N2")
            ' The zero-rate row always shows 0.00 VAT, and its row total equals its base.
            report1.txt_ddvOsn0.Value = (0).ToString("N2")
            report1.txt_VkupnoDDV0levo.Value = Prod_VredBezDDV0.ToString("N2")

            MeriteDhenatSumat(Par_FID, 5)
            report1.txt_Osn5.Value = Prod_VredBezDDV5.ToString("N2")
            ' Computed from the base, not from Prod_DDV5; for example, a 5% base of 1,000.00 gives
            ' 50.00 for the note.
            ClenVrednost32_5 = Prod_VredBezDDV5 * 5 / 100
            report1.txt_ddvOsn5.Value = Prod_DDV5.ToString("N2")
            report1.txt_VkupnoDDV5levo.Value = (Prod_VredBezDDV5 + Prod_DDV5).ToString("N2")
            report1.txt_DDV5.Value = Prod_DDV5.ToString("N2")
            MeriteDhenatSumat(Par_FID, 8)
            report1.txt_Osn8.Value = Prod_VredBezDDV8.ToString("N2")
            ClenVrednost32_8 = Prod_VredBezDDV8 * 8 / 100
            report1.txt_ddvOsn8.Value = Prod_DDV8.ToString("N2")
            report1.txt_VkupnoDDV8levo.Value = (Prod_VredBezDDV8 + Prod_DDV8).ToString("N2")
            report1.txt_DDV8.Value = Prod_DDV8.ToString("N2")

            ' No article 32-a amount is computed for the 10% rate; the note below mentions only
            ' the 5% and 18% amounts.
            MeriteDhenatSumat(Par_FID, 10)
            report1.txt_Osn10.Value = Prod_VredBezDDV10.ToString("N2")
            report1.txt_ddvOsn10.Value = Prod_DDV10.ToString("N2")
            report1.txt_VkupnoDDV10levo.Value = (Prod_VredBezDDV10 + Prod_DDV10).ToString("N2")
            report1.txt_DDV10.Value = Prod_DDV10.ToString("N2")

            MeriteDhenatSumat(Par_FID, 18)
            report1.txt_Osn18.Value = Prod_VredBezDDV18.ToString("N2")
            ClenVrednost32_18 = Prod_VredBezDDV18 * 18 / 100
            report1.txt_ddvOsn18.Value = Prod_DDV18.ToString("N2")
            report1.txt_VkupnoDDV18levo.Value = (Prod_VredBezDDV18 + Prod_DDV18).ToString("N2")
            report1.txt_DDV18.Value = Prod_DDV18.ToString("N2")

            '''''''''''''' NETO VREDNOSTI                       '''''''''
            report1.txt_VkupOsn.Value = (Prod_VredBezDDV18 + Prod_VredBezDDV5 + Prod_VredBezDDV8 + Prod_VredBezDDV10 + Prod_VredBezDDV0).ToString("N2")
            ' The VAT total leaves out the zero rate, which carries no VAT.
            report1.txt_vkupOsnDDV.Value = (Prod_DDV5 + Prod_DDV18 + Prod_DDV8 + Prod_DDV10).ToString("N2")
            ' Grand total of all bases and VAT; for example, 18% base 1,000 with VAT 180, 5% base
            ' 200 with VAT 10, and zero-rate base 50 give 1,440.00.
            report1.txt_VkupnoVkupnoLevo.Value = (Prod_VredBezDDV18 + Prod_VredBezDDV8 + Prod_VredBezDDV5 + Prod_DDV5 + Prod_DDV8 + Prod_DDV18 + Prod_DDV10 + Prod_VredBezDDV10 + Prod_VredBezDDV0).ToString("N2")

            ' The same grand total is passed through NUmDec2 with the Firma_RumbDec setting before
            ' formatting, so this box can differ from txt_VkupnoVkupnoLevo.
            report1.txt_VkupnoPlat.Value = NUmDec2(Prod_VredBezDDV18 + Prod_VredBezDDV8 + Prod_VredBezDDV5 + Prod_DDV5 + Prod_DDV8 + Prod_DDV18 + Prod_DDV10 + Prod_VredBezDDV10 + Prod_VredBezDDV0, My.Settings.Firma_RumbDec).ToString("N2")
        Else
            ' Here the zero-rate base is written into the 18% row with zero VAT, and the check
            ' further down leaves that row shown.
            MeriteDhenatSumat(Par_FID, 0)

            ' Only the zero-rate call is made in this branch, so the 5%, 8%, 10% and 18% Prod_
            ' values are not read. The 32-a amounts stay at 0.00.
            report1.txt_Osn18.Value = Prod_VredBezDDV0.ToString("N2")
            report1.txt_ddvOsn18.Value = (0).ToString("N2")
            report1.txt_VkupnoDDV18levo.Value = Prod_VredBezDDV0.ToString("N2")
            report1.txt_DDV18.Value = (0).ToString("N2")

            ' Setting these to zero makes the checks below hide the 5%, 8% and 10% rows.
            report1.txt_DDV5.Value = (0).ToString("N2")
            report1.txt_DDV8.Value = (0).ToString("N2")
            report1.txt_DDV10.Value = (0).ToString("N2")

            ' In this branch the payable amount is the zero-rate base alone.
            report1.txt_VkupnoPlat.Value = NUmDec2(Prod_VredBezDDV0, My.Settings.Firma_RumbDec).ToString("N2")
        End If

        ' A value of 0 blanks and hides only the body note. The footer copy is not touched here
        ' and keeps its design value.
        If Par_Clen32 = 0 Then
            report1.t_J_Cen32.Value = " "
            report1.t_J_Cen32.Visible = False
        Else
            ' The language setting picks the note text for both the body and the footer box.
            ' Because of Option Compare Text, "mk" matches "MK" as well.
            Select Case My.Settings.Prg_Print_Jazik
                Case "MK"
                    report1.t_J_Cen32.Value = "Пренесување на даночна обврска по член 32-а точка (1) од ЗДДВ, а примателот на добрата и услугите е нов даночен должник во износ од: " & vbNewLine & _
                                  " ДДВ 5%= " & ClenVrednost32_5.ToString("N2") & " и ДДВ 18%= " & ClenVrednost32_18.ToString("N2") & " ."

                    report1.t_J_Cen32_Footer.Value = "Пренесување на даночна обврска по член 32-а точка (1) од ЗДДВ, а примателот на добрата и услугите е нов даночен должник во износ од: " & vbNewLine & _
                                  " ДДВ 5%= " & ClenVrednost32_5.ToString("N2") & " и ДДВ 18%= " & ClenVrednost32_18.ToString("N2") & " ."

                Case "SQ"
                    report1.t_J_Cen32.Value = "Пренесување на даночна обврска по член 32-а точка (1) од ЗДДВ, а примателот на добрата и услугите е нов даночен должник во износ од: " & vbNewLine & _
                                    " ДДВ 5%= " & ClenVrednost32_5.ToString("N2") & " и ДДВ 18%= " & ClenVrednost32_18.ToString("N2") & " ."
                    report1.t_J_Cen32_Footer.Value = "Пренесување на даночна обврска по член 32-а точка (1) од ЗДДВ, а примателот на добрата и услугите е нов даночен должник во износ од: " & vbNewLine & _
                              " ДДВ 5%= " & ClenVrednost32_5.ToString("N2") & " и ДДВ 18%= " & ClenVrednost32_18.ToString("N2") & " ."

                ' The bilingual case joins the two language lines and a labelled amount line,
                ' separated by new lines.
                Case "MKSQ"
                    report1.t_J_Cen32.Value = "Пренесување на даночна обврска по член 32-а точка (1) од ЗДДВ, а примателот на добрата и услугите е нов даночен должник во износ од: " & vbNewLine & _
                                "Transferim i TVSH sipas nenit 32-a pika (1) te LTVSH, dhe shfrytëzuesi bëhet TVSH obligues në vlerë prej: " & vbNewLine & _
                                    "    ДДВ/TVSH 5%= " & ClenVrednost32_5.ToString("N2") & "       ДДВ/TVSH 18%= " & ClenVrednost32_18.ToString("N2") & " ."

                    report1.t_J_Cen32_Footer.Value = "Пренесување на даночна обврска по член 32-а точка (1) од ЗДДВ, а примателот на добрата и услугите е нов даночен должник во износ од: " & vbNewLine & _
                                "Transferim i TVSH sipas nenit 32-a pika (1) te LTVSH, dhe shfrytëzuesi bëhet TVSH obligues në vlerë prej: " & vbNewLine & _
                                    "    ДДВ/TVSH 5%= " & ClenVrednost32_5.ToString("N2") & "       ДДВ/TVSH 18%= " & ClenVrednost32_18.ToString("N2") & " ."

                ' An unmatched language code sets neither note box, so both keep their design
                ' values.
                Case Else
            End Select

        End If
        ' The outstanding-debt value is always written, formatted with two decimals in the current
        ' culture.
        report1.t_ZaostanatDolgData.Value = Par_ZaostanatDolg.ToString("N2")

        ' Month and year fields are shown only for "FKMES". "FK", "ISP" and every other type hide
        ' them, so those first two branches behave exactly like Else.
        If Par_LlojDokumenti = "FK" Then
            report1.t_J_Mesec.Visible = False
            report1.t_J_Godina.Visible = False

            report1.t_MesecData.Visible = False
            report1.t_GodinaData.Visible = False

        ElseIf Par_LlojDokumenti = "ISP" Then
            report1.t_J_Mesec.Visible = False
            report1.t_J_Godina.Visible = False

            report1.t_MesecData.Visible = False
            report1.t_GodinaData.Visible = False

        ElseIf Par_LlojDokumenti = "FKMES" Then
            report1.t_J_Mesec.Visible = True
            report1.t_J_Godina.Visible = True

            report1.t_MesecData.Visible = True
            report1.t_GodinaData.Visible = True
        Else
            report1.t_J_Mesec.Visible = False
            report1.t_J_Godina.Visible = False

            report1.t_MesecData.Visible = False
            report1.t_GodinaData.Visible = False

        End If

        If Par_MultiOE = 1 Then
            report1.t_J_IzdadenoOd.Visible = False
            report1.t_izdadenoOd.Visible = False

            ' Telerik expression evaluated per row: the first three characters of the sale-point
            ' field, a space, then the article code.
            report1.txt_rbrShifra.Value = "=SUBSTR(Fields.Mat_Stavki_Out_ProdMesto,0,3) + ' ' + Fields.Mat_Stavki_Out_Sifra"
        End If

        ' A row is hidden when its VAT text equals zero formatted with N2 in the current culture,
        ' as above. The check uses the VAT amount, so a rate whose VAT prints as zero is hidden
        ' even if its base does not.
        If report1.txt_DDV5.Value = 0.ToString("N2") Then
            report1.txt_DDV5.Visible = False
            report1.t_J_Down_DDV5.Visible = False
            report1.TextBox85.Visible = False
            report1.txt_Osn5.Visible = False
            report1.txt_ddvOsn5.Visible = False
            report1.txt_VkupnoDDV5levo.Visible = False
        End If

        ' Same test for the 8% row. The Else branch above wrote zero here, so this row is always
        ' hidden in that branch.
        If report1.txt_DDV8.Value = 0.ToString("N2") Then
            report1.txt_DDV8.Visible = False
            report1.t_J_Down_DDV8.Visible = False
            report1.TextBox9.Visible = False
            report1.txt_Osn8.Visible = False
            report1.txt_ddvOsn8.Visible = False
            report1.txt_VkupnoDDV8levo.Visible = False
        End If

        ' Same test for the 10% row, which is likewise always hidden in the Else branch above.
        If report1.txt_DDV10.Value = 0.ToString("N2") Then
            report1.txt_DDV10.Visible = False
            report1.t_J_Down_DDV10.Visible = False
            report1.TextBox10.Visible = False
            report1.txt_Osn10.Visible = False
            report1.txt_ddvOsn10.Visible = False
            report1.txt_VkupnoDDV10levo.Visible = False
        End If

        ' The 18% test applies only with setting 1. In the other branch this row carries the
        ' zero-rate base with zero VAT, and skipping the test keeps it visible.
        If My.Settings.Firma_EdbMK = 1 AndAlso report1.txt_DDV18.Value = 0.ToString("N2") Then
            report1.txt_DDV18.Visible = False
            report1.t_J_Down_DDV18.Visible = False
            report1.TextBox86.Visible = False
            report1.txt_Osn18.Visible = False
            report1.txt_ddvOsn18.Visible = False
            report1.txt_VkupnoDDV18levo.Visible = False
        End If

        If My.Settings.Firma_EdbMK = 1 Then

            ' The zero-rate row shows only when its base is above zero, so a base of zero or a
            ' negative one hides it. Without setting 1 it is always hidden, because its amount
            ' then appears in the 18% row.
            If Prod_VredBezDDV0 > 0 Then
                report1.TextBox8.Visible = True
                report1.txt_Osn0.Visible = True
                report1.txt_ddvOsn0.Visible = True
                report1.txt_VkupnoDDV0levo.Visible = True
            Else
                report1.TextBox8.Visible = False
                report1.txt_Osn0.Visible = False
                report1.txt_ddvOsn0.Visible = False
                report1.txt_VkupnoDDV0levo.Visible = False
            End If
        Else
            report1.TextBox8.Visible = False
            report1.txt_Osn0.Visible = False
            report1.txt_ddvOsn0.Visible = False
            report1.txt_VkupnoDDV0levo.Visible = False
        End If

        ' Setting 1 collapses the report footer to zero height, hides its panel, and prints the
        ' page footer on the first page too. Otherwise the footer panel is hidden and the page
        ' footer is collapsed and hidden.
        If My.Settings.Prg_Print_Footer = 1 Then
            report1.ReportFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(0, Telerik.Reporting.Drawing.UnitType.Cm)
            report1.Panel_report_Footer.Visible = False
            report1.PageFooterSection1.PrintOnFirstPage = True
        Else
            report1.Footer_Panel.Visible = False
            report1.PageFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(0, Telerik.Reporting.Drawing.UnitType.Cm)
            report1.PageFooterSection1.Visible = False
        End If
        ' Wraps the configured report object for the viewer. The data source query runs when the
        ' viewer processes the report, not at this point.
        Dim instanceReportSource1 = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource1.ReportDocument = report1

        ' Brought to the front and made visible so the viewer is not covered by other controls on
        ' the form.
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource1
        ' Print preview mode shows page layout as it will print. RefreshReport must come last,
        ' after the source and mode are set, for the viewer to render with them.
        Me.ReportViewer1.ViewMode = ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()

    End Sub

End Class
