' Computes the yearly depreciation of fixed assets and shows it for correction. Presmetaj_Godina
' reads the assets in scope for the chosen year, runs each through Presmetaj for 12 months and
' rewrites amortizim_pres inside one transaction. Mbush then reloads the grid from that table.
' Otvori hands the selected row's ID to Fin_Osn_Presmetka_browse_Par and reloads the grid after
' that dialog closes, so corrections made there appear.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports Telerik.Reporting

''' <summary>
''' The depreciation of the working year: Пресметај builds one amortizim_pres row per asset
''' (AmortPres_ID = Amort_ID, as Fin_Osn_Presmetka_browse_Par reads it back), the row opens in
''' Fin_Osn_Presmetka_browse_Par for correction, and Печати prints Rpt_Amortizacija.
''' </summary>
Partial Public Class Fin_Osn_Presmetka_amort_Par
    Inherits System.Windows.Forms.Form

    Private Sub Fin_Osn_Presmetka_amort_Par_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Falls back to the calendar year when the working-year setting is not numeric.
        t_godina.Value = If(IsNumeric(My.Settings.Prg_Rabotna_Godina), CDec(My.Settings.Prg_Rabotna_Godina), Today.Year)
        Mbush()
    End Sub

    ''' <summary>
    ''' One asset's depreciation as Fin_Osn_Presmetka_browse_Par.Matematika reckons it: the current
    ''' value is purchase + revaluation - depreciation booked so far, the monthly amount is
    ''' current value * rate / months, and the period amount is the rounded monthly amount * months.
    ''' Returns {current value, monthly, period amount}.
    ''' </summary>
    Friend Shared Function Presmetaj(ByVal nabVred As Double, ByVal revalor As Double, ByVal vkupAmort As Double, ByVal procent As Double, ByVal meseci As Integer) As Double()
        Dim tekovna As Double = nabVred + revalor - vkupAmort
        ' A zero or negative month count still returns the current value, with both depreciation
        ' figures zero.
        If meseci <= 0 Then Return New Double() {tekovna, 0, 0}
        ' Example: 12000 purchase, 0 revaluation, 2000 booked, 20 percent and 12 months give
        ' current value 10000 and a monthly amount of 10000 * 0.2 / 12 before rumb. The period
        ' amount is that rounded monthly figure times 12.
        Dim mesecno As Double = rumb(tekovna * (procent / 100) / meseci)
        Return New Double() {tekovna, mesecno, rumb(mesecno * meseci)}
    End Function

    ''' <summary>Rebuilds amortizim_pres for godina from the assets; depreciation booked so far is last year's amortgod figure, else the card's total (Amort_Llog_Shuma).</summary>
    Friend Shared Sub Presmetaj_Godina(ByVal godina As Integer)
        Dim DT As New DataTable
        Using CONN As New MySqlConnection(My.Settings.DBConnStr)
            ' Takes assets with no Amort_Data_Pun, or with one in the chosen year or earlier.
            ' Column order matters: R(6) to R(9) below read purchase, revaluation, percent and the
            ' unnamed booked-so-far expression by position.
            Dim DA As New MySqlDataAdapter("SELECT Amort_ID, Amort_Konto, Amort_Konto_Sub, Amort_Konto_Pop, Amort_Konto_Pop_Sub, Amort_Kto_Grupa, Amort_CmimiFurn, " &
                                           "Amort_Revalorizacija_Vlera, Amort_Perqind_Amort, IFNULL((SELECT AmortGod_Vlera FROM amortgod WHERE AmortGod_AmortID = Amort_ID AND AmortGod = @pred LIMIT 1), Amort_Llog_Shuma) " &
                                           "FROM amortizim WHERE Amort_Data_Pun IS NULL OR YEAR(Amort_Data_Pun) <= @godina", CONN)
            DA.SelectCommand.Parameters.AddWithValue("@pred", godina - 1)
            DA.SelectCommand.Parameters.AddWithValue("@godina", godina)
            DA.Fill(DT)
            ' Fill has already opened and closed the connection on its own. It is opened here only
            ' for the transaction.
            CONN.Open()
            Using TR As MySqlTransaction = CONN.BeginTransaction()
                ' The whole table is cleared, not just one year's rows, so after a run it holds
                ' only this run's assets.
                Dim DEL As New MySqlCommand("DELETE FROM amortizim_pres", CONN, TR)
                DEL.ExecuteNonQuery()
                For Each R As DataRow In DT.Rows
                    Dim nab As Double = NotNull(R(6), 0.0), rev As Double = NotNull(R(7), 0.0), vkup As Double = NotNull(R(9), 0.0)
                    Dim pct As Double = NotNull(R(8), 0.0)
                    Dim v() As Double = Presmetaj(nab, rev, vkup, pct, 12)
                    Dim INS As New MySqlCommand("INSERT INTO amortizim_pres (AmortPres_ID, AmortPres_Konto, AmortPres_KontoSub, AmortPres_KorKonto, AmortPres_KorKontoSub, AmortPres_Grupa, " &
                                                "AmortPres_NabVred, AmortPres_RevalorVred, AmortPres_VkupAmort, AmortPres_Tekovna, AmortPres_PorcAmort, AmortPres_Meseci, AmortPres_AmortMesecno, AmortPres_Amortizzacija) " &
                                                "VALUES (@id, @konto, @kontosub, @kor, @korsub, @grupa, @nab, @rev, @vkup, @tek, @pct, 12, @mes, @amort)", CONN, TR)
                    INS.Parameters.AddWithValue("@id", R(0))
                    INS.Parameters.AddWithValue("@konto", NotNull(R(1), ""))
                    INS.Parameters.AddWithValue("@kontosub", NotNull(R(2), ""))
                    INS.Parameters.AddWithValue("@kor", NotNull(R(3), ""))
                    INS.Parameters.AddWithValue("@korsub", NotNull(R(4), ""))
                    INS.Parameters.AddWithValue("@grupa", NotNull(R(5), 0))
                    INS.Parameters.AddWithValue("@nab", nab)
                    INS.Parameters.AddWithValue("@rev", rev)
                    INS.Parameters.AddWithValue("@vkup", vkup)
                    INS.Parameters.AddWithValue("@tek", v(0))
                    INS.Parameters.AddWithValue("@pct", pct)
                    INS.Parameters.AddWithValue("@mes", v(1))
                    INS.Parameters.AddWithValue("@amort", v(2))
                    INS.ExecuteNonQuery()
                Next
                ' If any insert throws, Commit is never reached and disposing the transaction
                ' rolls back, undoing the delete and the earlier inserts.
                TR.Commit()
            End Using
        End Using
    End Sub

    Friend Sub Mbush()
        Dim DT As New DataTable
        Try
            Using CONN As New MySqlConnection(My.Settings.DBConnStr)
                ' The LEFT JOIN keeps computed rows whose asset is no longer in amortizim, showing
                ' them with an empty name.
                Dim DA As New MySqlDataAdapter("SELECT AmortPres_ID AS ID, Amort_Konto_Emri AS Назив, AmortPres_Konto AS Конто, AmortPres_NabVred AS НабавнаВредност, AmortPres_VkupAmort AS Отпишано, " &
                                               "AmortPres_Tekovna AS Тековна, AmortPres_PorcAmort AS Процент, AmortPres_Meseci AS Месеци, AmortPres_AmortMesecno AS Месечно, AmortPres_Amortizzacija AS Амортизација " &
                                               "FROM amortizim_pres LEFT JOIN amortizim ON Amort_ID = AmortPres_ID ORDER BY AmortPres_ID", CONN)
                DA.Fill(DT)
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
        ' After a failed query the grid is bound to an empty table.
        DG.DataSource = DT
    End Sub

    Private Sub btn_Presmetaj_Click(sender As Object, e As EventArgs) Handles btn_Presmetaj.Click
        Try
            Presmetaj_Godina(CInt(t_godina.Value))
        Catch ex As Exception
            MsgBox("Новиот Упис нее направен, ве молиме проверете податоците или имате проблеми со поврзувањето  (" & ex.Message & ")", vbCritical + vbOKOnly, "Внимание !!!!")
        End Try
        ' Runs even after a failure, so the grid shows the table as it stands after the rollback.
        Mbush()
    End Sub

    Private Sub Otvori()
        If DG.CurrentRow Is Nothing Then Exit Sub
        Dim F As New Fin_Osn_Presmetka_browse_Par
        ' Both IDs come from column 0 because each amortizim_pres row is keyed by its asset's
        ' Amort_ID.
        F.Par_AmortID = CInt(DG.CurrentRow.Cells(0).Value)
        F.Par_PresID = CInt(DG.CurrentRow.Cells(0).Value)
        F.Par_Emri = NotNull(DG.CurrentRow.Cells(1).Value, "").ToString
        F.ShowDialog()
        ' Reloads so that corrections saved in the dialog show up in the grid.
        Mbush()
    End Sub

    Private Sub btn_Otvori_Click(sender As Object, e As EventArgs) Handles btn_Otvori.Click
        Otvori()
    End Sub

    Private Sub DG_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellDoubleClick
        ' Row index -1 is the header row, and double-clicking it opens nothing.
        If e.RowIndex >= 0 Then Otvori()
    End Sub

    Private Sub btn_Pecati_Click(sender As Object, e As EventArgs) Handles btn_Pecati.Click
        Dim Rpt As New Rpt_Amortizacija
        ' The report's data source gets its provider and connection string from the application
        ' settings at run time.
        Rpt.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        Rpt.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        Dim Print As New FRM_Report_Print
        Print.Par_Report = Rpt
        Print.ShowDialog()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
