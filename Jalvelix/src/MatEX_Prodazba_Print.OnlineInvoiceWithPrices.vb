' Builds and previews a priced invoice report for one document, identified by Par_FID, from the
' outgoing-items table. The method loads a MySQL query into the report's Telerik SQL data source.
' It fills the VAT summary from the Prod_VredBezDDV* and Prod_DDV* fields that MeriteDhenatSumat
' leaves for each rate. It then decides which rows, panels and captions show from the Par_* values
' and My.Settings. Summary texts must be written before the row-hiding checks, because those
' checks read back the text already in the boxes. Text comparison mode makes the string tests
' here, such as the document type, language and Par_OE prefix, case-insensitive.
Option Compare Text

Partial Public Class MatEX_Prodazba_Print
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Reads Par_FID, Par_LlojDokumenti, Par_OE, Par_Deviza, Par_Clen32, Par_MultiOE and
    ''' Par_ZaostanatDolg but assigns none of them, so they must be set before the call.
    ''' </summary>
    Public Sub Print_OnLine_Me_Cmime()
        ' Items are inner-joined to njesia_pune through the buyer account. An item whose
        ' Mat_Stavki_Out_Kupuvac matches no NjesiaPune_Konto drops out, and a konto shared by two
        ' units repeats every item. Client name, address and place are aliased to the
        ' Mat_Stavki_Out_Klient_* names. Art_ID, potpis and komercialist come from per-row scalar
        ' subqueries.
        Dim SQLstring As String = " SELECT  Mat_Stavki_Out_ID, Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Kupuvac, Mat_Stavki_Out_TipDok, Mat_Stavki_Out_Datum," &
                            " Mat_Stavki_Out_Rok, Mat_Stavki_Out_DatumDO, Mat_Stavki_Out_BrDok," &
                            " Mat_Stavki_Out_BrFakt, Mat_Stavki_Out_Clen32, Mat_Stavki_Out_Rbr, Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Naziv, Mat_Stavki_Out_EdMera," &
                            " Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_CenaBezDDV, Mat_Stavki_Out_CenaSoDDV, Mat_Stavki_Out_RabatPos, Mat_Stavki_Out_RabatDen," &
                            " Mat_Stavki_Out_ProCenaBezDDV, Mat_Stavki_Out_ProCenaSoDDV, Mat_Stavki_Out_IznosBezDDV, Mat_Stavki_Out_IznosSoDDV," &
                            " Mat_Stavki_Out_PresDDV, Mat_Stavki_Out_Usluga, " &
                            " Mat_Stavki_Out_DDVStapka, Mat_Stavki_Out_FID, Mat_Stavki_Out_User, Mat_Stavki_Out_DateTimeRec, Mat_Stavki_Out_BrKasa, Mat_Stavki_Out_Save," &
                            " Mat_Stavki_Out_Storno, Mat_Stavki_Out_Nacin, Mat_Stavki_Out_DatumKasa, Mat_Stavki_Out_Kasa_CC, Mat_Stavki_Rest_Pershkrimi, Mat_Stavki_Rest_Gati, Mat_Stavki_Rest_GatiDateTime," &
                            " Mat_Stavki_Rest_PorGati, Mat_Stavki_Rest_PorGatiDateTime, Mat_Stavki_IntMagacin, Mat_Stavki_Out_Opis, Mat_Stavki_Out_Dev_ArtEmri," &
                            " Mat_Stavki_Out_Dev_Valuta, Mat_Stavki_Out_Dev_Kurs, Mat_Stavki_Out_Dev_Cena, Mat_Stavki_Out_Dev_Iznos," &
                            " Mat_Stavki_Out_Dev_NetoKgr, Mat_Stavki_Out_Dev_BrutoKgr, " &
                            " Mat_Stavki_Out_Dev_NrPelet, Mat_Stavki_Out_Dev_Brtablica, Mat_Stavki_Out_Art_Opis, Mat_Stavki_Out_GUI," &
                            " Mat_Stavki_Out_Plateno, Mat_Stavki_Out_Analitic, Mat_Stavki_Out_PaketKol, Mat_Stavki_Out_Kir_Firma, Mat_Stavki_Out_Kir_Adresa, Mat_Stavki_Out_Kir_Mesto," &
                            " Mat_Stavki_Out_Firma_Ziro, Mat_Stavki_Out_Firma_Deponent, Mat_Stavki_Out_Firma_DeponentKir, Mat_Stavki_Out_Klient_Kir, Mat_Stavki_Out_Klient_Kir_Adresa, Mat_Stavki_Out_Klient_Kir_Mesto," &
                            " Mat_Stavki_Out_PP30_CelDoznaka, Mat_Stavki_Out_PP30_Iznos, Mat_Stavki_Out_Potpisnik, Mat_Stavki_Out_Mesec, Mat_Stavki_Out_Godina, Mat_Stavki_Out_KlientID, " &
                            " (select art.Art_ID from art where art.Art_NrIntern = Mat_Stavki_Out_Sifra) as Art_ID," &
                            " IF (ISNULL((SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_out.Mat_Stavki_Out_User )),(NULL),(SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_out.Mat_Stavki_Out_User	)) AS potpis," &
                            " mat_stavki_out.Mat_Stavki_Out_Opis_Faktura, " &
                            " Mat_Stavki_Out_Dev_Iznos," &
                            " Mat_Stavki_Out_Valuta , Mat_Stavki_Out_Col_Serija, Mat_Stavki_Out_Col_Rok," &
                            " (SELECT CONCAT(komerc.Komerc_Emri, ' ', komerc.Komerc_Mbiemri, '- ' , komerc.Komerc_Tel) from komerc WHERE komerc.Komerc_ID = mat_stavki_out.Mat_Stavki_Out_Komercialist) as komercialist," &
                            " NjesiaPune_Emri as Mat_Stavki_Out_Klient_Emri, NjesiaPune_Adresa as Mat_Stavki_Out_Klient_Adresa, NjesiaPune_Vendi as Mat_Stavki_Out_Klient_Mesto " &
                            " FROM mat_stavki_out, njesia_pune WHERE" &
                            " NjesiaPune_Konto = Mat_Stavki_Out_Kupuvac AND  mat_stavki_out.Mat_Stavki_Out_FID = @FID; "


        ' The query only runs when the viewer refreshes at the end, so every report setting below
        ' is applied before any data is read.
        Dim ReportA As New Mat_EX_Print_Faktura
        ReportA.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        ReportA.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        ReportA.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        ReportA.RPT_SQL.SelectCommand = SQLstring
        ' Par_FID is bound as a string parameter to the @FID placeholder in the WHERE clause
        ' rather than concatenated into the text.
        ReportA.RPT_SQL.Parameters.Add(New Telerik.Reporting.SqlDataSourceParameter("@FID", System.Data.DbType.String, Par_FID))


        ' Title and signer caption are chosen from the document type; the signer caption is hidden
        ' further down in every case.
        ReportA.t_J_NazivDok.Value = _kthe_Print_Titullin(Par_LlojDokumenti)
        ReportA.t_J_Tekst_Potpisnik.Value = _kthe_Print_Potpisnikun(Par_LlojDokumenti)

        ReportA.txt_KupVendiTel.Value = ""


        ' The foreign-currency panel shows only when Par_Deviza is exactly 1; any other value
        ' hides it.
        If Par_Deviza = 1 Then
            ReportA.Panel_Deviza.Visible = True
        Else
            ReportA.Panel_Deviza.Visible = False
        End If



        ' Article 32 amounts are the VAT at the nominal rate on the base, computed here rather
        ' than taken from Prod_DDV5 or Prod_DDV18. They stay 0 unless Firma_EdbMK is 1.
        Dim Osn32_5 As Double = 0
        Dim Osn32_18 As Double = 0


        ReportA.P_ddvkalk.Visible = True 'POVEKEKRATNA STOPKA

        If My.Settings.Firma_EdbMK = 1 Then

            ' Each MeriteDhenatSumat call with a rate is followed by reads of that rate's Prod_*
            ' fields, so each group must stay right after its own call. The zero rate has no VAT,
            ' so its VAT box is a literal 0.
            MeriteDhenatSumat(Par_FID, 0)
            ReportA.txt_Osn0.Value = Prod_VredBezDDV0.ToString("N2")
            ReportA.txt_ddvOsn0.Value = (0).ToString("N2")
            ReportA.txt_VkupnoDDV0levo.Value = Prod_VredBezDDV0.ToString("N2")

            MeriteDhenatSumat(Par_FID, 5)
            ReportA.txt_Osn5.Value = Prod_VredBezDDV5.ToString("N2")
            Osn32_5 = Prod_VredBezDDV5 * 5 / 100
            ReportA.txt_ddvOsn5.Value = Prod_DDV5.ToString("N2")
            ReportA.txt_VkupnoDDV5levo.Value = (Prod_VredBezDDV5 + Prod_DDV5).ToString("N2")
            ReportA.txt_DDV5.Value = Prod_DDV5.ToString("N2")

            MeriteDhenatSumat(Par_FID, 8)
            ReportA.txt_Osn8.Value = Prod_VredBezDDV8.ToString("N2")
            ReportA.txt_ddvOsn8.Value = Prod_DDV8.ToString("N2")
            ReportA.txt_VkupnoDDV8levo.Value = (Prod_VredBezDDV8 + Prod_DDV8).ToString("N2")
            ReportA.txt_DDV8.Value = Prod_DDV8.ToString("N2")

            MeriteDhenatSumat(Par_FID, 10)
            ReportA.txt_Osn10.Value = Prod_VredBezDDV10.ToString("N2")
            ReportA.txt_ddvOsn10.Value = Prod_DDV10.ToString("N2")
            ReportA.txt_VkupnoDDV10levo.Value = (Prod_VredBezDDV10 + Prod_DDV10).ToString("N2")
            ReportA.txt_DDV10.Value = Prod_DDV10.ToString("N2")

            MeriteDhenatSumat(Par_FID, 18)
            ReportA.txt_Osn18.Value = Prod_VredBezDDV18.ToString("N2")
            ' Example: a base of 100.00 at 18 gives Osn32_18 = 100 * 18 / 100 = 18.00, which
            ' appears in the Article 32 text.
            Osn32_18 = Prod_VredBezDDV18 * 18 / 100
            ReportA.txt_ddvOsn18.Value = Prod_DDV18.ToString("N2")
            ReportA.txt_VkupnoDDV18levo.Value = (Prod_VredBezDDV18 + Prod_DDV18).ToString("N2")
            ReportA.txt_DDV18.Value = Prod_DDV18.ToString("N2")

            ' Totals: the base sums all five rates, VAT sums the four nonzero rates, and the gross
            ' line adds both.
            ReportA.txt_VkupOsn.Value = (Prod_VredBezDDV18 + Prod_VredBezDDV5 + Prod_VredBezDDV8 + Prod_VredBezDDV10 + Prod_VredBezDDV0).ToString("N2")

            ReportA.txt_vkupOsnDDV.Value = (Prod_DDV5 + Prod_DDV18 + Prod_DDV8 + Prod_DDV10).ToString("N2")

            ReportA.txt_VkupnoVkupnoLevo.Value = (Prod_VredBezDDV18 + Prod_VredBezDDV8 + Prod_VredBezDDV5 + Prod_DDV5 + Prod_DDV8 + Prod_DDV18 + Prod_DDV10 + Prod_VredBezDDV10 + Prod_VredBezDDV0).ToString("N2")

            ' The payable total is passed through NumDec2 with Firma_RumbDec before the
            ' two-decimal formatting, unlike the gross line above.
            ReportA.txt_VkupnoPlat.Value = NumDec2(Prod_VredBezDDV18 + Prod_VredBezDDV8 + Prod_VredBezDDV5 + Prod_DDV5 + Prod_DDV8 + Prod_DDV18 + Prod_DDV10 + Prod_VredBezDDV10 + Prod_VredBezDDV0, My.Settings.Firma_RumbDec).ToString("N2")

        Else

            ' The whole invoice goes into the 18% slots as a 0% base, and the row check below
            ' leaves that row shown.
            MeriteDhenatSumat(Par_FID, 0)
            ReportA.txt_Osn18.Value = Prod_VredBezDDV0.ToString("N2")
            ReportA.txt_ddvOsn18.Value = (0).ToString("N2")
            ReportA.txt_VkupnoDDV18levo.Value = Prod_VredBezDDV0.ToString("N2")
            ReportA.txt_DDV18.Value = (0).ToString("N2")

            ' Setting the 5, 8 and 10 VAT boxes to zero text makes the row checks below hide those
            ' rows.
            ReportA.txt_DDV5.Value = (0).ToString("N2")
            ReportA.txt_DDV8.Value = (0).ToString("N2")
            ReportA.txt_DDV10.Value = (0).ToString("N2")

            ' Payable total here is the zero-rate base alone, passed through NumDec2 with
            ' Firma_RumbDec.
            ReportA.txt_VkupnoPlat.Value = NumDec2(Prod_VredBezDDV0, My.Settings.Firma_RumbDec).ToString("N2")

        End If


        '************************************* Clen 32 MAT SQL
        If Par_Clen32 = 0 Then
            ' Without an Article 32 transfer, the box is blanked and hidden.
            ReportA.t_J_Cen32.Value = " "
            ReportA.t_J_Cen32.Visible = False
        Else
            ' Only the MK and MKSQ language settings set the Article 32 text. Any other value
            ' leaves the box visible without setting its text here.
            Select Case My.Settings.Prg_Print_Jazik

                Case "MK"
                    ReportA.t_J_Cen32.Value = "Пренесување на даночна обврска по член 32-а точка (1) од ЗДДВ, а примателот на добрата и услугите е нов даночен должник во износ од: " & vbCrLf & " ДДВ 5%= " & Osn32_5.ToString("N2") & " и ДДВ 18%= " & Osn32_18.ToString("N2") & " ."

                Case "MKSQ"
                    ReportA.t_J_Cen32.Value = "Пренесување на даночна обврска по член 32-а точка (1) од ЗДДВ, а примателот на добрата и услугите е нов даночен должник во износ од: " & vbCrLf & "Transferim i TVSH sipas nenit 32-a pika (1) te LTVSH, dhe shfrytëzuesi bëhet TVSH obligues në vlerë prej: " & vbCrLf & "    ДДВ/TVSH 5%= " & Osn32_5.ToString("N2") & "       ДДВ/TVSH 18%= " & Osn32_18.ToString("N2") & " ."

            End Select
        End If

        ' Outstanding debt is printed with two decimals whatever the document type.
        ReportA.t_ZaostanatDolgData.Value = Par_ZaostanatDolg.ToString("N2")

        '*** MESECEN NACIN NA PLAKANJE

        If Par_LlojDokumenti = "FK" Then

            ReportA.t_J_Mesec.Visible = False
            ReportA.t_J_Godina.Visible = False
            ReportA.t_MesecData.Visible = False
            ReportA.t_GodinaData.Visible = False

        ElseIf Par_LlojDokumenti = "ISP" Then

            ReportA.t_J_Mesec.Visible = False
            ReportA.t_J_Godina.Visible = False
            ReportA.t_MesecData.Visible = False
            ReportA.t_GodinaData.Visible = False


        ElseIf Par_LlojDokumenti = "FKMES" Then
            ' Only FKMES shows the month and year captions and values. FK, ISP, PRENOS and any
            ' other type hide all four.
            ReportA.t_J_Mesec.Visible = True
            ReportA.t_J_Godina.Visible = True
            ReportA.t_MesecData.Visible = True
            ReportA.t_GodinaData.Visible = True


        ElseIf Par_LlojDokumenti = "PRENOS" Then

            ReportA.t_J_Mesec.Visible = False
            ReportA.t_J_Godina.Visible = False
            ReportA.t_MesecData.Visible = False
            ReportA.t_GodinaData.Visible = False

        Else
            ReportA.t_J_Mesec.Visible = False
            ReportA.t_J_Godina.Visible = False
            ReportA.t_MesecData.Visible = False
            ReportA.t_GodinaData.Visible = False
        End If
        If Par_MultiOE = 1 Then
            ReportA.t_J_IzdadenoOd.Visible = False
            ReportA.t_izdadenoOd.Visible = False
            ' When Par_MultiOE is 1, the issuer line is hidden. The row code becomes a Telerik
            ' expression joining a SUBSTR of the sales point with the item code, evaluated by the
            ' report for each row.
            ReportA.txt_rbrShifra.Value = "=SUBSTR(Fields.Mat_Stavki_Out_ProdMesto,0,3) + ' ' + Fields.Mat_Stavki_Out_Sifra"
        End If
        ' Bottom text, invoicer, signature and signer caption are hidden for every document this
        ' method prints.
        ReportA.t_J_TekstiPosht.Value = " "
        ReportA.t_J_TekstiPosht.Visible = False
        ReportA.t_J_Fakturiral.Visible = False
        ReportA.t_J_Potpis.Visible = False
        ReportA.t_J_Tekst_Potpisnik.Visible = False
        Try
            Dim Predmet_sub As String
            ' Substring(0, 3) throws when Par_OE is Nothing or shorter than three characters. The
            ' Catch shows the exception text, and printing continues without the column changes
            ' below.
            Predmet_sub = Par_OE.Substring(0, 3)
            Select Case Predmet_sub
                Case "310"
                    ' For Par_OE starting with 310, price and amount columns bind to values
                    ' without VAT, captioned as plan prices when Prg_Odluka_NabCeni is 3. The
                    ' payable total becomes a report-side sum of IznosBezDDV, replacing the value
                    ' set earlier. Zeroing the 5 and 18 VAT boxes hides those rows below, the 18
                    ' row only when Firma_EdbMK is 1.
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        ReportA.t_J_cenabezddv.Value = "Планска цена"
                        ReportA.t_J_CenasoDDV.Value = "Планска цена"
                        ReportA.t_J_IznosSoDDV.Value = "Плански Износ"
                        ReportA.t_IznosSoDDV.Value = "=Fields.Mat_Stavki_Out_IznosBezDDV"
                        ReportA.txt_Vkupno.Value = "= Sum(Fields.Mat_Stavki_Out_IznosBezDDV)"
                        ReportA.t_vredNaDDV.Value = 0
                        ReportA.t_CenaSo_DDV.Value = "=Fields.Mat_Stavki_Out_CenaBezDDV"
                        ReportA.txt_VkupnoPlat.Value = "= Sum(Fields.Mat_Stavki_Out_IznosBezDDV)"

                        ReportA.txt_DDV18.Value = (0).ToString("N2")
                        ReportA.txt_DDV5.Value = (0).ToString("N2")

                    Else

                        ' Same bindings as the plan-price branch; only the three column captions
                        ' differ.
                        ReportA.t_J_cenabezddv.Value = "Цена без ДДВ"
                        ReportA.t_J_CenasoDDV.Value = "Цена без ДДВ"
                        ReportA.t_J_IznosSoDDV.Value = "Износ без ДДВ"
                        ReportA.t_IznosSoDDV.Value = "=Fields.Mat_Stavki_Out_IznosBezDDV"
                        ReportA.txt_Vkupno.Value = "= Sum(Fields.Mat_Stavki_Out_IznosBezDDV)"
                        ReportA.t_vredNaDDV.Value = 0
                        ReportA.t_CenaSo_DDV.Value = "=Fields.Mat_Stavki_Out_CenaBezDDV"
                        ReportA.txt_VkupnoPlat.Value = "= Sum(Fields.Mat_Stavki_Out_IznosBezDDV)"
                        ReportA.txt_DDV18.Value = (0).ToString("N2")
                        ReportA.txt_DDV5.Value = (0).ToString("N2")
                    End If


            End Select

        Catch ex As Exception

            MsgBox(ex.ToString)

        End Try
        ' A rate row is hidden only when its VAT text equals zero as N2 formats it in the current
        ' culture. A rate whose VAT rounds to zero is therefore hidden even with a nonzero base.
        If ReportA.txt_DDV5.Value = 0.ToString("N2") Then
            ReportA.txt_DDV5.Visible = False
            ReportA.t_J_Down_DDV5.Visible = False
            ReportA.TextBox85.Visible = False
            ReportA.txt_Osn5.Visible = False
            ReportA.txt_ddvOsn5.Visible = False
            ReportA.txt_VkupnoDDV5levo.Visible = False
        End If

        If ReportA.txt_DDV8.Value = 0.ToString("N2") Then
            ReportA.txt_DDV8.Visible = False
            ReportA.t_J_Down_DDV8.Visible = False
            ReportA.TextBox9.Visible = False
            ReportA.txt_Osn8.Visible = False
            ReportA.txt_ddvOsn8.Visible = False
            ReportA.txt_VkupnoDDV8levo.Visible = False
        End If

        If ReportA.txt_DDV10.Value = 0.ToString("N2") Then
            ReportA.txt_DDV10.Visible = False
            ReportA.t_J_Down_DDV10.Visible = False
            ReportA.TextBox10.Visible = False
            ReportA.txt_Osn10.Visible = False
            ReportA.txt_ddvOsn10.Visible = False
            ReportA.txt_VkupnoDDV10levo.Visible = False
        End If

        ' The 18 row is tested only when Firma_EdbMK is 1, because otherwise it carries the whole
        ' invoice as the 0% base.
        If My.Settings.Firma_EdbMK = 1 AndAlso ReportA.txt_DDV18.Value = 0.ToString("N2") Then
            ReportA.txt_DDV18.Visible = False
            ReportA.t_J_Down_DDV18.Visible = False
            ReportA.TextBox86.Visible = False
            ReportA.txt_Osn18.Visible = False
            ReportA.txt_ddvOsn18.Visible = False
            ReportA.txt_VkupnoDDV18levo.Visible = False
        End If

        If My.Settings.Firma_EdbMK = 1 Then
            ' The zero-rate row shows only for a positive Prod_VredBezDDV0 as it stands after the
            ' last MeriteDhenatSumat call. A zero or negative base hides it, and it is always
            ' hidden when Firma_EdbMK is not 1.
            If Prod_VredBezDDV0 > 0 Then
                ReportA.TextBox8.visible = True
                ReportA.txt_Osn0.visible = True
                ReportA.txt_ddvOsn0.visible = True
                ReportA.txt_VkupnoDDV0levo.visible = True
            Else
                ReportA.TextBox8.visible = False
                ReportA.txt_Osn0.visible = False
                ReportA.txt_ddvOsn0.visible = False
                ReportA.txt_VkupnoDDV0levo.visible = False
            End If
        Else
            ReportA.TextBox8.visible = False
            ReportA.txt_Osn0.visible = False
            ReportA.txt_ddvOsn0.visible = False
            ReportA.txt_VkupnoDDV0levo.visible = False
        End If


        If My.Settings.Prg_Print_Footer = 1 Then
            ' With Prg_Print_Footer at 1, the report footer collapses to zero height and its panel
            ' is hidden, and the page footer is allowed on the first page. Otherwise the footer
            ' panel and the page footer are hidden, the page footer collapsed to zero height.
            ReportA.ReportFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(0, Telerik.Reporting.Drawing.UnitType.Cm)
            ReportA.Panel_report_Footer.Visible = False
            ReportA.PageFooterSection1.PrintOnFirstPage = True
        Else
            ReportA.Footer_Panel.Visible = False
            ReportA.PageFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(0, Telerik.Reporting.Drawing.UnitType.Cm)
            ReportA.PageFooterSection1.Visible = False
        End If

        ' The report instance reaches the viewer through an InstanceReportSource. RefreshReport
        ' then runs the query and renders the result in print-preview mode.
        Dim instanceReportSource = New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = ReportA
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
