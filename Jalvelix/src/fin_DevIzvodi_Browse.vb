' Option Compare Text makes string comparisons in this file case-insensitive. DT_Stavki holds the
' rows of the statement being edited and is bound to DG_Stavki. Nov_Izvod swaps in an empty table
' with the next number, and Otvori fills it from the rows stored under the chosen number.
' btn_Snimi checks the rows, converts each through Presmetaj and rewrites every stored row of that
' number in one transaction. The number in t_izvodbr is the key for reading, replacing and
' deleting, while the currency, date and 103 account are written to every row of the statement.
Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' The foreign-currency bank statements (fin_dev_izvod, one row per paid document): the list of
''' statements above, the rows of the chosen or a new one below. Each row holds the document (FID),
''' its amount and rate, and the bank's amount, rate and fee; Сними works out the denar amounts and
''' the exchange difference and replaces the statement's rows.
''' </summary>
Partial Public Class fin_DevIzvodi_Browse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nov_Izvod and Otvori replace this table rather than clearing it, so each of them must bind
    ''' the grid again as its last step.
    ''' </summary>
    Dim DT_Stavki As DataTable

    Private Sub fin_DevIzvodi_Browse_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Nov_Izvod leaves the currency and the 103 account alone, so these defaults hold only for
        ' the first statement. A new statement started after Otvori keeps the values of the one
        ' that was opened.
        t_valuta.Text = "EUR"
        t_konto103.Text = "103"
        Mbush()
        Nov_Izvod()
    End Sub

    Friend Sub Mbush()
        Dim DT As New DataTable
        Try
            Using CONN As New MySqlConnection(My.Settings.DBConnStr)
                ' Rows are grouped by number and currency, so rows of one number stored with two
                ' currencies would show as two lines. Датум is the earliest row date, and the
                ' amounts are sums over the statement's rows.
                Dim DA As New MySqlDataAdapter("SELECT Dev_IzvodBr AS Извод, MIN(Dev_data) AS Датум, Dev_Valuta AS Валута, SUM(Dev_Banka_Iznos) AS Износ, " &
                                               "SUM(Dev_Banka_Den_Iznos) AS Денари, SUM(Dev_Kursna_Razlika) AS КурснаРазлика FROM fin_dev_izvod " &
                                               "GROUP BY Dev_IzvodBr, Dev_Valuta ORDER BY Dev_IzvodBr DESC", CONN)
                DA.Fill(DT)
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
        ' If the query failed, DT is empty and the grid is cleared rather than left showing old
        ' data.
        DG.DataSource = DT
    End Sub

    Private Function Prazni_Stavki() As DataTable
        Dim T As New DataTable
        ' Column order matters. Otvori adds rows by position, in the order of its SELECT, so a new
        ' column must be placed here to match.
        T.Columns.Add("Документ", GetType(String))
        T.Columns.Add("Опис", GetType(String))
        T.Columns.Add("ИзносДок", GetType(Double))
        T.Columns.Add("КурсДок", GetType(Double))
        T.Columns.Add("ИзносБанка", GetType(Double))
        T.Columns.Add("КурсБанка", GetType(Double))
        T.Columns.Add("Провизија", GetType(Double))
        T.Columns.Add("КонтоКД", GetType(String))
        T.Columns.Add("КонтоЖС", GetType(String))
        Return T
    End Function

    Private Sub Nov_Izvod()
        t_izvodbr.Text = Nr_Izvod_Nov().ToString
        txt_Datum.Value = Today
        DT_Stavki = Prazni_Stavki()
        DG_Stavki.DataSource = DT_Stavki
    End Sub

    Friend Shared Function Nr_Izvod_Nov() As Integer
        Using CONN As New MySqlConnection(My.Settings.DBConnStr)
            ' IFNULL turns the MAX of an empty table into 0, so the first statement is number 1.
            ' The number is only read here; nothing is stored under it until Сними inserts rows.
            Dim C As New MySqlCommand("SELECT IFNULL(MAX(Dev_IzvodBr), 0) + 1 FROM fin_dev_izvod", CONN)
            CONN.Open()
            Return CInt(C.ExecuteScalar())
        End Using
    End Function

    ''' <summary>
    ''' One row's denar figures: {document in denars, bank in denars, fee in denars, exchange
    ''' difference}. The difference is what the bank paid in denars less what the document booked:
    ''' 100 EUR booked at 61.5 and paid at 61.7 gives 20.
    ''' </summary>
    Friend Shared Function Presmetaj(ByVal dokIznos As Double, ByVal dokKurs As Double, ByVal bankaIznos As Double, ByVal bankaKurs As Double, ByVal provizija As Double) As Double()
        ' Each product is rounded to 2 decimals before the difference is taken. The fee is
        ' converted at the bank rate, so a fee of 2 at 61.7 gives 123.4.
        Dim dokDen As Double = Math.Round(dokIznos * dokKurs, 2)
        Dim bankaDen As Double = Math.Round(bankaIznos * bankaKurs, 2)
        Return New Double() {dokDen, bankaDen, Math.Round(provizija * bankaKurs, 2), Math.Round(bankaDen - dokDen, 2)}
    End Function

    Private Sub Otvori()
        If DG.CurrentRow Is Nothing Then Exit Sub
        ' Cell 0 is the Извод column from Mbush, which holds the statement number.
        Dim br As Integer = CInt(DG.CurrentRow.Cells(0).Value)
        Dim T As New DataTable
        Using CONN As New MySqlConnection(My.Settings.DBConnStr)
            Dim DA As New MySqlDataAdapter("SELECT Dev_Dok_FID, Dev_Opis, Dev_Dok_Dev_Iznos, Dev_Dok_kurs, Dev_Banka_Iznos, Dev_Banka_Kurs, Dev_Banka_Dev_Prov, Dev_KD_Konto, Dev_ZS_Konto, " &
                                           "Dev_data, Dev_Valuta, Dev_103Konto FROM fin_dev_izvod WHERE Dev_IzvodBr = @br ORDER BY Dev_Int_Br", CONN)
            DA.SelectCommand.Parameters.AddWithValue("@br", br)
            DA.Fill(T)
        End Using
        DT_Stavki = Prazni_Stavki()
        For Each R As DataRow In T.Rows
            ' Positions 0 to 8 follow the SELECT order and map onto the columns of Prazni_Stavki.
            ' Positions 9 to 11 are statement-level values, which are read from the first row
            ' only.
            DT_Stavki.Rows.Add(R(0), R(1), R(2), R(3), R(4), R(5), R(6), R(7), R(8))
        Next
        t_izvodbr.Text = br.ToString
        If T.Rows.Count > 0 Then
            ' A null date keeps whatever date the picker already shows.
            If Not IsDBNull(T.Rows(0)(9)) Then txt_Datum.Value = CDate(T.Rows(0)(9))
            t_valuta.Text = T.Rows(0)(10).ToString
            t_konto103.Text = T.Rows(0)(11).ToString
        End If
        DG_Stavki.DataSource = DT_Stavki
    End Sub

    Private Sub DG_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellDoubleClick
        If e.RowIndex >= 0 Then Otvori()
    End Sub

    Private Sub btn_Nov_Click(sender As Object, e As EventArgs) Handles btn_Nov.Click
        Nov_Izvod()
    End Sub

    Private Sub btn_Snimi_Click(sender As Object, e As EventArgs) Handles btn_Snimi.Click
        ' EndEdit commits a cell that is still being edited, so its value is in DT_Stavki before
        ' the checks run.
        DG_Stavki.EndEdit()
        If Trim(t_valuta.Text) = "" Then
            MsgBox("Ве молиме внесете валута.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            t_valuta.Focus() : Exit Sub
        End If
        For Each R As DataRow In DT_Stavki.Rows
            ' A row in the Deleted state is skipped, because reading its fields would throw. The
            ' insert loop skips it in the same way.
            If R.RowState = DataRowState.Deleted Then Continue For
            ' Both rates must be above zero on every row, and one failing row stops the save
            ' before anything is written. Amounts and fees are not checked.
            If NotNull(R("КурсБанка"), 0.0) <= 0 OrElse NotNull(R("КурсДок"), 0.0) <= 0 Then
                MsgBox("Ве молиме внесете курс на документот и курс на банката.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
                Exit Sub
            End If
        Next
        Try
            Using CONN As New MySqlConnection(My.Settings.DBConnStr)
                CONN.Open()
                ' Deleting the old rows and all the inserts share one transaction. If any step
                ' throws, the Using block ends without Commit and disposing the transaction rolls
                ' it back, so the stored statement stays as it was.
                Using TR As MySqlTransaction = CONN.BeginTransaction()
                    Dim DEL As New MySqlCommand("DELETE FROM fin_dev_izvod WHERE Dev_IzvodBr = @br", CONN, TR)
                    ' CInt throws if the number text is not an integer. The exception goes to the
                    ' Catch before the delete runs.
                    DEL.Parameters.AddWithValue("@br", CInt(t_izvodbr.Text))
                    DEL.ExecuteNonQuery()
                    For Each R As DataRow In DT_Stavki.Rows
                        If R.RowState = DataRowState.Deleted Then Continue For
                        Dim v() As Double = Presmetaj(NotNull(R("ИзносДок"), 0.0), NotNull(R("КурсДок"), 0.0), NotNull(R("ИзносБанка"), 0.0), NotNull(R("КурсБанка"), 0.0), NotNull(R("Провизија"), 0.0))
                        Dim INS As New MySqlCommand("INSERT INTO fin_dev_izvod (Dev_IzvodBr, Dev_103Konto, Dev_KD_Konto, Dev_ZS_Konto, Dev_Valuta, Dev_data, Dev_Dok_FID, Dev_Dok_kurs, Dev_Dok_Dev_Iznos, " &
                                                    "Dev_Dok_Den_Iznos, Dev_Banka_Kurs, Dev_Banka_Iznos, Dev_Banka_Dev_Prov, Dev_Banka_Den_Prov, Dev_Zad_103, Dev_Kursna_Razlika, Dev_Banka_Den_Iznos, Dev_Opis, Dev_FID) " &
                                                    "VALUES (@br, @k103, @kd, @zs, @val, @datum, @dok, @dokkurs, @dokiznos, @dokden, @bkurs, @biznos, @bprov, @bprovden, @zad, @razlika, @bden, @opis, @fid)", CONN, TR)
                        INS.Parameters.AddWithValue("@br", CInt(t_izvodbr.Text))
                        INS.Parameters.AddWithValue("@k103", t_konto103.Text)
                        INS.Parameters.AddWithValue("@kd", NotNull(R("КонтоКД"), "").ToString)
                        INS.Parameters.AddWithValue("@zs", NotNull(R("КонтоЖС"), "").ToString)
                        INS.Parameters.AddWithValue("@val", t_valuta.Text)
                        INS.Parameters.AddWithValue("@datum", txt_Datum.Value.Date)
                        INS.Parameters.AddWithValue("@dok", NotNull(R("Документ"), "").ToString)
                        INS.Parameters.AddWithValue("@dokkurs", NotNull(R("КурсДок"), 0.0))
                        INS.Parameters.AddWithValue("@dokiznos", NotNull(R("ИзносДок"), 0.0))
                        INS.Parameters.AddWithValue("@dokden", v(0))
                        INS.Parameters.AddWithValue("@bkurs", NotNull(R("КурсБанка"), 0.0))
                        INS.Parameters.AddWithValue("@biznos", NotNull(R("ИзносБанка"), 0.0))
                        INS.Parameters.AddWithValue("@bprov", NotNull(R("Провизија"), 0.0))
                        INS.Parameters.AddWithValue("@bprovden", v(2))
                        ' Dev_Zad_103 gets the bank amount in denars plus the fee in denars, so
                        ' 6170 + 123.4 gives 6293.4.
                        INS.Parameters.AddWithValue("@zad", v(1) + v(2))
                        INS.Parameters.AddWithValue("@razlika", v(3))
                        INS.Parameters.AddWithValue("@bden", v(1))
                        INS.Parameters.AddWithValue("@opis", NotNull(R("Опис"), "").ToString)
                        ' Every row of statement 12 gets Dev_FID "DEV12", so this value follows
                        ' the statement number, not the row.
                        INS.Parameters.AddWithValue("@fid", "DEV" & t_izvodbr.Text)
                        INS.ExecuteNonQuery()
                    Next
                    TR.Commit()
                End Using
            End Using
        Catch ex As Exception
            MsgBox("Новиот Упис нее направен, ве молиме проверете податоците или имате проблеми со поврзувањето  (" & ex.Message & ")", vbCritical + vbOKOnly, "Внимание !!!!")
            ' After a failure the list is not reloaded, and DT_Stavki keeps the edits so the save
            ' can be tried again.
            Exit Sub
        End Try
        Mbush()
    End Sub

    Private Sub btn_Brishi_Click(sender As Object, e As EventArgs) Handles btn_Brishi.Click
        If DG.CurrentRow Is Nothing Then Exit Sub
        ' Nothing is deleted unless the user answers Yes.
        If MessageBox.Show("Дали да се избрише изводот " & DG.CurrentRow.Cells(0).Value.ToString & " ?", "ВНИМАНИЕ !!!!", MessageBoxButtons.YesNo) <> DialogResult.Yes Then Exit Sub
        Using CONN As New MySqlConnection(My.Settings.DBConnStr)
            Dim DEL As New MySqlCommand("DELETE FROM fin_dev_izvod WHERE Dev_IzvodBr = @br", CONN)
            ' Every row stored under this number is deleted. Nov_Izvod then clears the lower grid,
            ' even if it was showing a different statement.
            DEL.Parameters.AddWithValue("@br", CInt(DG.CurrentRow.Cells(0).Value))
            CONN.Open()
            DEL.ExecuteNonQuery()
        End Using
        Mbush()
        Nov_Izvod()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
