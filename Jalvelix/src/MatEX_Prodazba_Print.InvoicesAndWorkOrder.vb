' Builds Telerik reports and shows them in this form: an invoice drawn from dispatch-note rows, a
' receipt valued at plan prices, and a work order with two optional subreports. A handler can also
' mail the displayed report as a PDF. Each print method reads its inputs from form-level Par_
' fields and My.Settings, points the report's SQL data source at MySQL with the stored connection
' string, fills titles and totals, and then hands the report instance to ReportViewer1 in
' print-preview mode. Shumat_Vec and Shumat_Marza_Vec each open their own short-lived connection
' to sum receipt lines for one VAT rate. Option Compare Text makes the string comparisons below
' case-insensitive, so "fk" matches "FK" and "mk" matches "MK".
Option Compare Text

Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

Imports Telerik.Reporting
Imports Telerik.ReportViewer
Imports System.Drawing.Printing

Imports System.IO
Imports System.Net.Mail




Partial Public Class MatEX_Prodazba_Print
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prints an invoice-style report for the dispatch note identified by Par_FID, with per-rate
    ''' VAT totals filled in from MeriteDhenatSumat_ISPRATNICA.
    ''' </summary>
    Public Sub Print_Faktura_Nga_Ispratnica()

        Dim SQL_Print As String
        ' Renames every dispatch-note column to the matching Mat_Stavki_Out_* alias so the invoice
        ' report layout can bind to these rows unchanged. Month and year are constant 0,
        ' komercialist is empty, and Art_ID comes from a subquery matching Art_NrIntern to the
        ' line's Sifra. The IF(ISNULL(x), NULL, x) form returns the user's signature or NULL.
        ' Lines are ordered by Rbr ascending.
        SQL_Print = "SELECT Mat_Isprat_Out_ProdMesto as Mat_Stavki_Out_ProdMesto, Mat_Isprat_Out_Kupuvac as Mat_Stavki_Out_Kupuvac, " + _
                    "Mat_Isprat_Out_Datum as Mat_Stavki_Out_Datum, Mat_Isprat_Out_BrDok as Mat_Stavki_Out_BrDok, Mat_Isprat_Out_IspBr as Mat_Stavki_Out_BrFakt, " + _
                    "Mat_Isprat_Out_Rbr as Mat_Stavki_Out_Rbr, Mat_Isprat_Out_Sifra as Mat_Stavki_Out_Sifra, Mat_Isprat_Out_Naziv as Mat_Stavki_Out_Naziv, " + _
                    "Mat_Isprat_Out_EdMera as Mat_Stavki_Out_EdMera , Mat_Isprat_Out_Kolicina as Mat_Stavki_Out_Kolicina, " + _
                    "Mat_Isprat_Out_CenaBezDDV as Mat_Stavki_Out_CenaBezDDV, Mat_Isprat_Out_RabatPos as Mat_Stavki_Out_RabatPos, Mat_Isprat_Out_RabatDen as Mat_Stavki_Out_RabatDen, " + _
                    "Mat_Isprat_Out_ProdCenaSoDDV as Mat_Stavki_Out_ProCenaSoDDV, Mat_Isprat_Out_ProdIznosBezDDV as Mat_Stavki_Out_IznosBezDDV, " + _
                    "Mat_Isprat_Out_ProdIznosSoDDV as Mat_Stavki_Out_IznosSoDDV, Mat_Isprat_Out_PresmDDV as Mat_Stavki_Out_PresDDV, " + _
                    " Mat_Isprat_Out_DDVStapka as Mat_Stavki_Out_DDVStapka, Mat_Isprat_Out_RokDena as Mat_Stavki_Out_Rok, Mat_Isprat_Out_DatumDO as Mat_Stavki_Out_DatumDO, " + _
                    "Mat_Isprat_Out_Opis as Mat_Stavki_Out_Opis, Mat_Isprat_Out_Opis_Art_Opis as Mat_Stavki_Out_Art_Opis, Mat_Isprat_Out_GUI as Mat_Stavki_Out_GUI, Mat_Isprat_Out_PaketKol as Mat_Stavki_Out_PaketKol , " + _
                    "Mat_Isprat_Out_Kupuvac_Ime as Mat_Stavki_Out_Klient_Emri, Mat_Isprat_Out_Kupuvac_Adresa as Mat_Stavki_Out_Klient_Adresa, Mat_Isprat_Out_Kupuvac_Mesto as Mat_Stavki_Out_Klient_Mesto, " + _
                    "0 as Mat_Stavki_Out_Mesec, " + _
                    "0 as Mat_Stavki_Out_Godina, " + _
                    "( SELECT art.Art_ID FROM ART WHERE art.Art_NrIntern = Mat_Isprat_Out_Sifra ) AS Art_ID, " + _
                    "Mat_Isprat_Out_Opis_Faktura as Mat_Stavki_Out_Opis_Faktura, " + _
                    "IF (ISNULL((SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_isprat_out.Mat_Isprat_Out_User ) ), (NULL)," + _
                    " ( SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_isprat_out.Mat_Isprat_Out_User ) ) AS potpis, " + _
                    "  mat_stavki_isprat_out.Mat_Isprat_Out_Valuta as Mat_Stavki_Out_Dev_Valuta, mat_stavki_isprat_out.Mat_Isprat_Out_Kurs as Mat_Stavki_Out_Dev_Kurs, " + _
                    "mat_stavki_isprat_out.Mat_Isprat_Out_Dev_Cena as Mat_Stavki_Out_Dev_Cena, mat_stavki_isprat_out.Mat_Isprat_Out_Dev_Iznos as Mat_Stavki_Out_Dev_Iznos, " + _
                    "mat_stavki_isprat_out.Mat_Isprat_Out_Col_Rok AS Mat_Stavki_Out_Col_Rok, " + _
                    "mat_stavki_isprat_out.Mat_Isprat_Out_Col_Serija AS Mat_Stavki_Out_Col_Serija, " + _
                    " '' as komercialist " + _
                    " FROM mat_stavki_isprat_out WHERE Mat_Isprat_Out_FID = @FID ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_Rbr ASC; "


        Dim Report1 As New Mat_EX_Print_Faktura
        Report1.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        Report1.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        Report1.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        Report1.RPT_SQL.SelectCommand = SQL_Print
        ' @FID is the only parameter in the query, and it is bound as a string from Par_FID.
        Report1.RPT_SQL.Parameters.Add("@FID", DbType.String, Par_FID)
        Report1.t_J_NazivDok.Value = _kthe_Print_Titullin(Par_LlojDokumenti)
        Report1.t_J_Tekst_Potpisnik.Value = _kthe_Print_Potpisnikun(Par_LlojDokumenti)

        ' Used only in the article 32 text further down. They stay 0 outside the Edb branch, so
        ' that text would then show 0.00 for both rates.
        Dim Iznos813 As Double = 0
        Dim Iznos1813 As Double = 0

        ' In the Edb branch, MeriteDhenatSumat_ISPRATNICA is called once per rate (0, 5, 18, 10).
        ' Each rate's Prod_ fields are read only after the call for that rate, so a call must stay
        ' ahead of the lines that use its fields.
        If My.Settings.Firma_EdbMK = 1 Then  'Ako e Edb
            Call MeriteDhenatSumat_ISPRATNICA(Par_FID, 0)
            Report1.txt_Osn0.Value = Prod_VredBezDDV0.ToString("N2") 'Osnovica 0
            Report1.txt_ddvOsn0.Value = 0.ToString("N2") 'DDV Osnovica 0
            Report1.txt_VkupnoDDV0levo.Value = Prod_VredBezDDV0.ToString("N2") 'Vkupno D.O no DDV 0

            Call MeriteDhenatSumat_ISPRATNICA(Par_FID, 5)
            Report1.txt_Osn5.Value = Prod_VredBezDDV5.ToString("N2")  'Osnovica 5
            ' Computed from the base, not taken from Prod_DDV5. For example, a 5% base of 200.00
            ' gives 10.00.
            Iznos813 = (Prod_VredBezDDV5) * 5 / 100
            Report1.txt_ddvOsn5.Value = Prod_DDV5.ToString("N2")  'DDV Osnovica 5
            Report1.txt_VkupnoDDV5levo.Value = (Prod_VredBezDDV5 + Prod_DDV5).ToString("N2")  'Vkupno D.O so DDV 5
            Report1.txt_DDV5.Value = Prod_DDV5.ToString("N2")  'DDV Osnovica 5

            Call MeriteDhenatSumat_ISPRATNICA(Par_FID, 18)
            Report1.txt_Osn18.Value = Prod_VredBezDDV18.ToString("N2")  'Osnovica 18
            ' Same calculation at 18%: a base of 1000.00 gives 180.00.
            Iznos1813 = (Prod_VredBezDDV18) * 18 / 100
            Report1.txt_ddvOsn18.Value = Prod_DDV18.ToString("N2")  'DDV Osnovica 18
            Report1.txt_VkupnoDDV18levo.Value = (Prod_VredBezDDV18 + Prod_DDV18).ToString("N2")  'Vkupno D.O so DDV 18
            Report1.txt_DDV18.Value = Prod_DDV18.ToString("N2")

            Call MeriteDhenatSumat_ISPRATNICA(Par_FID, 10)
            Report1.txt_Osn10.Value = Prod_VredBezDDV10.ToString("N2")
            Report1.txt_ddvOsn10.Value = Prod_DDV10.ToString("N2")
            Report1.txt_VkupnoDDV10levo.Value = (Prod_VredBezDDV10 + Prod_DDV10).ToString("N2")
            Report1.txt_DDV10.Value = Prod_DDV10.ToString("N2")

            ' The 0% base enters the grand base total, but only the 5%, 18% and 10% amounts enter
            ' the VAT total.
            Report1.txt_VkupOsn.Value = (Prod_VredBezDDV18 + Prod_VredBezDDV5 + Prod_VredBezDDV10 + Prod_VredBezDDV0).ToString("N2")
            Report1.txt_vkupOsnDDV.Value = (Prod_DDV5 + Prod_DDV18 + Prod_DDV10).ToString("N2")
            Report1.txt_VkupnoVkupnoLevo.Value = (Prod_VredBezDDV18 + Prod_VredBezDDV5 + Prod_DDV5 + Prod_DDV18 + Prod_DDV10 + Prod_VredBezDDV10 + Prod_VredBezDDV0).ToString("N2")
            ' Uses the same sum as the line above, passed through rumb. For example, bases 100
            ' (0%), 200 (5%), 1000 (18%) and 0 (10%), with VAT of 10 and 180, give 1490 before
            ' rumb.
            Report1.txt_VkupnoPlat.Value = rumb(Prod_VredBezDDV18 + Prod_VredBezDDV5 + Prod_DDV5 + Prod_DDV18 + Prod_DDV10 + Prod_VredBezDDV10 + Prod_VredBezDDV0).ToString("N2")

        Else
            ' Outside the Edb branch only the 0-rate sum is fetched. It is written into the 18%
            ' text boxes, and every VAT figure shown is zero.
            Call MeriteDhenatSumat_ISPRATNICA(Par_FID, 0)
            Report1.txt_Osn18.Value = Prod_VredBezDDV0.ToString("N2")  'Osnovica 0
            Report1.txt_ddvOsn18.Value = 0.ToString("N2")  'DDV Osnovica 0
            Report1.txt_VkupnoDDV18levo.Value = Prod_VredBezDDV0.ToString("N2")  'Vkupno D.O no DDV 0
            Report1.txt_DDV18.Value = 0.ToString("N2")
            Report1.txt_DDV5.Value = 0.ToString("N2")
            Report1.txt_DDV10.Value = 0.ToString("N2")
            Report1.txt_VkupnoPlat.Value = rumb(Prod_VredBezDDV0).ToString("N2")
        End If
        '**********************************************************************************
        '********* DIREKTNO *************************************************************
        If Par_Clen32 = 0 Then
            ' With no article 32 case, the text box is blanked and hidden. Otherwise the text is
            ' chosen by print language, and any language other than MK or MKSQ leaves the text box
            ' unassigned here.
            Report1.t_J_Cen32.Value = " "
            Report1.t_J_Cen32.Visible = False
        Else
            Select Case My.Settings.Prg_Print_Jazik
                Case "MK"
                    Report1.t_J_Cen32.Value = "Пренесување на даночна обврска по член 32-а точка (1) од ЗДДВ, а примателот на добрата и услугите е нов даночен должник во износ од: " & vbNewLine & _
                                                " ДДВ 5%= " & Iznos813.ToString("N2") & " и ДДВ 18%= " & Iznos1813.ToString("N2") & " ."

                Case "MKSQ"
                    Report1.t_J_Cen32.Value = "Пренесување на даночна обврска по член 32-а точка (1) од ЗДДВ, а примателот на добрата и услугите е нов даночен должник во износ од: " & vbNewLine & _
                                               "Transferim i TVSH sipas nenit 32-a pika (1) te LTVSH, dhe shfrytëzuesi bëhet TVSH obligues në vlerë prej: " & vbNewLine & _
                                               "    ДДВ/TVSH 5%= " & Iznos813.ToString("N2") & "       ДДВ/TVSH 18%= " & Iznos1813.ToString("N2") & " ."
            End Select
        End If


        Report1.t_ZaostanatDolgData.Value = Par_ZaostanatDolg.ToString("N2")

        ' Only FKMES shows the month and year labels and data. FK, ISP and any other type hide
        ' them, and the comparison ignores case.
        If Par_LlojDokumenti = "FK" Then

            Report1.t_J_Mesec.Visible = False
            Report1.t_J_Godina.Visible = False
            Report1.t_MesecData.Visible = False
            Report1.t_GodinaData.Visible = False

        ElseIf Par_LlojDokumenti = "ISP" Then

            Report1.t_J_Mesec.Visible = False
            Report1.t_J_Godina.Visible = False
            Report1.t_MesecData.Visible = False
            Report1.t_GodinaData.Visible = False

        ElseIf Par_LlojDokumenti = "FKMES" Then

            Report1.t_J_Mesec.Visible = True
            Report1.t_J_Godina.Visible = True
            Report1.t_MesecData.Visible = True
            Report1.t_GodinaData.Visible = True

        Else
            Report1.t_J_Mesec.Visible = False
            Report1.t_J_Godina.Visible = False
            Report1.t_MesecData.Visible = False
            Report1.t_GodinaData.Visible = False

        End If

        ' Setting 1 collapses the report footer to 0 cm, hides its panel and lets the page footer
        ' print on the first page too. Any other value hides Footer_Panel and collapses and hides
        ' the page footer.
        If My.Settings.Prg_Print_Footer = 1 Then
            Report1.ReportFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(0, Telerik.Reporting.Drawing.UnitType.Cm)
            Report1.Panel_report_Footer.Visible = False
            Report1.PageFooterSection1.PrintOnFirstPage = True
        Else
            Report1.Footer_Panel.Visible = False
            Report1.PageFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(0, Telerik.Reporting.Drawing.UnitType.Cm)
            Report1.PageFooterSection1.Visible = False
        End If

        '**********************************************************************************
        Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
        ' The InstanceReportSource wraps the configured Report1 object, so the SQL, parameters and
        ' text values set above are what the viewer renders. RefreshReport comes after
        ' ReportSource and ViewMode are set.
        instanceReportSource.ReportDocument = Report1
        ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Prints the receipt report from the caller's Par_RPT_SQL, showing purchase values per VAT
    ''' rate and relabelling the sale-price columns as plan price, plan amount and difference.
    ''' </summary>
    Public Sub Print_Priemnica_310_PlanCena()

        Dim Report As New Rpt_MatEX_Priemnici_Stavki

        Report.RptSQL.ProviderName = "MySql.Data.MySqlClient"
        Report.RptSQL.ConnectionString = My.Settings.DBConnStr
        Report.RptSQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        Report.RptSQL.SelectCommand = Par_RPT_SQL

        ' Document types 000005 and 000007 get the same title. Any other type leaves t_Titulli
        ' unassigned here, as does a print language other than MK or MKSQ.
        Select Case Par_LlojDokumenti
            Case "000005"

                Select Case My.Settings.Prg_Print_Jazik
                    Case "MK"
                        Report.t_Titulli.Value = " ПРИЕМНИЦА "
                    Case "MKSQ"
                        Report.t_Titulli.Value = " ПРИЕМНИЦА  / FLETPRANIM"
                End Select

            Case "000007"
                Select Case My.Settings.Prg_Print_Jazik
                    Case "MK"
                        Report.t_Titulli.Value = " ПРИЕМНИЦА "
                    Case "MKSQ"
                        Report.t_Titulli.Value = " ПРИЕМНИЦА  / FLETPRANIM"
                End Select

        End Select
        '******************************************
        'Nabavni Vrednosti
        '******************************************
        '***** 18% *****
        Report.t_nab_DDV18.Value = Shumat_Vec("Mat_ST_IN_KIznosDDVVlez", 18, Par_LlojDokumenti, Par_BrDOk, Par_Pr1).ToString("N2")
        '***** 5% *****
        Report.t_nab_DDV5.Value = Shumat_Vec("Mat_ST_IN_KIznosDDVVlez", 5, Par_LlojDokumenti, Par_BrDOk, Par_Pr1).ToString("N2")

        '***** 18% *****
        Report.t_nab_Iznos_18.Value = Shumat_Vec("Mat_ST_IN_KIznosBezDDV", 18, Par_LlojDokumenti, Par_BrDOk, Par_Pr1).ToString("N2")
        '***** 5% *****
        Report.t_nab_Iznos_5.Value = Shumat_Vec("Mat_ST_IN_KIznosBezDDV", 5, Par_LlojDokumenti, Par_BrDOk, Par_Pr1).ToString("N2")
        '******************************************
        'Prodazni Vrednosti
        '******************************************
        Report.t_prodDDV_18.Value = 0.ToString("N2")
        ' The sale values and margins are forced to 0.00 and Panel2 is hidden, so this print shows
        ' only purchase totals.
        Report.t_prodDDV_5.Value = 0.ToString("N2")
        Report.t_prod_18.Value = 0.ToString("N2")
        Report.t_prod_5.Value = 0.ToString("N2")
        Report.t_marza18.Value = 0.ToString("N2")
        Report.t_marza5.Value = 0.ToString("N2")

        Report.Panel2.Visible = False

        ' The column headers are renamed per print language. MKSQ uses the two-line texts held in
        ' the _MKSQ_ fields.
        Select Case My.Settings.Prg_Print_Jazik
            Case "MK"
                Report.t_J_Pro_CenaSODDV.Value = "План Цена"
                Report.t_J_ProdIznosSoDDV.Value = "План Износ"
                Report.t_j_pRO_ddv.Value = "Разлика"

            Case "MKSQ"
                Report.t_J_Pro_CenaSODDV.Value = _MKSQ_PLanCena2Line
                Report.t_J_ProdIznosSoDDV.Value = _MKSQ_PLanIznos2Line
                Report.t_j_pRO_ddv.Value = _MKSQ_Razlika2Line

        End Select

        Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = Report
        ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Returns the SUM of the column named by Kolona over receipt lines with the given VAT rate,
    ''' document type, document number and Pr1 value. Equipment and service lines are left out. The
    ''' column name, rate and number are concatenated into the SQL text, while type and Pr1 are
    ''' bound as parameters. Tatimi is a Byte, so the rate is limited to 0 to 255.
    ''' </summary>
    Function Shumat_Vec(Kolona As String, tatimi As Byte, TIP_DOK As String, Br_DOK As Integer, Par_Prod_mesto As String) As Double
        Dim SQL_Shumat As String
        SQL_Shumat = " SELECT Sum(mat_stavki_in." & Kolona & " ) FROM mat_stavki_in WHERE mat_stavki_in.Mat_ST_IN_DDVStapka = " & tatimi & " AND mat_stavki_in.Mat_ST_IN_TipDok = @TipDok" + _
                    " AND mat_stavki_in.Mat_ST_IN_BrDok = " & Br_DOK & "  AND mat_stavki_in.Mat_ST_IN_Oprema = 0 AND mat_stavki_in.Mat_St_In_Usluga = 0 AND mat_stavki_in.Mat_ST_IN_Pr1 = @ProdMesto"

        Dim MyConn2 As MySql.Data.MySqlClient.MySqlConnection
        Dim MyDA2 As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim MyDt2 As New DataTable
        Dim MyDR2 As MySql.Data.MySqlClient.MySqlDataReader
        Dim MySqlCom2 As MySql.Data.MySqlClient.MySqlCommand
        Dim MySQLCmd2 As MySql.Data.MySqlClient.MySqlCommand
        '*********************************
        Try

            ' A new connection is opened and closed on every call, so the four calls in
            ' Print_Priemnica_310_PlanCena make four round trips.
            MyConn2 = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            MyConn2.Open()
            MySqlCom2 = New MySql.Data.MySqlClient.MySqlCommand
            MyDt2.Clear()
            MyDA2 = New MySql.Data.MySqlClient.MySqlDataAdapter(SQL_Shumat, MyConn2)
            MyDA2.SelectCommand.Parameters.AddWithValue("@TipDok", TIP_DOK)
            MyDA2.SelectCommand.Parameters.AddWithValue("@ProdMesto", Par_Prod_mesto)
            MyDA2.Fill(MyDt2)
            MyConn2.Close()

            ' SUM with no matching rows still returns one row holding NULL, which is turned into 0
            ' here. The Rows.Count check covers an empty table.
            If MyDt2.Rows.Count > 0 Then
                If IsDBNull(MyDt2.Rows(0).Item(0)) Then
                    Shumat_Vec = 0
                Else
                    Shumat_Vec = MyDt2.Rows(0).Item(0)
                End If
            Else
                Shumat_Vec = 0
            End If

        Catch ex As Exception
            ' On any error the full exception is shown in a message box and 0 is returned, so the
            ' report prints 0.00 instead of failing.
            If MyConn2 IsNot Nothing Then MyConn2.Close()
            MsgBox(ex.ToString)
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' Sums quantity times margin for the same filters as Shumat_Vec. When the summed Kol is
    ''' negative the sum is negated. For example, Kol -2 with MarzaDen 10 gives SUM -20, returned
    ''' as 20.
    ''' </summary>
    Function Shumat_Marza_Vec(tatimi As Byte, TIP_DOK As String, Br_DOK As Integer, Par_Prod_mesto As String) As Double
        Dim SQL_Shumat As String
        SQL_Shumat = "  SELECT IF( SUM(mat_stavki_in.Mat_ST_IN_Kol) < 0, SUM(mat_stavki_in.Mat_ST_IN_Kol * mat_stavki_in.Mat_ST_IN_MarzaDen) *-1 , SUM(mat_stavki_in.Mat_ST_IN_Kol * mat_stavki_in.Mat_ST_IN_MarzaDen)) FROM mat_stavki_in WHERE mat_stavki_in.Mat_ST_IN_DDVStapka = " & tatimi & " AND mat_stavki_in.Mat_ST_IN_TipDok = @TipDok" + _
                    " AND mat_stavki_in.Mat_ST_IN_BrDok = " & Br_DOK & "  AND mat_stavki_in.Mat_ST_IN_Oprema = 0 AND mat_stavki_in.Mat_St_In_Usluga = 0 AND mat_stavki_in.Mat_ST_IN_Pr1 = @ProdMesto"

        Dim MyConn2 As MySql.Data.MySqlClient.MySqlConnection
        Dim MyDA2 As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim MyDt2 As New DataTable
        Dim MyDR2 As MySql.Data.MySqlClient.MySqlDataReader
        Dim MySqlCom2 As MySql.Data.MySqlClient.MySqlCommand
        Dim MySQLCmd2 As MySql.Data.MySqlClient.MySqlCommand
        '*********************************
        Try

            MyConn2 = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            MyConn2.Open()
            MySqlCom2 = New MySql.Data.MySqlClient.MySqlCommand
            MyDt2.Clear()
            MyDA2 = New MySql.Data.MySqlClient.MySqlDataAdapter(SQL_Shumat, MyConn2)
            MyDA2.SelectCommand.Parameters.AddWithValue("@TipDok", TIP_DOK)
            MyDA2.SelectCommand.Parameters.AddWithValue("@ProdMesto", Par_Prod_mesto)
            MyDA2.Fill(MyDt2)
            MyConn2.Close()

            ' Same NULL-to-zero handling as Shumat_Vec. With no matching lines the SUM is NULL, so
            ' the function returns 0.
            If MyDt2.Rows.Count > 0 Then
                If IsDBNull(MyDt2.Rows(0).Item(0)) Then
                    Shumat_Marza_Vec = 0
                Else
                    Shumat_Marza_Vec = MyDt2.Rows(0).Item(0)
                End If
            Else
                Shumat_Marza_Vec = 0
            End If

        Catch ex As Exception
            ' As in Shumat_Vec, an error shows a message box and yields 0.
            If MyConn2 IsNot Nothing Then MyConn2.Close()
            MsgBox(ex.ToString)
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' Asks for an address, starting from par_Email, saves the report currently shown in
    ''' ReportViewer1 as a PDF beside the application, and mails it through _sendmail_. A cancelled
    ''' dialog does nothing, and an address that fails ValidateEmail only shows a message in the
    ''' current language.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Dim PAR_TEXT As String = ""
        Dim CForm As New Par_Input_Custom
        Dim Naslov As String
        Dim Tekst As String

        ' The prompt's title and text depend on _gjuha returning mk or sq.
        Select Case _gjuha()
            Case Is = "mk"
                Naslov = "E-Mail"
                Tekst = "Внесете Е-маил Адреса"

            Case Is = "sq"
                Naslov = "E-Mail"
                Tekst = "Vendosni E-Mail adresë"

        End Select
        If CForm.ShowDialog(Naslov, Tekst, par_Email, PAR_TEXT, False) <> Windows.Forms.DialogResult.Cancel Then
            If ValidateEmail(PAR_TEXT) = True Then

                Dim Firma_Temp As String = My.Settings.Firma_Emri
                ' Spaces, hyphens, dots and commas in the company name become underscores for the
                ' file name. For example, "A-B. C,D" becomes "A_B__C_D", giving
                ' A_B__C_D_Report.PDF.
                Firma_Temp = Firma_Temp.Replace(" ", "_")
                Firma_Temp = Firma_Temp.Replace("-", "_")
                Firma_Temp = Firma_Temp.Replace(".", "_")
                Firma_Temp = Firma_Temp.Replace(",", "_")

                ' An existing file with the same name is deleted first so that SaveReport writes a
                ' new file. The same path is then passed to _sendmail_ as the attachment.
                If System.IO.File.Exists(Variables.AppStartup & "\" & Firma_Temp & "_Report.PDF") Then
                    System.IO.File.Delete(Variables.AppStartup & "\" & Firma_Temp & "_Report.PDF")
                End If

                SaveReport(Me.ReportViewer1.Report, Variables.AppStartup & "\" & Firma_Temp & "_Report.PDF")
                _sendmail_(PAR_TEXT, "Jalvelix System Software " & Firma_Temp, "Report generated by Jalvelix System Software", Variables.AppStartup & "\" & Firma_Temp & "_Report.PDF")

            Else
                Select Case _gjuha()
                    Case Is = "mk"
                        MsgBox("Е-Маилот нее исправен формат ", MsgBoxStyle.Information, "Е-МАИЛ")

                    Case Is = "sq"
                        MsgBox("E-Maili Nuk është i formatit të duhur", MsgBoxStyle.Information, "E-Mail")

                End Select

            End If
        End If
    End Sub


    ''' <summary>
    ''' Prints a work order from Par_RPT_SQL, with an articles subreport fed by Par_RPT_SQL2 and a
    ''' works subreport fed by Par_RPT_SQL3.
    ''' </summary>
    Public Sub Print_Raboten_Nalog()
        Dim Report1 As New RPT_Raboten_Nalog
        Report1.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        Report1.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        Report1.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        Report1.RPT_SQL.SelectCommand = Par_RPT_SQL
        ' An empty SQL string hides the articles subreport item and clears SubReport1's source so
        ' nothing is queried for it. In Visual Basic, Nothing also compares equal to "", so an
        ' unset string is treated the same way.
        If Par_RPT_SQL2 = "" Then
            Report1.RpT_Raboten_Nalog_Artikli1.Visible = False
            Report1.SubReport1.ReportSource = Nothing
        Else
            ' Otherwise the subreport's own data source gets the same provider and connection as
            ' the main report, with Par_RPT_SQL2 as its command.
            Report1.RpT_Raboten_Nalog_Artikli1.RPT_SQL2.ProviderName = "MySql.Data.MySqlClient"
            Report1.RpT_Raboten_Nalog_Artikli1.RPT_SQL2.ConnectionString = My.Settings.DBConnStr
            Report1.RpT_Raboten_Nalog_Artikli1.RPT_SQL2.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
            Report1.RpT_Raboten_Nalog_Artikli1.RPT_SQL2.SelectCommand = Par_RPT_SQL2
        End If

        ' Same rule for the works subreport: an empty Par_RPT_SQL3 hides it and clears
        ' SubReport2's source.
        If Par_RPT_SQL3 = "" Then
            Report1.RpT_Raboten_Nalog_Raboti1.Visible = False
            Report1.SubReport2.ReportSource = Nothing
        Else
            Report1.RpT_Raboten_Nalog_Raboti1.RPT_SQL3.ProviderName = "MySql.Data.MySqlClient"
            Report1.RpT_Raboten_Nalog_Raboti1.RPT_SQL3.ConnectionString = My.Settings.DBConnStr
            Report1.RpT_Raboten_Nalog_Raboti1.RPT_SQL3.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
            Report1.RpT_Raboten_Nalog_Raboti1.RPT_SQL3.SelectCommand = Par_RPT_SQL3
        End If

        ' The viewer is set up in the same order as the other print methods: wrap the instance,
        ' bring the viewer forward, set the source and print-preview mode, then refresh.
        Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = Report1
        ReportViewer1.BringToFront()
        Me.ReportViewer1.Visible = True
        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
    End Sub

End Class
