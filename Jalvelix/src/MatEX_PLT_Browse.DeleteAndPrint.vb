' Deletes the selected document after a confirmation in the user's language, sums input and output
' VAT for a period, and builds a print-preview report, while the form's filter and button handlers
' refresh the grid. Every row action reads the grid's current row and uses column 15 as the
' document ID: delete, item print, invoice creation and edit-mode release. Key_Delete and
' Delete_MatStavki_Old share the _deleteFailed flag, which decides whether the second delete runs.
' Option Compare Text makes string comparisons here, including the language Select Case,
' case-insensitive.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing
Imports System.Data
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.ReportViewer.WinForms

Partial Public Class MatEX_PLT_Browse
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Shows the delete warning in the language returned by _gjuha() and records the answer in
    ''' MessageKey as 1 for Yes and 0 for No. Because comparisons are case-insensitive, "MK" also
    ''' matches "mk". Any language code not listed falls back to the same Macedonian text as "mk".
    ''' </summary>
    Public Sub Key_Delete()

        Dim MessageKey As Byte = 0
        Select Case _gjuha()
            Case "mk"
                Dim result As DialogResult = MessageBox.Show("Сте избрале Бришење на Документ, Со оваа постапка се бришат и книжењата кои одговараат на овој документ во Финансиско. Дали сте Сигурни ? ", "ВНИМАНИЕ !!!!", MessageBoxButtons.YesNo)
                If result = DialogResult.Yes Then
                    MessageKey = 1
                Else
                    MessageKey = 0
                End If
            Case "sq"
                Dim result As DialogResult = MessageBox.Show("Keni zgjedhur fshirje të dokumentit, me këtë hap fshihen të gjitha evidencat lidhur me këtë dokument. Jeni të sigurtë ?", "KUJDES !!!!", MessageBoxButtons.YesNo)
                If result = DialogResult.Yes Then
                    MessageKey = 1
                Else
                    MessageKey = 0
                End If
            Case "tr"
                Dim result As DialogResult = MessageBox.Show("Belgeyi Sil'i seçtiniz, Bu prosedür aynı zamanda Mali'deki bu belgeye karşılık gelen girişleri de siler. Emin misiniz ?", "DIKKAT !!!!", MessageBoxButtons.YesNo)
                If result = DialogResult.Yes Then
                    MessageKey = 1
                Else
                    MessageKey = 0
                End If
            Case Else
                Dim result As DialogResult = MessageBox.Show("Сте избрале Бришење на Документ, Со оваа постапка се бришат и книжењата кои одговараат на овој документ во Финансиско. Дали сте Сигурни ? ", "ВНИМАНИЕ !!!!", MessageBoxButtons.YesNo)
                If result = DialogResult.Yes Then
                    MessageKey = 1
                Else
                    MessageKey = 0
                End If
        End Select

        ' Both answers end in refreshGrid. Only Yes, with at least one row and a current row,
        ' reaches the deletes.
        Select Case MessageKey
            Case 1
                If DG.Rows.Count > 0 Then
                    If DG.CurrentRow.Index >= 0 Then
                        ' Column 15 holds the document key. Both delete statements match their
                        ' rows on it, and the print, invoice and edit-mode handlers below read the
                        ' same column.
                        Dim FID As String = DG.Item(15, DG.CurrentRow.Index).Value
                        ' Items are deleted before the ledger postings, each on its own
                        ' connection. Each helper catches and shows its own error; the second
                        ' delete runs only if the first did not fail, and the refresh runs always.
                        _deleteFailed = False
                        Delete_MatStavki_Old(FID)
                        If Not _deleteFailed Then Delete_ETU_Old(FID)
                        refreshGrid()
                    End If
                End If
            Case 0
                refreshGrid()
        End Select
    End Sub

    ''' <summary>
    ''' Reset to False by Key_Delete before each delete sequence. Only Delete_MatStavki_Old sets it
    ''' to True, in its Catch block. Delete_ETU_Old never changes it, so the flag reflects only the
    ''' first delete.
    ''' </summary>
    Private _deleteFailed As Boolean

    ''' <summary>
    ''' Removes every mat_stavki_in row whose Mat_ST_IN_FID equals the given ID, with no limit on
    ''' the row count. A Nothing ID is sent as an empty string rather than as a database NULL.
    ''' </summary>
    Public Sub Delete_MatStavki_Old(ByVal MatFinDok_ID As String)
        Dim sSQL As String = " DELETE FROM mat_stavki_in WHERE Mat_ST_IN_FID=@fid"

        Dim cmd1 As New MySqlCommand
        Dim conn As MySqlConnection = Nothing
        Try
            conn = New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            With cmd1
                .CommandText = sSQL
                .Connection = conn
                ' The ID is passed as a parameter, not spliced into the SQL text, so quotes in it
                ' cannot change the statement.
                .Parameters.AddWithValue("@fid", If(MatFinDok_ID, ""))
                .ExecuteNonQuery()
            End With
            ' Close runs again in Finally. Closing an already closed MySqlConnection does nothing,
            ' so the double call is harmless and the connection is also released when
            ' ExecuteNonQuery throws.
            conn.Close()
        Catch myerror As Exception
            _deleteFailed = True
            MsgBox(myerror.ToString)
        Finally
            If conn IsNot Nothing Then conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as Delete_MatStavki_Old, but for mat_knig_etu rows keyed by Mat_Knig_FID. An
    ''' error here is shown and swallowed without touching _deleteFailed, so Key_Delete still
    ''' refreshes the grid as if the delete had succeeded.
    ''' </summary>
    Public Sub Delete_ETU_Old(ByVal MatFinDok_ID As String)
        Dim sSQL As String = " DELETE FROM mat_knig_etu WHERE mat_knig_etu.Mat_Knig_FID=@fid"
        Dim cmd1 As New MySqlCommand
        Dim conn As MySqlConnection = Nothing
        Try
            conn = New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            With cmd1
                .CommandText = sSQL
                .Connection = conn
                .Parameters.AddWithValue("@fid", If(MatFinDok_ID, ""))
                .ExecuteNonQuery()
            End With
            conn.Close()
        Catch myerror As Exception
            MsgBox(myerror.ToString)
        Finally
            If conn IsNot Nothing Then conn.Close()
        End Try
    End Sub

    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Sums Mat_ST_IN_KIznosDDVVlez over rows whose date falls between the two dates, whose
    ''' document type contains _TipDok, and whose Mat_ST_IN_Pr1 equals prodmes exactly. No return
    ''' type is declared, so the result is an Object holding either 0 or the raw sum.
    ''' </summary>
    Public Function kthe_DDV_IN(ByVal Ngadata As Date, ByVal deridata As Date, ByVal prodmes As String, ByVal _TipDok As String)
        Dim SQL_Vkupno_DDV5 As String = ""
        ' DATE() drops the time part and BETWEEN includes both ends, so both boundary days count
        ' in full. Because the type is wrapped as '%'+value+'%', an empty _TipDok gives '%%',
        ' which matches every non-NULL type; "663" would match both "663001" and "663201".
        SQL_Vkupno_DDV5 = " SELECT Sum(mat_stavki_in.Mat_ST_IN_KIznosDDVVlez) FROM mat_stavki_in" & _
                     " WHERE DATE(mat_stavki_in.Mat_ST_IN_Datum) BETWEEN @datumod AND @datumdo" & _
                     " AND   mat_stavki_in.Mat_ST_IN_TipDok like CONCAT('%', @tipdok, '%') " & _
                     " AND mat_stavki_in.Mat_ST_IN_Pr1 = @prodmes;"

        Dim DT_DDV5 As New DataTable
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As MySqlCommand
            cmd = New MySqlCommand
            DT_DDV5.Clear()
            Dim DA_DDV5 As New MySqlDataAdapter(SQL_Vkupno_DDV5, conn)
            ' Both dates are formatted as yyyy-MM-dd strings, so MySQL compares them with the
            ' DATE() result as calendar dates.
            DA_DDV5.SelectCommand.Parameters.AddWithValue("@datumod", Format(Ngadata, "yyyy-MM-dd"))
            DA_DDV5.SelectCommand.Parameters.AddWithValue("@datumdo", Format(deridata, "yyyy-MM-dd"))
            DA_DDV5.SelectCommand.Parameters.AddWithValue("@tipdok", If(_TipDok, ""))
            DA_DDV5.SelectCommand.Parameters.AddWithValue("@prodmes", If(prodmes, ""))
            DA_DDV5.Fill(DT_DDV5)
            conn.Close()
            End Using
        Catch myerror As Exception
            ' Unlike the delete helpers, this method rethrows after showing the message, so a
            ' database error reaches the caller instead of producing 0.
            MsgBox(myerror.ToString)
            Throw
        End Try
        ' An aggregate query without GROUP BY always returns exactly one row, so Rows(0) exists
        ' even when nothing matches; SUM is then NULL. The method returns 0 when NotNull(..., 0)
        ' gives 0, and otherwise returns the stored sum unchanged.
        If NotNull(DT_DDV5.Rows(0).Item(0), 0) = 0 Then
            kthe_DDV_IN = 0
        Else
            kthe_DDV_IN = DT_DDV5.Rows(0).Item(0)
        End If
    End Function
    ''' <summary>
    ''' Mirrors kthe_DDV_IN, but sums Mat_ST_IN_PDDVIznosIzlez and leaves out rows whose type is
    ''' exactly '663300', even when the substring filter would match them. Errors are rethrown and
    ''' the empty-result handling is the same.
    ''' </summary>
    Public Function kthe_DDV_OUT(ByVal Ngadata As Date, ByVal deridata As Date, ByVal prodmes As String, ByVal _Tipi_Dok As String)
        Dim SQL_Vkupno_DDV5 As String = ""
        SQL_Vkupno_DDV5 = " SELECT Sum(mat_stavki_in.Mat_ST_IN_PDDVIznosIzlez) FROM mat_stavki_in" & _
                     " WHERE DATE(mat_stavki_in.Mat_ST_IN_Datum) BETWEEN @datumod AND @datumdo" & _
                     " AND  mat_stavki_in.Mat_ST_IN_TipDok like CONCAT('%', @tipdok, '%') AND (NOT mat_stavki_in.Mat_ST_IN_TipDok = '663300' OR mat_stavki_in.Mat_ST_IN_TipDok IS NULL)" & _
                     " AND mat_stavki_in.Mat_ST_IN_Pr1 = @prodmes;"
        Dim DT_DDV5 As New DataTable
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As MySqlCommand
            cmd = New MySqlCommand
            DT_DDV5.Clear()
            Dim DA_DDV5 As New MySqlDataAdapter(SQL_Vkupno_DDV5, conn)
            DA_DDV5.SelectCommand.Parameters.AddWithValue("@datumod", Format(Ngadata, "yyyy-MM-dd"))
            DA_DDV5.SelectCommand.Parameters.AddWithValue("@datumdo", Format(deridata, "yyyy-MM-dd"))
            DA_DDV5.SelectCommand.Parameters.AddWithValue("@tipdok", If(_Tipi_Dok, ""))
            DA_DDV5.SelectCommand.Parameters.AddWithValue("@prodmes", If(prodmes, ""))
            DA_DDV5.Fill(DT_DDV5)
            conn.Close()
            End Using
        Catch myerror As Exception
            MsgBox(myerror.ToString)
            Throw
        End Try
        If NotNull(DT_DDV5.Rows(0).Item(0), 0) = 0 Then
            kthe_DDV_OUT = 0
        Else
            kthe_DDV_OUT = DT_DDV5.Rows(0).Item(0)
        End If
    End Function

    ''' <summary>
    ''' The clear button empties the Cmb_OE filter only when the setting Prg_Nivo is above 6. At
    ''' lower levels it only refreshes the grid, so the current selection stays.
    ''' </summary>
    Private Sub Cmb_OE_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles Cmb_OE.EditorButtonClick
        If My.Settings.Prg_Nivo > 6 Then Cmb_OE.Value = Nothing
        refreshGrid()
    End Sub
    Private Sub cmb_klient_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_klient.EditorButtonClick
        cmb_klient.Value = Nothing
        refreshGrid()
    End Sub
    ''' <summary>
    ''' A single handler for four controls: leaving either date box, the client box or the Cmb_OE
    ''' box re-queries the grid.
    ''' </summary>
    Private Sub Cmb_OE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_OD.Leave, cmb_Do.Leave, cmb_klient.Leave, Cmb_OE.Leave
        refreshGrid()
    End Sub
    ''' <summary>
    ''' Builds the report query from the current filters and shows it in the embedded viewer. An
    ''' empty client or Cmb_OE value becomes "", and LIKE CONCAT('', '%') then matches every
    ''' non-NULL value. A value such as "220" matches "220", "22001" and so on, because the match is
    ''' by prefix.
    ''' </summary>
    Private Sub btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Print.Click
        Dim DokTip As String
        If cmb_DokTip.Value = Nothing Then
            DokTip = ""
        Else
            DokTip = cmb_DokTip.Value
        End If

        Dim UstanovaID As String
        If cmb_klient.Value = Nothing Then
            UstanovaID = ""
        Else
            UstanovaID = cmb_klient.Value
        End If

        Dim OE_CMB_Print As String
        If Cmb_OE.Value = Nothing Then
            OE_CMB_Print = ""
        Else
            OE_CMB_Print = Cmb_OE.Value
        End If
        Dim SQL_PrintRpt As String = ""
        ' Prg_Fin_Subanalitika picks the source of the name column. At 0 it is an inner join to
        ' konplan_anal on the account, so rows without a matching account are dropped. Otherwise a
        ' subquery on klient is used, aliased as Anal_Emri so the report gets the same column name
        ' either way. Both branches accept only the two fixed type codes, produce one row per
        ' document number and type, and split the sums by rate 5, 18 and 0.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            SQL_PrintRpt = " SELECT mat_stavki_in.Mat_ST_IN_Pr1, mat_stavki_in.Mat_ST_IN_Datum, mat_stavki_in.Mat_ST_IN_TipDok," & _
            " mat_stavki_in.Mat_ST_IN_BrDok, mat_stavki_in.Mat_ST_IN_Dobavuvac, konplan_anal.Anal_Emri, mat_stavki_in.Mat_ST_IN_BrFaktura," & _
            " Sum( mat_stavki_in.Mat_ST_IN_KIznosBezDDV ) as IznosBez, Sum(mat_stavki_in.Mat_ST_IN_KIznosSoDDV ) as IznosSo ," & _
            " Sum(if( mat_stavki_in.Mat_ST_IN_DDVStapka = 5 ,mat_stavki_in.Mat_ST_IN_KIznosDDVVlez,0) )as DDV5Vlezen," & _
            " Sum(if( mat_stavki_in.Mat_ST_IN_DDVStapka = 18 ,mat_stavki_in.Mat_ST_IN_KIznosDDVVlez,0))as DDV18Vlezen," & _
            " Sum( mat_stavki_in.Mat_ST_IN_MarzaDen * mat_stavki_in.Mat_ST_IN_Kol) as Marza," & _
            " Sum(if( mat_stavki_in.Mat_ST_IN_DDVStapka = 5 ,mat_stavki_in.Mat_ST_IN_PCenaSoDDV * mat_stavki_in.Mat_ST_IN_Kol,0) ) as Vkup5Prod, " & _
            " Sum(if( mat_stavki_in.Mat_ST_IN_DDVStapka = 18 ,mat_stavki_in.Mat_ST_IN_PCenaSoDDV * mat_stavki_in.Mat_ST_IN_Kol,0) )  as Vkup18Prod, " & _
            " Sum(if( mat_stavki_in.Mat_ST_IN_DDVStapka = 0 ,mat_stavki_in.Mat_ST_IN_PCenaSoDDV * mat_stavki_in.Mat_ST_IN_Kol,0) ) as  Vkup0Prod, " & _
            " Sum(if( mat_stavki_in.Mat_ST_IN_DDVStapka = 5 , mat_stavki_in.Mat_ST_IN_PDDVIznosIzlez,0))  as DDV5Izlez," & _
            " Sum(if( mat_stavki_in.Mat_ST_IN_DDVStapka = 18 ,mat_stavki_in.Mat_ST_IN_PDDVIznosIzlez,0)) as DDV18Izlez" & _
            " FROM " & vbTab & "mat_stavki_in, " & vbTab & "konplan_anal" & _
            " WHERE " & vbTab & "mat_stavki_in.Mat_ST_IN_Dobavuvac = konplan_anal.Anal_konto " & _
            " AND (mat_stavki_in.Mat_ST_IN_TipDok LIKE '663001' OR mat_stavki_in.Mat_ST_IN_TipDok LIKE '663201')" & _
            " AND mat_stavki_in.Mat_ST_IN_Dobavuvac LIKE CONCAT(@klient, '%') AND mat_stavki_in.Mat_ST_IN_Pr1 LIKE CONCAT(@oe, '%') AND DATE(mat_stavki_in.Mat_ST_IN_Datum) BETWEEN '" & Format(cmb_OD.Value, "yyyy-MM-dd") & "' AND '" & Format(cmb_Do.Value, "yyyy-MM-dd") & "' " & _
            " GROUP BY mat_stavki_in.Mat_ST_IN_BrDok, mat_stavki_in.Mat_ST_IN_TipDok ORDER BY mat_stavki_in.Mat_ST_IN_BrDok DESC; "
        Else
            ' With the subquery, rows whose supplier has no klient match are kept, and their
            ' Anal_Emri is NULL. If more than one klient row shares the account, MySQL raises a
            ' subquery error.
            SQL_PrintRpt = " SELECT mat_stavki_in.Mat_ST_IN_Pr1, mat_stavki_in.Mat_ST_IN_Datum, mat_stavki_in.Mat_ST_IN_TipDok," & _
                                   " mat_stavki_in.Mat_ST_IN_BrDok, mat_stavki_in.Mat_ST_IN_Dobavuvac, (SELECT klient.Klient_Emri FROM klient WHERE klient.Klient_Konto_Sub = mat_stavki_in.Mat_ST_IN_Dobavuvac) as Anal_Emri , mat_stavki_in.Mat_ST_IN_BrFaktura," & _
            " Sum( mat_stavki_in.Mat_ST_IN_KIznosBezDDV ) as IznosBez, Sum(mat_stavki_in.Mat_ST_IN_KIznosSoDDV ) as IznosSo ," & _
            " Sum(if( mat_stavki_in.Mat_ST_IN_DDVStapka = 5 ,mat_stavki_in.Mat_ST_IN_KIznosDDVVlez,0) )as DDV5Vlezen," & _
            " Sum(if( mat_stavki_in.Mat_ST_IN_DDVStapka = 18 ,mat_stavki_in.Mat_ST_IN_KIznosDDVVlez,0))as DDV18Vlezen," & _
            " Sum( mat_stavki_in.Mat_ST_IN_MarzaDen * mat_stavki_in.Mat_ST_IN_Kol) as Marza," & _
            " Sum(if( mat_stavki_in.Mat_ST_IN_DDVStapka = 5 ,mat_stavki_in.Mat_ST_IN_PCenaSoDDV * mat_stavki_in.Mat_ST_IN_Kol,0) ) as Vkup5Prod, " & _
            " Sum(if( mat_stavki_in.Mat_ST_IN_DDVStapka = 18 ,mat_stavki_in.Mat_ST_IN_PCenaSoDDV * mat_stavki_in.Mat_ST_IN_Kol,0) )  as Vkup18Prod, " & _
            " Sum(if( mat_stavki_in.Mat_ST_IN_DDVStapka = 0 ,mat_stavki_in.Mat_ST_IN_PCenaSoDDV * mat_stavki_in.Mat_ST_IN_Kol,0) ) as  Vkup0Prod, " & _
            " Sum(if( mat_stavki_in.Mat_ST_IN_DDVStapka = 5 , mat_stavki_in.Mat_ST_IN_PDDVIznosIzlez,0))  as DDV5Izlez," & _
            " Sum(if( mat_stavki_in.Mat_ST_IN_DDVStapka = 18 ,mat_stavki_in.Mat_ST_IN_PDDVIznosIzlez,0)) as DDV18Izlez" & _
            " FROM " & vbTab & "mat_stavki_in" & _
            " WHERE   (mat_stavki_in.Mat_ST_IN_TipDok LIKE '663001' OR mat_stavki_in.Mat_ST_IN_TipDok LIKE '663201')" & _
            " AND mat_stavki_in.Mat_ST_IN_Dobavuvac LIKE CONCAT(@klient, '%') AND mat_stavki_in.Mat_ST_IN_Pr1 LIKE CONCAT(@oe, '%') AND DATE(mat_stavki_in.Mat_ST_IN_Datum) BETWEEN '" & Format(cmb_OD.Value, "yyyy-MM-dd") & "' AND '" & Format(cmb_Do.Value, "yyyy-MM-dd") & "' " & _
            " GROUP BY mat_stavki_in.Mat_ST_IN_BrDok, mat_stavki_in.Mat_ST_IN_TipDok ORDER BY mat_stavki_in.Mat_ST_IN_BrDok DESC; "
        End If

        ' The report receives only the SQL text and its two parameters. Telerik's SqlDataSource
        ' runs the query itself when the viewer refreshes, so this form opens no connection for
        ' printing.
        Dim _Report As New Rpt_MatEX_Kalkulacii_Browse

        _Report.RptSQL.ProviderName = "MySql.Data.MySqlClient"
        _Report.RptSQL.ConnectionString = My.Settings.DBConnStr
        _Report.RptSQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        _Report.RptSQL.SelectCommand = SQL_PrintRpt
        ' Parameter names must match the @klient and @oe placeholders in the query text. The
        ' dates, by contrast, are already written into the SQL as yyyy-MM-dd literals.
        _Report.RptSQL.Parameters.Add(New Telerik.Reporting.SqlDataSourceParameter("@klient", System.Data.DbType.String, UstanovaID))
        _Report.RptSQL.Parameters.Add(New Telerik.Reporting.SqlDataSourceParameter("@oe", System.Data.DbType.String, OE_CMB_Print))

        _Report.T_emriFirme.Value = My.Settings.Firma_Emri
        _Report.t_mesto.Value = My.Settings.Firma_Mesto
        _Report.t_ziro.Value = My.Settings.Firma_Ziro1
        _Report.t_edb.Value = My.Settings.Firma_EDB
        _Report.t_edb.Value = My.Settings.Firma_Depo1
        ' The header shows the dates as dd.MM.yyyy, while the query filters with the yyyy-MM-dd
        ' form of the same two values.
        _Report.T_od.Value = Format(cmb_OD.Value, "dd.MM.yyyy")
        _Report.T_DO.Value = Format(cmb_Do.Value, "dd.MM.yyyy")

        ' The logo is read from a file named after the company in the startup folder, and the
        ' method throws if that file is missing. Copying it into a new Bitmap inside Using lets
        ' the file handle be released while the report keeps its own copy.
        Using img As System.Drawing.Image = System.Drawing.Image.FromFile(AppStartup & "\" & My.Settings.Firma_Emri & ".jpg")
            _Report.pictureBox1.Value = New System.Drawing.Bitmap(img)
        End Using
        Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = _Report

        ' The viewer and its exit button are laid over the grid. btn_izlez_print_Click reverses
        ' exactly these four steps.
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        btn_izlez_print.BringToFront()
        btn_izlez_print.Visible = True

        Me.ReportViewer1.ReportSource = instanceReportSource
        ' The report opens in print-preview layout. RefreshReport starts the query and rendering.
        Me.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub btn_izlez_print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_izlez_print.Click
        btn_izlez_print.SendToBack()
        btn_izlez_print.Visible = False
        ReportViewer1.SendToBack()
        ReportViewer1.Visible = False
    End Sub

    Private Sub cmb_DokTip_EditorButtonClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_DokTip.EditorButtonClick
        ' Clears the document-type filter to an empty string rather than Nothing before
        ' re-querying.
        cmb_DokTip.Value = ""
        refreshGrid()
    End Sub

    Private Sub cmb_DokTip_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_DokTip.Leave
        refreshGrid()
    End Sub

    ''' <summary>
    ''' Prints the line items of the current document. The rows are picked by document number
    ''' (column 3), document key (column 15), sales point (column 0) and the year of the date in
    ''' column 1. Only rows whose Mat_ST_IN_Oprema and Mat_St_In_Usluga are both 0 are included.
    ''' </summary>
    Private Sub ШтампајToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ШтампајToolStripMenuItem.Click
        If DG.Rows.Count > 0 Then
            ' Column 1 must hold a value convertible to Date. A row dated in year 2019 gives the
            ' condition YEAR(mat_ST_IN_Datum) = '2019', which MySQL compares numerically.
            Dim pom1_DatumBaza As Date = DG.Item(1, DG.CurrentRow.Index).Value
            Dim pom1_Godina As Integer = pom1_DatumBaza.Year
            ' The grid values are placed inside quoted SQL literals, so each one goes through
            ' MySqlHelper.EscapeString first. The joins to klient and art are inner joins, so an
            ' item line without a matching client or article is not printed.
            Dim SQL_PrintKartica As String = " SELECT mat_stavki_in.Mat_Stavki_In_ID, mat_stavki_in.Mat_ST_IN_TipDok, mat_stavki_in.Mat_ST_IN_Pr1," & _
                " mat_stavki_in.Mat_ST_IN_Pr2, mat_stavki_in.Mat_ST_IN_Pr3, mat_stavki_in.Mat_ST_IN_Dobavuvac, " & _
                " mat_stavki_in.Mat_ST_IN_BrDok, mat_stavki_in.Mat_ST_IN_BrFaktura, mat_stavki_in.Mat_ST_IN_Osnovica5," & _
                " mat_stavki_in.Mat_ST_IN_Osnovica18, mat_stavki_in.Mat_ST_IN_Osnovica0, mat_stavki_in.Mat_ST_IN_Datum, " & _
                " mat_stavki_in.Mat_ST_IN_Rbr, mat_stavki_in.Mat_ST_IN_Sifra, mat_stavki_in.Mat_ST_IN_EdMera," & _
                " mat_stavki_in.Mat_ST_IN_Kol, mat_stavki_in.Mat_ST_IN_KCenaBezDDV, mat_stavki_in.Mat_ST_IN_KCenaSoDDV, " & _
                " mat_stavki_in.Mat_ST_IN_KRabatPos, mat_stavki_in.Mat_ST_IN_KRabatDen, mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV," & _
                " mat_stavki_in.Mat_ST_IN_KEdinCenaSoDDV, mat_stavki_in.Mat_ST_IN_KIznosBezDDV, " & _
                " mat_stavki_in.Mat_ST_IN_KIznosSoDDV, mat_stavki_in.Mat_ST_IN_KEdinDDVVlez, " & _
                " mat_stavki_in.Mat_ST_IN_KIznosDDVVlez, mat_stavki_in.Mat_ST_IN_DDVStapka, mat_stavki_in.Mat_ST_IN_MarzaPer," & _
                " mat_stavki_in.Mat_ST_IN_MarzaDen, " & _
                " mat_stavki_in.Mat_ST_IN_PCenaBezDDV, mat_stavki_in.Mat_ST_IN_PCenaSoDDV, mat_stavki_in.Mat_ST_IN_PIznosSoDDV," & _
                " mat_stavki_in.Mat_ST_IN_PDDVEdinIzlez, mat_stavki_in.Mat_ST_IN_PDDVIznosIzlez, mat_stavki_in.Mat_ST_IN_Oprema, " & _
                " mat_stavki_in.Mat_St_In_Usluga, mat_stavki_in.Mat_ST_IN_FID, mat_stavki_in.Mat_ST_IN_VI, mat_stavki_in.Mat_ST_IN_User," & _
                " mat_stavki_in.Mat_ST_IN_DataTimeRec, art.Art_NrIntern, Art_Emri, Klient_Emri AS Anal_Emri, Klient_ZiroLlog1  FROM " & vbTab & "mat_stavki_in, klient, art " & _
                " WHERE Mat_ST_IN_Klient_ID = Klient_ID AND Mat_ST_IN_Sifra = Art_NrIntern AND mat_stavki_in.Mat_ST_IN_BrDok = '" & MySqlHelper.EscapeString(Convert.ToString(DG.Item(3, DG.CurrentRow.Index).Value)) & "'" & _
                " AND mat_stavki_in.Mat_ST_IN_FID = '" & MySqlHelper.EscapeString(Convert.ToString(DG.Item(15, DG.CurrentRow.Index).Value)) & "' " & _
                " AND mat_stavki_in.Mat_ST_IN_Oprema = 0 AND mat_stavki_in.Mat_St_In_Usluga = 0  AND mat_stavki_in.Mat_ST_IN_Pr1 = '" & MySqlHelper.EscapeString(Convert.ToString(DG.Item(0, DG.CurrentRow.Index).Value)) & "' " & _
                " AND   YEAR(mat_ST_IN_Datum) = '" & pom1_Godina & "' " & _
                " ORDER BY mat_stavki_in.Mat_ST_IN_Rbr ASC "

            ' The print dialog gets the finished SQL together with the raw row values it needs for
            ' its own use. It opens modally, so this handler waits until it closes.
            Dim Mat_VlFakt_Plt_ALL As New Mat_VlezniFakt_Print_PLT_DDVMK
            Mat_VlFakt_Plt_ALL.Par_FID = DG.Item(15, DG.CurrentRow.Index).Value
            Mat_VlFakt_Plt_ALL.PrintSQL = SQL_PrintKartica
            Mat_VlFakt_Plt_ALL.TIP_DOK = DG.Item(2, DG.CurrentRow.Index).Value
            Mat_VlFakt_Plt_ALL.Br_DOK = DG.Item(3, DG.CurrentRow.Index).Value
            Mat_VlFakt_Plt_ALL.Par_Prod_mesto = DG.Item(0, DG.CurrentRow.Index).Value
            Mat_VlFakt_Plt_ALL.Par_Datumi = DG.Item(1, DG.CurrentRow.Index).Value
            Mat_VlFakt_Plt_ALL.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Opens the invoice form for the current document. Its key goes into slot 0 of a two-slot
    ''' array, and slot 1 stays Nothing. The form kind and document type are fixed, and the grid is
    ''' refreshed after the modal form closes.
    ''' </summary>
    Private Sub НаправиФактураToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles НаправиФактураToolStripMenuItem.Click
        If DG.CurrentRow Is Nothing Then Exit Sub
        Dim Ispr_Fakt As New MatEX_Prodazba_Izlezna_Faktura_Par
        Dim pom_ispfakt(1) As String
        pom_ispfakt(0) = DG.Item(15, DG.CurrentRow.Index).Value
        Ispr_Fakt.Par_ispfakt = pom_ispfakt
        Ispr_Fakt.Par_llojforme = "faktura-plt"
        Ispr_Fakt.Par_ProdMesto = DG.Item(0, DG.CurrentRow.Index).Value
        Ispr_Fakt.Par_TipDok = "663550"
        Ispr_Fakt.Par_Klient = ""
        Ispr_Fakt.Par_Opis = ""
        Ispr_Fakt.ShowDialog()
        refreshGrid()
    End Sub

    ''' <summary>
    ''' Applies the edit-mode helpers to the document and then to its items, both keyed by column 15
    ''' and both called with 0. The grid is refreshed afterwards so the change shows.
    ''' </summary>
    Private Sub LejoNdryshiminToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles LejoNdryshiminToolStripMenuItem.Click
        If DG.CurrentRow Is Nothing Then Exit Sub
        _MatFinDok_IN_Edit_mode(DG.Item(15, DG.CurrentRow.Index).Value, 0)
        _MatStavki_IN_Edit_mode(DG.Item(15, DG.CurrentRow.Index).Value, 0)
        refreshGrid()
    End Sub

    ''' <summary>
    ''' Delegates directly to Uplata, which receives no arguments from this form.
    ''' </summary>
    Private Sub UltraButton1_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton1.Click
        Uplata()
    End Sub
End Class
