' Lists, computes, prints and deletes one building's monthly invoices. On load, month and year
' default to today and both combos are filled before refreshGrid runs, because the grid query
' reads those controls. Presmetaj reads the building's charge rows and asks Kthe_Dolg for each
' client's earlier balance. It then inserts one mat_clean_faktura row per charge and posts it to
' mat_promet through Promet_Incizo. Each invoice gets a generated FID, which the grid keeps in
' column 10 and which deletion uses to remove both the invoice and its posting.
Option Compare Text

Imports MySql.Data.MySqlClient

''' <summary>
''' The ObveLix edition's monthly invoices (mat_clean_faktura): those of one building, month and
''' year, one row per flat. "Пресметај" invoices the building's month from its charges per client
''' (mat_clean_art_par of that building, month and year), each with the client's debt so far, and
''' posts each invoice to the client's account in mat_promet; Print prints the chosen flat's
''' invoice (MatEX_Prodazba_Print, "ObveLixFaktura").
''' </summary>
Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Browse_ObveLix
    Inherits System.Windows.Forms.Form

    Private Sub MatEX_Prodazba_Izlezni_Fakturi_Browse_ObveLix_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Today's month and year are set first, so the first grid load shows the current month.
        t_Mesec.Value = Today.Month
        t_Godina.Value = Today.Year
        mbush_cmb(cmb_Zgrada, "SELECT Objekt_Konto, CONCAT(Objekt_Konto, ' - ', Objekt_Opis, ' - ', Objekt_Adresa) AS EMRI FROM kat_objekt ORDER BY Objekt_Konto")
        mbush_cmb(cmb_ProdMesto, "SELECT NjesiaPune_Konto, CONCAT(NjesiaPune_Konto,'  -  ',NjesiaPune_Emri) AS EMRI FROM njesia_pune")
        ' This is set after the list is loaded, so the value can match a loaded row. The building
        ' combo gets no default.
        cmb_ProdMesto.Value = My.Settings.Firma_NjesiPune
        refreshGrid()
    End Sub

    ''' <summary>
    ''' Fills an UltraCombo from a query whose first column is the key and whose second column is
    ''' EMRI. Column 0 becomes the value and is hidden, and column 1 is widened, so the column order
    ''' in the query matters. On a failed query the error is shown and the combo keeps its old
    ''' source.
    ''' </summary>
    Sub mbush_cmb(ByVal cmb As Infragistics.Win.UltraWinGrid.UltraCombo, ByVal sql As String)
        Dim DS As New DataSet
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim da As New MySqlDataAdapter(sql, conn)
            da.Fill(DS, "TABELA")
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try
        cmb.DataSource = DS
        cmb.DataMember = ""
        ' The value member is taken from the first column's name, so one helper serves both
        ' kat_objekt and njesia_pune.
        cmb.ValueMember = DS.Tables(0).Columns(0).ColumnName
        cmb.DisplayMember = "EMRI"
        cmb.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb.DisplayLayout.Bands(0).Columns(1).Width = 350
    End Sub

    ''' <summary>
    ''' Reloads the grid with one row per FID for the chosen building, month and year. Amount and
    ''' total are summed and the debt is maximised over that FID's rows.
    ''' </summary>
    Public Sub refreshGrid()
        DG.Rows.Clear()
        Dim DT As New DataTable
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim da As New MySqlDataAdapter("SELECT mat_clean_fakt_Zgrada, mat_clean_fakt_Mesec, mat_clean_fakt_God, mat_clean_fakt_BrStan, mat_clean_fakt_BrFakt, mat_clean_fakt_Konto, " & _
                                           " mat_clean_fakt_KlientIme, SUM(mat_clean_fakt_IznosSoDDV), MAX(mat_clean_fakt_Dolg), SUM(mat_clean_fakt_Vkupno), mat_clean_fakt_FID FROM mat_clean_faktura " & _
                                           " WHERE mat_clean_fakt_Zgrada LIKE CONCAT(@zgrada, '%') AND mat_clean_fakt_Mesec = @mesec AND mat_clean_fakt_God = @godina " & _
                                           " GROUP BY mat_clean_fakt_FID ORDER BY mat_clean_fakt_Zgrada, mat_clean_fakt_BrStan", conn)
            ' The building is matched as a prefix, so an empty combo lists every building of the
            ' month, and "12" also matches "123".
            da.SelectCommand.Parameters.AddWithValue("@zgrada", NotNull(cmb_Zgrada.Value, ""))
            ' A missing month or year becomes 0, and Presmetaj never stores such a month, so no
            ' invoices appear.
            da.SelectCommand.Parameters.AddWithValue("@mesec", NotNull(t_Mesec.Value, 0))
            da.SelectCommand.Parameters.AddWithValue("@godina", NotNull(t_Godina.Value, 0))
            da.Fill(DT)
            conn.Close()
        Catch ex As Exception
            ' After the message DT stays empty, so the grid, already cleared, remains empty.
            MsgBox(ex.ToString)
        End Try
        ' Copies the 11 query columns by position into grid columns 0 to 10. Print reads columns 0
        ' to 3 (building, month, year, flat), and delete reads the FID in column 10.
        For i As Integer = 0 To DT.Rows.Count - 1
            DG.Rows.Add()
            For k As Integer = 0 To 10
                DG.Item(k, i).Value = DT.Rows(i).Item(k)
            Next
        Next
    End Sub

    ''' <summary>
    ''' A client's balance in mat_promet (debit minus credit) before the given date.
    ''' </summary>
    Public Function Kthe_Dolg(ByVal Klient_ID As Integer, ByVal Datum As Date) As Double
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            ' Tipovi_Kupuvac is pasted into the SQL text as the IN list. IFNULL gives 0 for a
            ' client with no postings. For example, debit 5000 and credit 3000 give 2000.
            Dim cmd As New MySqlCommand("SELECT IFNULL(SUM(MatProm_Dolzi) - SUM(MatProm_Pobaruva), 0) FROM mat_promet WHERE MatProm_Klient_ID = @klient AND MatProm_TipDok IN (" & MatEX_Kartica_klienti.Tipovi_Kupuvac & ") AND DATE(MatProm_DataEvd) < @datum", conn)
            cmd.Parameters.AddWithValue("@klient", Klient_ID)
            ' Only postings dated strictly before Datum count, so anything dated on the invoice
            ' day itself is left out.
            cmd.Parameters.AddWithValue("@datum", Format(Datum, "yyyy-MM-dd"))
            Dim r As Double = CDbl(cmd.ExecuteScalar())
            conn.Close()
            Return r
        Catch ex As Exception
            ' After the message the function returns 0, so the invoice is written with no earlier
            ' debt.
            MsgBox(ex.ToString)
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Invoices the chosen building's month: one invoice per client charge row, numbered on from
    ''' the month's highest number, dated the first of the month and due after the client's payment
    ''' term. A building, month or year that is missing, or a month already invoiced, stops it.
    ''' </summary>
    Public Function Presmetaj(ByVal Zgrada As String, ByVal Mesec As Integer, ByVal Godina As Integer, ByVal OE As String) As Integer
        If Zgrada = "" Or Mesec < 1 Or Mesec > 12 Or Godina < 2000 Then
            MsgBox("Изберете објект, месец и година", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Return 0
        End If
        ' The first of the month serves as the invoice date, the cut-off for the debt and the base
        ' for the due date.
        Dim Datum As New Date(Godina, Mesec, 1)
        Dim DT As New DataTable
        Dim rbr As Integer = 0
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            ' The duplicate check matches the building exactly, unlike the grid's prefix match.
            Dim chk As New MySqlCommand("SELECT COUNT(*) FROM mat_clean_faktura WHERE mat_clean_fakt_Zgrada = @zgrada AND mat_clean_fakt_Mesec = @mesec AND mat_clean_fakt_God = @godina", conn)
            chk.Parameters.AddWithValue("@zgrada", Zgrada)
            chk.Parameters.AddWithValue("@mesec", Mesec)
            chk.Parameters.AddWithValue("@godina", Godina)
            If CInt(chk.ExecuteScalar()) > 0 Then
                conn.Close()
                MsgBox("За овој објект и месец фактурите се веќе пресметани", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                Return 0
            End If
            ' Numbering runs across every building of the month. If the month's highest Rbr is 14,
            ' this run's invoices get 15, 16 and so on.
            Dim nr As New MySqlCommand("SELECT IFNULL(MAX(mat_clean_fakt_Rbr), 0) FROM mat_clean_faktura WHERE mat_clean_fakt_Mesec = @mesec AND mat_clean_fakt_God = @godina", conn)
            nr.Parameters.AddWithValue("@mesec", Mesec)
            nr.Parameters.AddWithValue("@godina", Godina)
            rbr = CInt(nr.ExecuteScalar())
            ' The loop reads this result by position: 0 account, 1 name, 2 user count, 3 total
            ' charge, 4 net, 5 gross, 6 VAT, 7 client ID, 8 to 10 address parts, 11 payment term
            ' and 12 document number. The LEFT JOIN keeps charges with no matching client, whose
            ' ID then reads as null.
            Dim da As New MySqlDataAdapter("SELECT mat_out_Clean_Konto, mat_out_Clean_Emri, mat_out_Clean_BrKorisnici, mat_out_Clean_VkupIznos, mat_out_Clean_IznosBezDDV, mat_out_Clean_IznosSoDDV, " & _
                                           " mat_out_Clean_DDVIzlez, klient.Klient_ID, klient.Klient_Rruga, klient.Klient_RrugaNr, klient.Klient_Vendi, IFNULL(klient.Klient_AfatPagese, 0), mat_out_Clean_DokBr " & _
                                           " FROM mat_clean_art_par LEFT JOIN klient ON klient.Klient_Konto_Sub = mat_out_Clean_Konto " & _
                                           " WHERE mat_out_Clean_Zgrada = @zgrada AND mat_out_Clean_Mesec = @mesec AND mat_out_Clean_Godina = @godina ORDER BY mat_out_Clean_ID", conn)
            da.SelectCommand.Parameters.AddWithValue("@zgrada", Zgrada)
            da.SelectCommand.Parameters.AddWithValue("@mesec", Mesec)
            da.SelectCommand.Parameters.AddWithValue("@godina", Godina)
            da.Fill(DT)
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return 0
        End Try
        ' With no charge rows nothing is written and 0 is returned, as in every other stop.
        If DT.Rows.Count = 0 Then
            MsgBox("За овој објект и месец нема внесени трошоци", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Return 0
        End If
        ' broj counts the rows processed. It is stored as the flat number and returned as the
        ' invoice count.
        Dim broj As Integer = 0
        For Each r As DataRow In DT.Rows
            rbr = rbr + 1
            broj = broj + 1
            Dim Klient_ID As Integer = NotNull(r.Item(7), 0)
            Dim dolg As Double = 0
            ' Only charges joined to a client get an earlier debt. The rest keep 0.
            If Klient_ID <> 0 Then dolg = Kthe_Dolg(Klient_ID, Datum)
            Dim iznosSoDDV As Double = NotNull(r.Item(5), 0.0)
            Dim rok As Integer = NotNull(r.Item(11), 0)
            ' The FID joins the current time to the second, the building code and the running
            ' number. The grid groups on it and delete keys on it.
            Dim FID As String = Format(Now, "yyyyMMddHHmmss") & Zgrada & rbr
            ' The invoice number is the running number followed by the two-digit month, a slash
            ' and the year, so number 15 in month 3 starts "1503/".
            Dim BrFakt As String = rbr & Mesec.ToString.PadLeft(2, "0") & "/" & Godina
            Try
                Dim conn As New MySqlConnection(My.Settings.DBConnStr)
                conn.Open()
                Dim cmd As New MySqlCommand("INSERT INTO mat_clean_faktura (mat_clean_fakt_ProdMest, mat_clean_fakt_Zgrada, mat_clean_fakt_BrKorisnici, mat_clean_fakt_Mesec, mat_clean_fakt_God, mat_clean_fakt_BrStan, " & _
                    " mat_clean_fakt_BrKorisnik, mat_clean_fakt_BrFakt, mat_clean_fakt_Datum, mat_clean_fakt_Rok, mat_clean_fakt_DatumDo, mat_clean_fakt_Rbr, mat_clean_fakt_Konto, mat_clean_fakt_Naziv, " & _
                    " mat_clean_fakt_TroshOpis, mat_clean_fakt_VkupTrosh, mat_clean_fakt_IznosBezDDV, mat_clean_fakt_IznosSoDDV, mat_clean_fakt_DDVStapka, mat_clean_fakt_DDVIzlez, mat_clean_fakt_Dolg, " & _
                    " mat_clean_fakt_Vkupno, mat_clean_fakt_KlientIme, mat_clean_fakt_KlientAdresa, mat_clean_fakt_KlientMesto, mat_clean_fakt_CelDoznaka, mat_clean_fakt_FirIme, mat_clean_fakt_FirAdresa, " & _
                    " mat_clean_fakt_Ziro1, mat_clean_fakt_Depo1, mat_clean_fakt_DateTimeCreate, mat_clean_fakt_User, mat_clean_fakt_FID) VALUES " & _
                    " (@oe, @zgrada, @brkor, @mesec, @godina, @brstan, @konto, @brfakt, @datum, @rok, @datumdo, @rbr, @konto, @naziv, @opis, @vkuptrosh, @bezddv, @soddv, @stapka, @ddv, @dolg, " & _
                    " @vkupno, @ime, @adresa, @mesto, @cel, @firime, @firadresa, @ziro, @depo, @now, @user, @fid)", conn)
                Dim bezDDV As Double = NotNull(r.Item(4), 0.0)
                cmd.Parameters.AddWithValue("@oe", If(OE, ""))
                cmd.Parameters.AddWithValue("@zgrada", Zgrada)
                cmd.Parameters.AddWithValue("@brkor", CInt(NotNull(r.Item(2), 0.0)))
                cmd.Parameters.AddWithValue("@mesec", Mesec)
                cmd.Parameters.AddWithValue("@godina", Godina)
                cmd.Parameters.AddWithValue("@brstan", broj)
                cmd.Parameters.AddWithValue("@konto", NotNull(r.Item(0), ""))
                cmd.Parameters.AddWithValue("@brfakt", BrFakt)
                cmd.Parameters.AddWithValue("@datum", Format(Datum, "yyyy-MM-dd"))
                cmd.Parameters.AddWithValue("@rok", rok)
                ' The due date is the first of the month plus the term in days, so a term of 15
                ' falls on the 16th.
                cmd.Parameters.AddWithValue("@datumdo", Format(Datum.AddDays(rok), "yyyy-MM-dd"))
                cmd.Parameters.AddWithValue("@rbr", rbr)
                cmd.Parameters.AddWithValue("@naziv", NotNull(r.Item(1), ""))
                cmd.Parameters.AddWithValue("@opis", NotNull(r.Item(12), ""))
                cmd.Parameters.AddWithValue("@vkuptrosh", NotNull(r.Item(3), 0.0))
                cmd.Parameters.AddWithValue("@bezddv", bezDDV)
                cmd.Parameters.AddWithValue("@soddv", iznosSoDDV)
                ' The rate is the VAT over the net amount: 1180 with 180 VAT on 1000 is 18 %.
                cmd.Parameters.AddWithValue("@stapka", If(bezDDV <> 0, rumb(NotNull(r.Item(6), 0.0) / bezDDV * 100), 0))
                cmd.Parameters.AddWithValue("@ddv", NotNull(r.Item(6), 0.0))
                cmd.Parameters.AddWithValue("@dolg", dolg)
                ' The amount to pay adds the earlier debt to the gross amount: 1180 plus 2000
                ' gives 3180.
                cmd.Parameters.AddWithValue("@vkupno", iznosSoDDV + dolg)
                cmd.Parameters.AddWithValue("@ime", NotNull(r.Item(1), ""))
                cmd.Parameters.AddWithValue("@adresa", NotNull(r.Item(8), "") & " " & NotNull(r.Item(9), ""))
                cmd.Parameters.AddWithValue("@mesto", NotNull(r.Item(10), ""))
                cmd.Parameters.AddWithValue("@cel", "Фактура " & BrFakt)
                cmd.Parameters.AddWithValue("@firime", My.Settings.Firma_Emri)
                cmd.Parameters.AddWithValue("@firadresa", My.Settings.Firma_Adresa & " " & My.Settings.Firma_AdresaBr)
                cmd.Parameters.AddWithValue("@ziro", My.Settings.Firma_Ziro1)
                cmd.Parameters.AddWithValue("@depo", My.Settings.Firma_Depo1)
                cmd.Parameters.AddWithValue("@now", Format(Now, "yyyy-MM-dd"))
                cmd.Parameters.AddWithValue("@user", My.Settings.App_user_id)
                cmd.Parameters.AddWithValue("@fid", FID)
                cmd.ExecuteNonQuery()
                conn.Close()
            Catch ex As Exception
                MsgBox(ex.ToString)
                ' A failed insert skips only this row's posting. rbr and broj were already
                ' advanced, so the number is used up and the row is still counted.
                Continue For
            End Try
            If Klient_ID <> 0 Then
                ' Only charges with a client are posted to the client's account, on the debit side
                ' for the gross amount. Document type "663556" and the FID are the two values
                ' delete matches on.
                Promet_Incizo("663556", If(OE, ""), NotNull(r.Item(0), ""), "D", Datum, rbr, "Фактура " & BrFakt, "D", iznosSoDDV, 0, FID, My.Settings.App_user_id, Now, rok, "", Klient_ID)
            End If
        Next
        Return broj
    End Function

    Private Sub btn_new_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_new.Click
        ' The invoice count is not used. The grid is refreshed whether or not anything was
        ' written.
        Presmetaj(NotNull(cmb_Zgrada.Value, ""), NotNull(t_Mesec.Value, 0), NotNull(t_Godina.Value, 0), NotNull(cmb_ProdMesto.Value, ""))
        refreshGrid()
    End Sub

    ''' <summary>
    ''' Double-clicking a grid row prints the same way as the button. The building, month, year and
    ''' flat are taken from grid columns 0 to 3.
    ''' </summary>
    Private Sub btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Print.Click, DG.DoubleClick
        If DG.CurrentRow Is Nothing Then Exit Sub
        Dim r As Integer = DG.CurrentRow.Index
        Dim frm As New MatEX_Prodazba_Print
        frm.Par_llojPrint = "ObveLixFaktura"
        frm.par_Konto = DG.Item(0, r).Value
        frm.Par_Mesec = DG.Item(1, r).Value
        frm.Par_Godina = DG.Item(2, r).Value
        frm.Par_Stan = DG.Item(3, r).Value
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Deletes the chosen invoice and its posting in the client's account.
    ''' </summary>
    Private Sub btn_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_delete.Click
        If DG.CurrentRow Is Nothing Then Exit Sub
        If MessageBox.Show("Дали сте сигурни дека сакате да ја избришете фактурата ?", "ВНИМАНИЕ !!!!  /  KUJDES !!!!", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then Exit Sub
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand("DELETE FROM mat_clean_faktura WHERE mat_clean_fakt_FID = @fid; DELETE FROM mat_promet WHERE MatProm_FID = @fid AND MatProm_TipDok = '663556'", conn)
            ' The FID comes from grid column 10, so the second statement removes only this
            ' invoice's posting.
            cmd.Parameters.AddWithValue("@fid", DG.Item(10, DG.CurrentRow.Index).Value)
            cmd.ExecuteNonQuery()
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        refreshGrid()
    End Sub

    ''' <summary>
    ''' Leaving the building, month or year field reloads the grid for the new choice.
    ''' </summary>
    Private Sub cmb_Zgrada_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Zgrada.Leave, t_Mesec.Leave, t_Godina.Leave
        refreshGrid()
    End Sub

    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

End Class
