' Builds printed listings of outgoing documents in the embedded Telerik report viewer, and handles
' actions on the selected row of grid DG: recording a paid amount, deleting a document with its
' linked rows, and opening a print form. Both print methods fill the same report class,
' Rpt_MatEX_Faktura_Browse. They set its SQL data source to a query built from the filter controls
' (cmb_ProdMesto, cmb_kupuvac, cmb_OD, cmb_Do, opt_plateno) and copy the same company header
' values from My.Settings. The viewer and btn_izlez_print are shown together and hidden together
' by btn_izlez_print_Click. The delete steps share the _deleteFailed flag. Grid cells are read by
' fixed column index (0, 4, 5, 7, 9, 14, 17), so those positions must stay stable.
Option Compare Text
Imports Jalvelix.My
Imports MySql.Data.MySqlClient
Imports Telerik.Reporting
Imports Telerik.ReportViewer.Common
Imports Telerik.ReportViewer
Imports Telerik.Reporting.Data
Imports Telerik.ReportViewer.WinForms
Imports System.Data
Imports Telerik.Reporting.Processing
Imports Telerik.Reporting.OpenXmlRendering

Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Browse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lists header rows from mat_findok_out with no grouping. query1 is a raw SQL fragment that
    ''' either ends in AND or is blank, and it is spliced in right after WHERE.
    ''' </summary>
    Public Sub _Print_KNIG()
        Dim query As String
        Dim query1 As String

        ' With Option Compare Text, these string tests ignore case. "999" removes the ProdMesto
        ' condition entirely, so the WHERE clause begins with the Kupuvac test.
        If cmb_ProdMesto.Value = "999" Then
            query1 = " "             'sve da go prikaze vo izvestajot
        ElseIf cmb_ProdMesto.Value = "" Or cmb_ProdMesto.Value = Nothing Then
            query1 = " (mat_findok_out.Mat_FinDok_Out_ProdMesto = '' OR mat_findok_out.Mat_FinDok_Out_ProdMesto IS NULL ) AND "
        Else
            ' Any other selection is an exact match against @ProdMesto.
            query1 = " Mat_FinDok_Out_ProdMesto = @ProdMesto AND  "
        End If


        Dim query_kupuvac As String
        ' Nothing becomes "", so LIKE CONCAT(@Kupuvac, '%') turns into LIKE '%', which matches
        ' every non-NULL value. A value such as "120" is a prefix match and also matches "1205".
        If cmb_kupuvac.Value = Nothing Then
            query_kupuvac = ""
        Else
            query_kupuvac = cmb_kupuvac.Value
        End If

        ' KUPEMRI comes from konplan_anal by account and falls back to klient when that subquery
        ' finds no row. DATE() drops the time part, so both dates are inclusive. The Komercialist
        ' LIKE '%' test only drops rows where it is NULL. In MySQL, a NULL in any column of the
        ' IZNOSBEZDDV or DDVja additions makes that whole sum NULL.
        query = "SELECT Mat_FinDok_Out_ProdMesto AS PR, mat_findok_out.Mat_FinDok_Out_DataDok AS DATUM, mat_findok_out.Mat_FinDok_Out_DataDO AS DATUMDO, mat_findok_out.Mat_FinFok_Out_TipDok AS TIP, " _
                & "mat_findok_out.Mat_FinDok_Out_BrDok AS BRDOK, mat_findok_out.Mat_FinDok_Out_BrFakt AS BRFAKT, mat_findok_out.Mat_FinDok_Out_Opis  AS OPIS, " _
                 & "mat_findok_out.Mat_FinDok_Out_Kupuvac AS KUPUVAC, " _
                 & "	IFNULL( ( SELECT konplan_anal.Anal_Emri FROM 	konplan_anal " _
                    & "WHERE 	Anal_konto = mat_findok_out.Mat_FinDok_Out_Kupuvac ), ( SELECT 	klient.Klient_Emri FROM klient WHERE klient.Klient_Konto_Sub = mat_findok_out.Mat_FinDok_Out_Kupuvac  ) ) AS KUPEMRI, " _
                 & "mat_findok_out.Mat_FinDok_Out_VkupIznos AS IZNOSFAKT, (mat_findok_out.Mat_FinDok_Out_ProdVred5 + mat_findok_out.Mat_FinDok_Out_ProdVred18 + mat_findok_out.Mat_FinDok_Out_Usluga5 + mat_findok_out.Mat_Findok_Out_Usluga18 ) AS IZNOSBEZDDV, " _
                 & "( mat_findok_out.Mat_FinDok_Out_DDV5 + mat_findok_out.Mat_FinDok_Out_DDV18 + mat_findok_out.Mat_FinDok_Out_DDV10 + mat_findok_out.Mat_FinDok_Out_Usluga5ddv + mat_findok_out.Mat_FinDok_Out_Usluga18ddv) AS DDVja, mat_findok_out.Mat_FinDok_Out_FID  AS FID  FROM mat_findok_out WHERE	" & query1 & " Mat_FinDok_Out_Kupuvac LIKE CONCAT(@Kupuvac, '%') AND mat_findok_out.Mat_FinDok_Out_Komercialist LIKE '" & "%'" _
        & " AND DATE(mat_findok_out.Mat_FinDok_Out_DataDok) BETWEEN '" & Format(cmb_OD.Value, "yyyy-MM-dd") & "' AND '" & Format(cmb_Do.Value, "yyyy-MM-dd") & "' " _
         & " AND ( mat_findok_out.Mat_FinFok_Out_TipDok LIKE '663550' OR mat_findok_out.Mat_FinFok_Out_TipDok LIKE '663552' OR mat_findok_out.Mat_FinFok_Out_TipDok LIKE '000101' ) " _
        & " ORDER BY 	mat_findok_out.Mat_FinDok_Out_BrDok DESC "


        ' The report reads its own data through MySqlClient, using the settings connection string
        ' and this text query. Parameters are bound by name.
        Dim report1 As New Rpt_MatEX_Faktura_Browse
        report1.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        report1.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        report1.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        report1.RPT_SQL.SelectCommand = query
        ' Appending "" turns Nothing into an empty string. The parameter is added even when query1
        ' does not refer to it.
        report1.RPT_SQL.Parameters.Add("@ProdMesto", System.Data.DbType.String, cmb_ProdMesto.Value & "")
        report1.RPT_SQL.Parameters.Add("@Kupuvac", System.Data.DbType.String, query_kupuvac)

        report1.txt_EmriFirme.Value = My.Settings.Firma_Emri
        report1.txt_FAdresa.Value = My.Settings.Firma_Mesto
        report1.txt_FZiro1.Value = My.Settings.Firma_Ziro1
        report1.txt_FEDB.Value = My.Settings.Firma_EDB
        report1.txt_FDeponent1.Value = My.Settings.Firma_Depo1
        report1.txt_DatumOD.Value = Format(cmb_OD.Value, "dd.MM.yyyy")
        report1.txt_DatumDO.Value = Format(cmb_Do.Value, "dd.MM.yyyy")

        ' The logo path is AppStartup\<Firma_Emri>.jpg. Copying it into a new Bitmap lets Using
        ' dispose the loaded image, and so release the file, while the report keeps the copy. If
        ' the file is missing, Image.FromFile throws and the viewer is never shown.
        Using img As Image = Image.FromFile(AppStartup & "\" & My.Settings.Firma_Emri & ".jpg")
            report1.PictureBox1.Value = New Bitmap(img)
        End Using

        Dim instanceReportSource1 As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource1.ReportDocument = report1


        ' Viewer and close button are placed over the grid; btn_izlez_print_Click reverses exactly
        ' these four steps.
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        btn_izlez_print.BringToFront()
        btn_izlez_print.Visible = True

        ' The source must be assigned before RefreshReport, which renders it in print-preview
        ' layout.
        Me.ReportViewer1.ReportSource = instanceReportSource1
        Me.ReportViewer1.ViewMode = ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
    End Sub


    ''' <summary>
    ''' Lists line rows from mat_stavki_out grouped into one row per document, with summed amounts.
    ''' Here query1 is a parameter value, not a SQL fragment.
    ''' </summary>
    Public Sub _Print_MAT()
        Dim query As String

        Dim query_kupuvac As String
        If cmb_kupuvac.Value = Nothing Then
            query_kupuvac = ""
        Else
            query_kupuvac = cmb_kupuvac.Value
        End If

        Dim query1 As String
        ' Nothing and "999" both become "", so the prefix test LIKE CONCAT('', '%') accepts any
        ' non-NULL ProdMesto. Unlike _Print_KNIG, an empty selection gets no special case, and a
        ' value such as "1" also matches "12".
        If cmb_ProdMesto.Value = Nothing Or cmb_ProdMesto.Value = "999" Then
            query1 = ""
        Else
            query1 = cmb_ProdMesto.Value
        End If

        ' opt_plateno picks a HAVING filter. 0 adds none. 1 keeps rows with a positive paid amount
        ' that differs from the rounded total. 2 keeps rows whose DatumDO is now or earlier. 3
        ' keeps rows whose rounded total equals the paid amount. Any other value leaves _plateno
        ' Nothing, which concatenates as empty. Example: lines of 100.40 and 50.30 sum to 150.70,
        ' which rounds to 151. A paid amount of 151 passes option 3, and 150 passes option 1. A
        ' paid amount of 0 fails option 1 because the IF yields 0.
        Dim _plateno As String
        If opt_plateno.Value = 0 Then
            _plateno = ""
        ElseIf opt_plateno.Value = 1 Then
            _plateno = " HAVING IF(Mat_Stavki_Out_PlatenoIznos > 0, ROUND(SUM(Mat_Stavki_Out_IznosSoDDV)) <> Mat_Stavki_Out_PlatenoIznos,0) "
        ElseIf opt_plateno.Value = 2 Then
            _plateno = " HAVING NOW() >=  Mat_Stavki_Out_DatumDO "
        ElseIf opt_plateno.Value = 3 Then
            _plateno = " HAVING ROUND(SUM(Mat_Stavki_Out_IznosSoDDV)) = Mat_Stavki_Out_PlatenoIznos "
        End If

        ' A numeric selection is matched as an account prefix; anything else is matched as a
        ' prefix of Anal_Emri. Only the first query below uses this; the second always matches on
        ' the account.
        Dim _codeString As String = ""
        If IsNumeric(cmb_kupuvac.Value) = True Then
            _codeString = "Mat_Stavki_Out_Kupuvac LIKE CONCAT(@Kupuvac, '%') "
        Else
            _codeString = "Anal_Emri LIKE CONCAT(@Kupuvac, '%') "
        End If

        ' When the setting is 0, names come from an inner join to konplan_anal, so lines whose
        ' account has no konplan_anal row are dropped. Otherwise each name comes from a subquery
        ' on klient and no line is dropped for a missing name.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            query = " SELECT " _
                   & "mat_stavki_out.Mat_Stavki_Out_ProdMesto as PR, mat_stavki_out.Mat_Stavki_Out_Datum as DATUM, mat_stavki_out.Mat_Stavki_Out_DatumDO as DATUMDO, mat_stavki_out.Mat_Stavki_Out_TipDok as TIP, " _
                   & "mat_stavki_out.Mat_Stavki_Out_BrDok as BRDOK, mat_stavki_out.Mat_Stavki_Out_BrFakt as BRFAKT, mat_stavki_out.Mat_Stavki_Out_Kupuvac AS KUPUVAC, " _
                   & "konplan_anal.Anal_Emri AS KUPEMRI, " _
                   & "Sum( mat_stavki_out.Mat_Stavki_Out_IznosSoDDV) AS IZNOSFAKT, Sum( mat_stavki_out.Mat_Stavki_Out_IznosBezDDV) AS IZNOSBEZDDV, Sum( mat_stavki_out.Mat_Stavki_Out_PresDDV) AS DDVja, " _
                   & "mat_stavki_out.Mat_Stavki_Out_FID AS FID, Mat_Stavki_Out_Opis AS OPIS, Mat_Stavki_Out_PlatenoIznos  " _
                   & "FROM mat_stavki_out , konplan_anal WHERE mat_stavki_out.Mat_Stavki_Out_Kupuvac = konplan_anal.Anal_konto AND " _
                   & "mat_stavki_out.Mat_Stavki_Out_ProdMesto LIKE CONCAT(@ProdMesto, '%') AND " _
                   & "(Mat_Stavki_Out_TipDok Like '663550' OR Mat_Stavki_Out_TipDok Like '663552') " _
                   & " AND " & _codeString _
                   & " AND " _
                   & "DATE(mat_stavki_out.Mat_Stavki_Out_Datum) BETWEEN '" & Format(cmb_OD.Value, "yyyy-MM-dd") & "' AND '" & Format(cmb_Do.Value, "yyyy-MM-dd") & "' " _
                   & " GROUP BY mat_stavki_out.Mat_Stavki_Out_ProdMesto, mat_stavki_out.Mat_Stavki_Out_Datum, mat_stavki_out.Mat_Stavki_Out_DatumDO, mat_stavki_out.Mat_Stavki_Out_TipDok, mat_stavki_out.Mat_Stavki_Out_BrDok, " _
                   & "mat_stavki_out.Mat_Stavki_Out_BrFakt, mat_stavki_out.Mat_Stavki_Out_Kupuvac, konplan_anal.Anal_Emri, Mat_Stavki_Out_Opis " _
                   & _plateno _
                   & "  ORDER BY mat_stavki_out.Mat_Stavki_Out_BrDok DESC ;"
        Else
            ' FID and PlatenoIznos are selected without being grouped, so MySQL returns them from
            ' one line of each group. That is enough because Update_Mt_Stavki_Uplata writes the
            ' same paid amount to every line of a FID.
            query = " SELECT " _
                   & "mat_stavki_out.Mat_Stavki_Out_ProdMesto AS PR, mat_stavki_out.Mat_Stavki_Out_Datum AS DATUM,mat_stavki_out.Mat_Stavki_Out_DatumDO AS DATUMDO,mat_stavki_out.Mat_Stavki_Out_TipDok AS TIP,mat_stavki_out.Mat_Stavki_Out_BrDok AS BRDOK," _
                   & "mat_stavki_out.Mat_Stavki_Out_BrFakt AS BRFAKT,mat_stavki_out.Mat_Stavki_Out_Kupuvac as KUPUVAC,(SELECT klient.Klient_Emri FROM klient WHERE klient.Klient_Konto_Sub = mat_stavki_out.Mat_Stavki_Out_Kupuvac) as KUPEMRI,Sum(mat_stavki_out.Mat_Stavki_Out_IznosSoDDV ) " _
                   & "as IZNOSFAKT,Sum(mat_stavki_out.Mat_Stavki_Out_IznosBezDDV) as IZNOSBEZDDV,Sum(mat_stavki_out.Mat_Stavki_Out_PresDDV) as DDVja,mat_stavki_out.Mat_Stavki_Out_FID as FID,Mat_Stavki_Out_Opis as OPIS, Mat_Stavki_Out_PlatenoIznos  FROM mat_stavki_out  WHERE mat_stavki_out.Mat_Stavki_Out_ProdMesto LIKE CONCAT(@ProdMesto, '%') AND " _
                   & "(Mat_Stavki_Out_TipDok Like '663550' OR Mat_Stavki_Out_TipDok Like '663552') " _
                   & "AND mat_stavki_out.Mat_Stavki_Out_Kupuvac LIKE CONCAT(@Kupuvac, '%') AND " _
                   & "DATE(mat_stavki_out.Mat_Stavki_Out_Datum) BETWEEN '" & Format(cmb_OD.Value, "yyyy-MM-dd") & "' AND '" & Format(cmb_Do.Value, "yyyy-MM-dd") & "' " _
                   & " GROUP BY mat_stavki_out.Mat_Stavki_Out_ProdMesto, mat_stavki_out.Mat_Stavki_Out_Datum, mat_stavki_out.Mat_Stavki_Out_DatumDO, mat_stavki_out.Mat_Stavki_Out_TipDok, mat_stavki_out.Mat_Stavki_Out_BrDok, " _
                   & "mat_stavki_out.Mat_Stavki_Out_BrFakt, mat_stavki_out.Mat_Stavki_Out_Kupuvac, Mat_Stavki_Out_Opis " _
                   & _plateno _
                   & " ORDER BY mat_stavki_out.Mat_Stavki_Out_BrDok DESC ;"
        End If

        Dim report1 As New Rpt_MatEX_Faktura_Browse
        report1.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        report1.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        report1.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        report1.RPT_SQL.SelectCommand = query
        ' @Kupuvac takes the raw combo value, with Nothing turned into "", so an empty selection
        ' matches every account.
        report1.RPT_SQL.Parameters.Add("@ProdMesto", System.Data.DbType.String, query1)
        report1.RPT_SQL.Parameters.Add("@Kupuvac", System.Data.DbType.String, cmb_kupuvac.Value & "")

        report1.txt_EmriFirme.Value = My.Settings.Firma_Emri
        report1.txt_FAdresa.Value = My.Settings.Firma_Mesto
        report1.txt_FZiro1.Value = My.Settings.Firma_Ziro1
        report1.txt_FEDB.Value = My.Settings.Firma_EDB
        report1.txt_FDeponent1.Value = My.Settings.Firma_Depo1
        report1.txt_DatumOD.Value = Format(cmb_OD.Value, "dd.MM.yyyy")
        report1.txt_DatumDO.Value = Format(cmb_Do.Value, "dd.MM.yyyy")

        Using img As Image = Image.FromFile(AppStartup & "\" & My.Settings.Firma_Emri & ".jpg")
            report1.PictureBox1.Value = New Bitmap(img)
        End Using

        Dim instanceReportSource1 As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource1.ReportDocument = report1


        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        btn_izlez_print.BringToFront()
        btn_izlez_print.Visible = True

        Me.ReportViewer1.ReportSource = instanceReportSource1
        Me.ReportViewer1.ViewMode = ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Hides the viewer and its button so the grid is usable again.
    ''' </summary>
    Private Sub btn_izlez_print_Click(sender As Object, e As EventArgs) Handles btn_izlez_print.Click
        btn_izlez_print.SendToBack()
        btn_izlez_print.Visible = False
        ReportViewer1.SendToBack()
        ReportViewer1.Visible = False
    End Sub

    ''' <summary>
    ''' Acts only when the grid has rows and column 4 of the current row is numeric. _Iznos_Drugi is
    ''' zeroed before the modal dialog opens. A nonzero value after ShowDialog returns is written as
    ''' the paid amount for the row's FID, and the grid reloads; zero writes nothing.
    ''' </summary>
    Private Sub UltraButton1_Click(sender As Object, e As EventArgs) Handles UltraButton1.Click
        If DG.RowCount > 0 Then
            If IsNumeric(DG.Item(4, DG.CurrentRow.Index).Value) = True Then

                _Iznos_Drugi = 0
                Dim frm As New MatEX_Financii_Kupuvaci_Par
                frm.mbush_cmb_ProdaznoMesto()
                frm.mbush_cmb_Klient()
                ' The dialog is prefilled from the current row: FID from column 14, the
                ' rumb-processed amount from column 9, Kupuvac from column 7, description from
                ' column 5 and ProdMesto from column 0. The type is fixed and the date is today.
                frm.Par_OldFID = DG.Item(14, DG.CurrentRow.Index).Value
                frm.cmb_data.Value = Now.Date
                frm.t_iznos.Value = rumb(DG.Item(9, DG.CurrentRow.Index).Value)
                frm.Par_Kupuvac = DG.Item(7, DG.CurrentRow.Index).Value
                frm.par_llojforme = "Insert"
                frm.t_opis.Text = DG.Item(5, DG.CurrentRow.Index).Value
                frm.cmb_OE.Value = DG.Item(0, DG.CurrentRow.Index).Value
                frm.cmb_tip.Value = "663550"

                frm.ShowDialog()

                If _Iznos_Drugi <> 0 Then
                    Update_Mt_Stavki_Uplata(_Iznos_Drugi, DG.Item(14, DG.CurrentRow.Index).Value)
                    refreshGrid()
                End If


            End If
        End If

    End Sub
    ''' <summary>
    ''' Sets the same paid amount, passed through rumb, on every mat_stavki_out line with this FID.
    ''' _Print_MAT relies on this when it compares a summed total with one line's PlatenoIznos.
    ''' Errors are shown in a message box and not rethrown, so the caller still refreshes the grid.
    ''' </summary>
    Public Sub Update_Mt_Stavki_Uplata(_PlatenIznos As Double, _fid As String)
        Dim StrSql As String = "UPDATE mat_stavki_out SET " _
        & "Mat_Stavki_Out_PlatenoIznos = @Mat_Stavki_Out_PlatenoIznos" _
       & " WHERE Mat_Stavki_Out_FID = @Mat_Stavki_Out_FID;"


        Dim x = New MySqlCommand
        Try
            Using sqlConnection1 As New MySqlConnection(My.Settings.DBConnStr)

            sqlConnection1.Open()

            With x
                .CommandText = StrSql
                .Connection = sqlConnection1
                .Parameters.AddWithValue("@Mat_Stavki_Out_PlatenoIznos", rumb(_PlatenIznos))
                .Parameters.AddWithValue("@Mat_Stavki_Out_FID", _fid)
                .ExecuteNonQuery()
            End With
            sqlConnection1.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Clearing the komercialist filter reloads the grid at once.
    ''' </summary>
    Private Sub cmb_komercialist_EditorButtonClick(sender As Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_komercialist.EditorButtonClick
        cmb_komercialist.Value = ""
        refreshGrid()
    End Sub

    Private Sub cmb_komercialist_Leave(sender As Object, e As EventArgs) Handles cmb_komercialist.Leave
        refreshGrid()
    End Sub

    ''' <summary>
    ''' Deletion runs only when Prg_llojProgrami is "KNIG"; for any other value the button does
    ''' nothing.
    ''' </summary>
    Private Sub UltraButton2_Click(sender As Object, e As EventArgs) Handles btn_brishi.Click
        If My.Settings.Prg_llojProgrami = "KNIG" Then
            Key_Delete_KNIG()
        End If
    End Sub
    ''' <summary>
    ''' Set to True by Delete_Nagol_Old and Delete_MatFinDok_Old_Stavki when they hit an error. It
    ''' is read only by the delete chain in Key_Delete_KNIG.
    ''' </summary>
    Private _deleteFailed As Boolean

    ''' <summary>
    ''' Asks for confirmation first. Yes runs the delete chain on the current row and then reloads
    ''' the grid; No only reloads.
    ''' </summary>
    Public Sub Key_Delete_KNIG()
        Dim result As DialogResult = MessageBox.Show("Сте избрале Бришење на Документ, Со оваа постапка се бришат и книжењата кои одговараат на овој документ во Финансиско. Дали сте Сигурни ? ", "ВНИМАНИЕ !!!!", MessageBoxButtons.YesNo)
        If result = DialogResult.Yes Then
            If (DG.Rows.Count > 0) Then
                If (DG.CurrentRow.Index) >= 0 Then

                    ' Column 14 holds the FID that links the header, its lines and the ledger
                    ' rows.
                    Dim _FID As String = DG.Item(14, DG.CurrentRow.Index).Value

                    ' The order is: ledger entries found by a description equal to the FID, then
                    ' item lines by FID and document number, then the header by the ID in column
                    ' 17. Each step commits on its own connection, so an error in a step is shown
                    ' and stops the steps after it, but leaves the earlier deletes in place.
                    _deleteFailed = False
                    Delete_Nagol_Old(_FID)
                    If Not _deleteFailed Then Delete_MatFinDok_Old_Stavki(_FID, DG.Item(4, DG.CurrentRow.Index).Value)
                    If Not _deleteFailed Then Delete_MatFinDok_Old(DG.Item(17, DG.CurrentRow.Index).Value)

                    refreshGrid()

                End If
            End If
        ElseIf result = DialogResult.No Then
            refreshGrid()
        End If
    End Sub

    ''' <summary>
    ''' Deletes every Fin_Stav row whose description exactly equals the FID. No matching rows is not
    ''' an error and lets the chain continue.
    ''' </summary>
    Public Sub Delete_Nagol_Old(FistavFID As String)
        Dim _query As String = " DELETE FROM Fin_Stav  WHERE Fin_Stav_pershkrim=@Fin_Stav_pershkrim"
        Dim sqlcmd As New MySqlCommand
        Try
            Using sqlConnection1 As New MySqlConnection(My.Settings.DBConnStr)

            sqlConnection1.Open()
            With sqlcmd
                .CommandText = _query
                .Connection = sqlConnection1
                .Parameters.AddWithValue("@Fin_Stav_pershkrim", FistavFID)
                .ExecuteNonQuery()
            End With
            sqlConnection1.Close()
            End Using
        Catch ex As Exception
            _deleteFailed = True
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the header by its numeric ID; the grid value from column 17 is converted to Integer
    ''' when the call is made. An error is only shown in a message box, and as the last step nothing
    ''' follows it.
    ''' </summary>
    Public Sub Delete_MatFinDok_Old(MatFinDok_ID As Integer)
        Dim _query As String = " DELETE FROM mat_findok_out  WHERE mat_FinDok_Out_ID=@mat_FinDok_Out_ID"
        Dim sqlcmd As New MySqlCommand
        Try
            Using sqlConnection1 As New MySqlConnection(My.Settings.DBConnStr)

            sqlConnection1.Open()
            With sqlcmd
                .CommandText = _query
                .Connection = sqlConnection1
                .Parameters.AddWithValue("@mat_FinDok_Out_ID", MatFinDok_ID)
                .ExecuteNonQuery()
            End With
            sqlConnection1.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes only lines that match both the FID and the document number from column 4. The
    ''' parameters are named, so the order they are added in does not matter.
    ''' </summary>
    Public Sub Delete_MatFinDok_Old_Stavki(OldFid As String, brdok As Integer)
        Dim _query As String = " DELETE FROM mat_stavki_out  WHERE Mat_Stavki_Out_FID=@Mat_Stavki_Out_FID and Mat_Stavki_Out_BrDok=@Mat_Stavki_Out_BrDok"
        Dim sqlcmd As New MySqlCommand
        Try
            Using sqlConnection1 As New MySqlConnection(My.Settings.DBConnStr)

            sqlConnection1.Open()
            With sqlcmd
                .CommandText = _query
                .Connection = sqlConnection1

                .Parameters.AddWithValue("@Mat_Stavki_Out_BrDok", brdok)
                .Parameters.AddWithValue("@Mat_Stavki_Out_FID", OldFid)
                .ExecuteNonQuery()
            End With
            sqlConnection1.Close()
            End Using
        Catch ex As Exception
            _deleteFailed = True
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' For type "663551", mbush_DG_Filter_Isprat is called with the current filters. refreshGrid
    ''' then runs for every type, including after that call.
    ''' </summary>
    Private Sub cmb_vrsta_Dok_Leave(sender As Object, e As EventArgs) Handles cmb_vrsta_Dok.Leave
        If cmb_vrsta_Dok.Value = "663551" Then
            mbush_DG_Filter_Isprat(cmb_ProdMesto.Value, cmb_kupuvac.Value, cmb_OD.Value, cmb_Do.Value, "")
        End If
        refreshGrid()
    End Sub

    ''' <summary>
    ''' Opens MatEX_Prodazba_Print for the current row. The FID comes from column 14, and the
    ''' Clen32, e-mail and name values are looked up from column 7, together with the FID for
    ''' Clen32. Document kind and print kind are fixed strings.
    ''' </summary>
    Private Sub ШтампајФактураToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ШтампајФактураToolStripMenuItem.Click
        If DG.Rows.Count > 0 Then
            Dim frm As New MatEX_Prodazba_Print
            frm.Par_Clen32 = _kthe_Clen32(DG.Item(14, DG.CurrentRow.Index).Value, DG.Item(7, DG.CurrentRow.Index).Value)
            frm.Par_LlojDokumenti = "FKISP"
            frm.Par_FID = DG.Item(14, DG.CurrentRow.Index).Value
            frm.Par_llojPrint = "Faktura"
            frm.par_Email = _Kthe_Email_Klient(DG.Item(7, DG.CurrentRow.Index).Value)
            frm.par_Emri = _Kthe_Emri_Klient(DG.Item(7, DG.CurrentRow.Index).Value)
            frm.ShowDialog()
        End If
    End Sub
End Class
