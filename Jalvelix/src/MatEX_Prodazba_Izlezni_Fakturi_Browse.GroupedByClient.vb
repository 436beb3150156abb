' Adds a per-client grouped view and print of outgoing invoice lines to the invoice browse form.
' Changing the period selector or the group checkbox leads to either refreshGrid or
' Refreshgrid_MAT_Group. Refreshgrid_MAT_Group reads the filter combos and hides the service
' columns. It then has Mbush_DG_Group_cheked fill DG with one summed row per buyer from MySQL, and
' passes columns 9 to 13 to krijo_Shumat_Posht for the footer boxes. _Print_MAT_Grupalno builds a
' similar grouped query for a Telerik report. Option Compare Text makes string comparisons here
' case-insensitive, so "d" = "D".
Option Compare Text

Imports Telerik.Reporting.Processing
Imports MySql.Data.MySqlClient

Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Browse
    Inherits System.Windows.Forms.Form

    Private Sub cmb_odberi_meseci_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_odberi_meseci.SelectionChanged

        Rregullojdata_browse(cmb_odberi_meseci.Value)
        ' The chosen period is stored in settings and saved further down, after the date pickers
        ' are copied from Forma_Prej_date and Forma_Deri_date.
        My.Settings.Prg_Browse_Sot = cmb_odberi_meseci.Value
        cmb_OD.Value = Forma_Prej_date
        cmb_Do.Value = Forma_Deri_date
        If cmb_odberi_meseci.Value = "D" Then
            chk_denes.Checked = True
        Else
            chk_denes.Checked = False
        End If

        My.Settings.Save()
        refreshGrid()

    End Sub

    Private Sub chk_grup_klient_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_grup_klient.CheckedChanged
        ' The grouped view is used only when no buyer is entered. With a buyer chosen, the normal
        ' grid loads even if the box is checked. Editing is disabled while rows are per-buyer
        ' aggregates.
        If (cmb_kupuvac.Value = "" Or cmb_kupuvac.Value = Nothing) And chk_grup_klient.Checked = True Then
            Refreshgrid_MAT_Group()
            btn_update.Enabled = False


        Else
            refreshGrid()
            btn_update.Enabled = True
        End If

    End Sub

    Public Sub Refreshgrid_MAT_Group()
        DG.Rows.Clear()
        Dim Kupuvac As String
        Dim ProdMesto As String
        Dim SubKlient As String

        ' Nothing becomes "" here. An empty SubKlient drops the sub-client filter, and an empty
        ' Kupuvac becomes the pattern "%".
        If cmb_subKupuvac.Value = Nothing Then SubKlient = "" Else SubKlient = cmb_subKupuvac.Value

        If cmb_kupuvac.Value = Nothing Then Kupuvac = "" Else Kupuvac = cmb_kupuvac.Value
        If cmb_ProdMesto.Value = Nothing Then ProdMesto = "" Else ProdMesto = cmb_ProdMesto.Value

        ' Grouped rows carry no service split: query column 13 is a constant 0, so these columns
        ' and their labels are hidden.
        DG.Columns(12).Visible = False
        DG.Columns(13).Visible = False
        txt_In_Bez_DDV_Usluga.Visible = False
        txt_In_5_Usluga.Visible = False
        UltraLabel1.Visible = False
        UltraLabel2.Visible = False
        Mbush_DG_Group_cheked(ProdMesto, Kupuvac, cmb_OD.Value, cmb_Do.Value, cmb_komercialist.Value, cmb_vrsta_Dok.Value, SubKlient)

        ' Footer totals are taken only after the grid has been refilled by the call above.
        txt_In_Komplet.Value = krijo_Shumat_Posht(9)
        txt_In_Bez_DDV.Value = krijo_Shumat_Posht(10)
        txt_In_5.Value = krijo_Shumat_Posht(11)
        txt_In_Bez_DDV_Usluga.Value = krijo_Shumat_Posht(12)
        txt_In_5_Usluga.Value = krijo_Shumat_Posht(13)

    End Sub

    Public Sub Mbush_DG_Group_cheked(ByVal ProdMesto As String, ByVal kup As String, ByVal dataprej As Date, ByVal dataderi As Date, ByVal komerc As String, ByVal VrstaDok As String, ByVal SubKlient As String)
        Dim tipDok As String = ""
        Dim SQLSTR As String

        ' Document type "999" selects the three fixed type codes; any other value must match
        ' exactly.
        If VrstaDok = "999" Then tipDok = "(Mat_Stavki_Out_TipDok LIKE '663550' or Mat_Stavki_Out_TipDok LIKE '663552' OR Mat_Stavki_Out_TipDok LIKE '000101' )" Else tipDok = " Mat_Stavki_Out_TipDok  = @VrstaDok"
        Dim QrySub As String = ""
        ' Numeric input filters by buyer code prefix, other text by client name prefix, since @Kup
        ' gets "%" appended. For example, "12" gives "12%", which matches 120 and 1234.
        ' IsNumeric("") is False, so an empty buyer gives Klient_Emri LIKE '%'.
        If IsNumeric(kup) Then QrySub = "Mat_Stavki_Out_Kupuvac LIKE @Kup " Else QrySub = "Klient_Emri LIKE @Kup "

        Dim QueryKlientSub As String = ""
        If SubKlient = "" Then QueryKlientSub = "" Else QueryKlientSub = " AND Mat_Stavki_Out_KlientSub = @SubKlient"
        Dim Query_ProdMesto As String
        ' ProdMesto "999" means any point of sale.
        If ProdMesto = "999" Then Query_ProdMesto = " Mat_Stavki_Out_ProdMesto LIKE '%' AND " Else Query_ProdMesto = " Mat_Stavki_Out_ProdMesto = @ProdMesto AND "

        DG.Rows.Clear()

        ' One row per Mat_Stavki_Out_Kupuvac, ordered by buyer code descending. Positions 10 to 12
        ' are sums with VAT, without VAT and their difference. Non-summed columns come from one
        ' row of each group. DATE() drops the time of day, and BETWEEN includes both ends. Lines
        ' with no Komercialist always pass the salesperson filter.
        SQLSTR = " SELECT IF(mat_stavki_out.Mat_Stavki_Out_MultiOE = 1, '', mat_stavki_out.Mat_Stavki_Out_ProdMesto), " &
      "mat_stavki_out.Mat_Stavki_Out_Datum, " &
      "mat_stavki_out.Mat_Stavki_Out_DatumDO, " &
      "mat_stavki_out.Mat_Stavki_Out_TipDok, " &
      "mat_stavki_out.Mat_Stavki_Out_BrDok, " &
      "mat_stavki_out.Mat_Stavki_Out_BrFakt, " &
      "mat_stavki_out.Mat_Stavki_Out_Opis, " &
      "mat_stavki_out.Mat_Stavki_Out_Kupuvac, " &
      "klient.Klient_Emri as KlientEmri, " &
      " mat_stavki_out.Mat_Stavki_Out_FID as FID, " &
      "SUM(Mat_Stavki_Out_IznosSoDDV ), " &
      "SUM(Mat_Stavki_Out_IznosBezDDV), " &
      "SUM(Mat_Stavki_Out_IznosSoDDV - Mat_Stavki_Out_IznosBezDDV), " &
      "0, " &
      "mat_stavki_out.Mat_Stavki_Out_Plateno, " &
      "mat_stavki_out.Mat_Stavki_Out_PlatenoIznos , Mat_Stavki_Out_MultiOE, Mat_Stavki_Out_Edit, Mat_Stavki_Out_KlientSub , (SELECT klient_sub.KlientSub_Emri from klient_sub where KlientSub_ID = mat_stavki_out.Mat_Stavki_Out_KlientSub)  " &
      "FROM " &
      "	mat_stavki_out, " &
      "klient " &
      " WHERE Mat_Stavki_Out_Kupuvac_ID = klient.Klient_ID  " & QueryKlientSub & "  AND " & Query_ProdMesto & tipDok & " AND " & QrySub &
      " AND DATE(mat_stavki_out.Mat_Stavki_Out_Datum) BETWEEN @DatumOd AND " &
      "@DatumDo AND " &
      "( 	mat_stavki_out.Mat_Stavki_Out_Komercialist IS NULL 	OR mat_stavki_out.Mat_Stavki_Out_Komercialist LIKE @Komerc )  GROUP BY Mat_Stavki_Out_Kupuvac ORDER BY 	Mat_Stavki_Out_Kupuvac DESC "

        Try

            Using SqlConn As New MySqlConnection(My.Settings.DBConnStr)
            Dim dt As New DataTable
            Dim da As MySqlDataAdapter

            SqlConn.Open()
            dt.Clear()
            Dim cmd As MySqlCommand
            cmd = New MySqlCommand
            da = New MySqlDataAdapter(SQLSTR, SqlConn)
            ' Every parameter is added whichever fragments were chosen above, so each placeholder
            ' the string may contain has a value.
            da.SelectCommand.Parameters.AddWithValue("@VrstaDok", VrstaDok)
            da.SelectCommand.Parameters.AddWithValue("@Kup", kup & "%")
            da.SelectCommand.Parameters.AddWithValue("@SubKlient", SubKlient)
            da.SelectCommand.Parameters.AddWithValue("@ProdMesto", ProdMesto)
            ' Dates are passed as yyyy-MM-dd strings to compare with DATE().
            da.SelectCommand.Parameters.AddWithValue("@DatumOd", Format(dataprej, "yyyy-MM-dd"))
            da.SelectCommand.Parameters.AddWithValue("@DatumDo", Format(dataderi, "yyyy-MM-dd"))
            da.SelectCommand.Parameters.AddWithValue("@Komerc", komerc & "%")
            da.Fill(dt)
            SqlConn.Close()
            Dim dataindx As Date = Today
            Dim cnt As Integer = 0
            Dim k As Integer

            If dt.Rows.Count > 0 Then

                For k = 0 To dt.Rows.Count - 1
                    ' Inserting at cnt, the count so far, appends rows in query order, so the
                    ' highest buyer code stays on top.
                    DG.Rows.Insert(cnt)

                    DG.Item(0, cnt).Value = dt.Rows(k).Item(0)
                    DG.Item(1, cnt).Value = dt.Rows(k).Item(1) ' DATUM
                    DG.Item(2, cnt).Value = dt.Rows(k).Item(2) ' DATUM
                    ' Fixed placeholders stand in for type, number and invoice number, because a
                    ' grouped row spans many documents.
                    DG.Item(3, cnt).Value = "999999" ' TIP
                    DG.Item(4, cnt).Value = 999 ' BROJ

                    DG.Item(5, cnt).Value = "----"
                    DG.Item(6, cnt).Value = dt.Rows(k).Item(6)

                    DG.Item(7, cnt).Value = dt.Rows(k).Item(7)
                    DG.Item(8, cnt).Value = dt.Rows(k).Item(8)

                    ' FID goes to column 14, which is why the query's sums at 10 to 14 shift down
                    ' one, to grid columns 9 to 13.
                    DG.Item(14, cnt).Value = dt.Rows(k).Item(9)

                    ' Sums pass through NotNull with 0 before reaching the total columns.
                    DG.Item(9, cnt).Value = NotNull(dt.Rows(k).Item(10), 0)
                    DG.Item(10, cnt).Value = NotNull(dt.Rows(k).Item(11), 0)
                    DG.Item(11, cnt).Value = NotNull(dt.Rows(k).Item(12), 0)
                    DG.Item(12, cnt).Value = NotNull(dt.Rows(k).Item(13), 0)
                    DG.Item(13, cnt).Value = NotNull(dt.Rows(k).Item(14), 0)

                    DG.Item(15, cnt).Value = dt.Rows(k).Item(15)


                    ' Query columns 16 to 19 (MultiOE, Edit, sub-client ID and sub-client name) go
                    ' to grid columns 18 to 21. Columns 16 and 17 are left unset.
                    DG.Item(18, cnt).Value = dt.Rows(k).Item(16)
                    DG.Item(19, cnt).Value = dt.Rows(k).Item(17)
                    DG.Item(20, cnt).Value = dt.Rows(k).Item(18)

                    DG.Item(21, cnt).Value = dt.Rows(k).Item(19)


                    cnt = cnt + 1

                Next
            End If

            DG.Focus()

            End Using

        Catch ex As Exception
            ' Any failure is only shown in a message box. The grid keeps whatever rows were added
            ' before the error.
            MsgBox(ex.ToString)
        End Try
    End Sub

    Public Sub _Print_MAT_Grupalno()

        Dim Kupuvac As String
        Dim ProdMesto As String

        If cmb_kupuvac.Value = Nothing Then Kupuvac = "" Else Kupuvac = cmb_kupuvac.Value
        ' An empty or "999" point of sale becomes "", which the "%" suffix turns into a match-all
        ' pattern.
        If cmb_ProdMesto.Value = Nothing Or cmb_ProdMesto.Value = "999" Then ProdMesto = "" Else ProdMesto = cmb_ProdMesto.Value

        Dim QrySub As String = ""
        ' The test uses cmb_kupuvac.Value directly rather than the Nothing-checked Kupuvac.
        If IsNumeric(cmb_kupuvac.Value) Then
            QrySub = "Mat_Stavki_Out_Kupuvac LIKE @Kupuvac "
        Else
            QrySub = "Anal_Emri LIKE @Kupuvac "

        End If
        Dim SQLStr As String

        ' Setting 0 joins konplan_anal on the account code to get the buyer name. Otherwise the
        ' name comes from klient.Klient_Konto_Sub, and the buyer is matched by code only, leaving
        ' QrySub unused.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            SQLStr = " SELECT " &
"mat_stavki_out.Mat_Stavki_Out_ProdMesto as PR, " &
"mat_stavki_out.Mat_Stavki_Out_Datum as DATUM, " &
"mat_stavki_out.Mat_Stavki_Out_DatumDO as DATUMDO, " &
"mat_stavki_out.Mat_Stavki_Out_TipDok as TIP, " &
"mat_stavki_out.Mat_Stavki_Out_BrDok as BRDOK, " &
"mat_stavki_out.Mat_Stavki_Out_BrFakt as BRFAKT, " &
"mat_stavki_out.Mat_Stavki_Out_Kupuvac AS KUPUVAC, " &
"konplan_anal.Anal_Emri AS KUPEMRI, " &
"Sum( mat_stavki_out.Mat_Stavki_Out_IznosSoDDV) AS IZNOSFAKT, " &
"Sum( mat_stavki_out.Mat_Stavki_Out_IznosBezDDV) AS IZNOSBEZDDV, " &
"Sum( mat_stavki_out.Mat_Stavki_Out_PresDDV) AS DDVja, " &
"mat_stavki_out.Mat_Stavki_Out_FID AS FID, " &
"Mat_Stavki_Out_Opis AS OPIS, Mat_Stavki_Out_PlatenoIznos " &
" FROM " &
"mat_stavki_out , " &
"konplan_anal " &
"WHERE " &
"mat_stavki_out.Mat_Stavki_Out_Kupuvac = konplan_anal.Anal_konto AND mat_stavki_out.Mat_Stavki_Out_ProdMesto LIKE @ProdMesto " &
"AND (Mat_Stavki_Out_TipDok Like '663550' OR Mat_Stavki_Out_TipDok Like '663552') " &
" AND " & QrySub & " AND " &
"DATE(mat_stavki_out.Mat_Stavki_Out_Datum) BETWEEN @DatumOd AND " &
"@DatumDo " &
" " &
" GROUP BY Mat_Stavki_Out_Kupuvac ORDER BY 	Mat_Stavki_Out_Kupuvac DESC;"

        Else

            ' The name subquery must return at most one klient row per code, or MySQL rejects the
            ' statement.
            SQLStr = " SELECT mat_stavki_out.Mat_Stavki_Out_ProdMesto AS PR, mat_stavki_out.Mat_Stavki_Out_Datum AS DATUM," &
"mat_stavki_out.Mat_Stavki_Out_DatumDO AS DATUMDO," &
"mat_stavki_out.Mat_Stavki_Out_TipDok AS TIP," &
"mat_stavki_out.Mat_Stavki_Out_BrDok AS BRDOK," &
"mat_stavki_out.Mat_Stavki_Out_BrFakt AS BRFAKT," &
"mat_stavki_out.Mat_Stavki_Out_Kupuvac as KUPUVAC," &
"(SELECT klient.Klient_Emri FROM klient WHERE klient.Klient_Konto_Sub = mat_stavki_out.Mat_Stavki_Out_Kupuvac) as KUPEMRI," &
"Sum(mat_stavki_out.Mat_Stavki_Out_IznosSoDDV ) as IZNOSFAKT,Sum(mat_stavki_out.Mat_Stavki_Out_IznosBezDDV) as IZNOSBEZDDV" &
",Sum(mat_stavki_out.Mat_Stavki_Out_PresDDV) as DDVja,mat_stavki_out.Mat_Stavki_Out_FID as FID,Mat_Stavki_Out_Opis as OPIS, Mat_Stavki_Out_PlatenoIznos " &
" FROM mat_stavki_out  " &
"WHERE mat_stavki_out.Mat_Stavki_Out_ProdMesto LIKE @ProdMesto " &
"AND (Mat_Stavki_Out_TipDok Like '663550' OR Mat_Stavki_Out_TipDok Like '663552') AND " &
"mat_stavki_out.Mat_Stavki_Out_Kupuvac LIKE @Kupuvac " &
"AND DATE(mat_stavki_out.Mat_Stavki_Out_Datum) BETWEEN @DatumOd AND @DatumDo " &
" " &
" GROUP BY Mat_Stavki_Out_Kupuvac ORDER BY 	Mat_Stavki_Out_Kupuvac DESC ;"
        End If


        Dim report As New Rpt_MatEX_Faktura_Browse

        ' The report runs its own query through its SQL data source with the app's connection
        ' string, independent of the grid.
        report.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        report.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        report.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        report.RPT_SQL.SelectCommand = SQLStr
        ' Parameters are typed as strings, and "%" is appended for prefix matching, as in the grid
        ' query.
        report.RPT_SQL.Parameters.Add("@ProdMesto", DbType.String, ProdMesto & "%")
        report.RPT_SQL.Parameters.Add("@Kupuvac", DbType.String, Kupuvac & "%")
        report.RPT_SQL.Parameters.Add("@DatumOd", DbType.String, Format(cmb_OD.Value, "yyyy-MM-dd"))
        report.RPT_SQL.Parameters.Add("@DatumDo", DbType.String, Format(cmb_Do.Value, "yyyy-MM-dd"))

        report.txt_EmriFirme.Value = My.Settings.Firma_Emri
        report.txt_FAdresa.Value = My.Settings.Firma_Mesto
        report.txt_FZiro1.Value = My.Settings.Firma_Ziro1
        report.txt_FEDB.Value = My.Settings.Firma_EDB
        report.txt_FDeponent1.Value = My.Settings.Firma_Depo1


        ' The report header shows dates as dd.MM.yyyy, while the query gets yyyy-MM-dd.
        report.txt_DatumOD.Value = Format(cmb_OD.Value, "dd.MM.yyyy")
        report.txt_DatumDO.Value = Format(cmb_Do.Value, "dd.MM.yyyy")

        ' The logo is read from "<company name>.jpg" in AppStartup, and a missing file throws
        ' here. Copying into a new Bitmap lets the file image be disposed and its file released at
        ' End Using.
        Using img As Drawing.Image = Drawing.Image.FromFile((AppStartup) & "\" & My.Settings.Firma_Emri & ".jpg")
            report.PictureBox1.Value = New Drawing.Bitmap(img)
        End Using

        Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = report
        ' The viewer and its exit button are raised above the grid so the preview covers the form.
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        btn_izlez_print.BringToFront()
        btn_izlez_print.Visible = True

        Me.ReportViewer1.ReportSource = instanceReportSource
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()

    End Sub


End Class
