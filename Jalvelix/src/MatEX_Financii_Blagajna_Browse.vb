' Lists the cash-paid mat_promet rows of one unit and period in the grid DG, and totals its debit
' and credit columns into t_dolz, t_pobaruva and t_saldo. A derived form changes which rows the
' same query returns by setting the protected Par_VidPlac and Par_Filter in its constructor,
' before Load runs. Load fills the unit combo, sets its value and then loads the grid. New, update
' and delete each end by reloading the grid with the current unit and dates, so the totals stay in
' step with the data. Grid column 9 holds MatProm_ID, and update, delete and print read the chosen
' row's ID from it.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid

''' <summary>
''' The cash book: the mat_promet entries paid in cash (MatProm_VidPlac "G") of one organisational
''' unit between two dates, receipts in the debit column and payouts in the credit column, with
''' their totals and the balance. New, changed and chosen entries open MatEX_Financii_Blagajna_Par;
''' Print prints the chosen entry's receipt or payout voucher.
''' </summary>
Partial Public Class MatEX_Financii_Blagajna_Browse
    Inherits System.Windows.Forms.Form

    ' The giro account (MatEX_Financii_ZSmetka_Browse) is the same list with "Z"; the suppliers'
    ' list (MatEX_Financii_Dobavuvaci_Browse) selects by partner instead of by payment. The book's
    ' own entries are those of the types its entry form writes (MatEX_Financii_Blagajna_Par's
    ' cmb_tip); the invoices post their debts with the same payment marks.
    Protected Par_VidPlac As String = "G"
    Protected Par_Filter As String = " mat_promet.MatProm_VidPlac = @vidplac AND mat_promet.MatProm_TipDok IN ('000102', '663800', '663801') "

    Private Sub MatEX_Financii_Blagajna_Browse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmb_OD.Value = _DataMin_Out()
        ' The period ends on the last day of the current year, so entries dated later this year
        ' also show.
        cmb_Do.Value = "31.12." & Now.Year
        ' The combo is filled before its Value is set, so the unit code can match a row.
        mbush_cmb_ProdaznoMesto()
        cmb_OE.Value = My.Settings.Firma_NjesiPune
        mbush_DG_Filter(cmb_OE.Value, cmb_OD.Value, cmb_Do.Value)
    End Sub

    Public Sub mbush_cmb_ProdaznoMesto()
        Dim DT1 As New DataSet
        Dim cmdsel As String = " SELECT njesia_pune.NjesiaPune_Konto, CONCAT(NjesiaPune_Konto,'  -  ',NjesiaPune_Emri) AS EMRI FROM njesia_pune"
        Try
            Dim conndb As New MySqlConnection(My.Settings.DBConnStr)
            conndb.Open()
            Dim dataAdapter As New MySqlDataAdapter(cmdsel, conndb)
            dataAdapter.Fill(DT1, "TABELA")
            conndb.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        cmb_OE.DataSource = DT1
        cmb_OE.DataMember = ""
        cmb_OE.ValueMember = "NjesiaPune_Konto"
        cmb_OE.DisplayMember = "EMRI"
        cmb_OE.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_OE.DisplayLayout.Bands(0).Columns(1).Width = 350
    End Sub

    ''' <summary>
    ''' Lists the unit's entries of the period, newest first; an empty unit lists every unit.
    ''' </summary>
    Sub mbush_DG_Filter(ByVal oe As String, ByVal DataPrej As Date, ByVal dataderi As Date)
        DG.Rows.Clear()
        ' The unit test is a prefix match. Unit "01" also takes rows of "010" and "011". DATE()
        ' drops the time, so entries at any hour of the end date fall inside the period.
        Dim SQLCmd As String = "SELECT mat_promet.MatProm_ProdMesto, mat_promet.MatProm_DataEvd, mat_promet.MatProm_TipDok, mat_promet.MatProm_Klient_ID, klient.Klient_Emri, " & _
                " mat_promet.MatProm_Opis, mat_promet.MatProm_Dolzi, mat_promet.MatProm_Pobaruva, mat_promet.MatProm_FID, mat_promet.MatProm_ID " & _
                " FROM mat_promet LEFT JOIN klient ON mat_promet.MatProm_Klient_ID = klient.Klient_ID " & _
                " WHERE " & Par_Filter & " AND mat_promet.MatProm_ProdMesto LIKE CONCAT(@oe, '%') " & _
                " AND DATE(mat_promet.MatProm_DataEvd) BETWEEN @od AND @do ORDER BY mat_promet.MatProm_DataEvd DESC, mat_promet.MatProm_ID DESC"
        Try
            Dim conndb As New MySqlConnection(My.Settings.DBConnStr)
            Dim DT As New DataTable
            conndb.Open()
            Dim dataAdapter As New MySqlDataAdapter(SQLCmd, conndb)
            dataAdapter.SelectCommand.Parameters.AddWithValue("@vidplac", Par_VidPlac)
            ' A Nothing unit becomes an empty string, so the pattern is just "%".
            dataAdapter.SelectCommand.Parameters.AddWithValue("@oe", If(oe, ""))
            ' The dates are bound as yyyy-MM-dd strings and compared with the DATE() of each
            ' entry.
            dataAdapter.SelectCommand.Parameters.AddWithValue("@od", Format(DataPrej, "yyyy-MM-dd"))
            dataAdapter.SelectCommand.Parameters.AddWithValue("@do", Format(dataderi, "yyyy-MM-dd"))
            dataAdapter.Fill(DT)
            conndb.Close()
            For i As Integer = 0 To DT.Rows.Count - 1
                DG.Rows.Add()
                ' The ten query columns are copied by position. The SELECT order must match the
                ' grid: 6 debit, 7 credit, 8 FID, 9 ID.
                For k As Integer = 0 To 9
                    DG.Item(k, i).Value = DT.Rows(i).Item(k)
                Next
            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        ' The totals are read from the grid, not from DT. After a failed query the cleared grid
        ' gives 0, 0 and 0.
        t_dolz.Value = krijo_Shumat_Posht(6)
        t_pobaruva.Value = krijo_Shumat_Posht(7)
        ' The balance is receipts minus payouts: 1500 in and 400 out leave 1100 in the cash box.
        t_saldo.Value = t_dolz.Value - t_pobaruva.Value
    End Sub

    ''' <summary>
    ''' Adds the cells of one grid column and skips those that are not numeric, such as DBNull or
    ''' empty cells. An empty grid returns 0.
    ''' </summary>
    Function krijo_Shumat_Posht(ByVal kolona_Index As Integer) As Double
        Dim ret As Double = 0
        For m As Integer = 0 To DG.Rows.Count - 1
            If IsNumeric(DG(kolona_Index, m).Value) Then
                ret = ret + DG(kolona_Index, m).Value
            End If
        Next
        Return ret
    End Function

    ''' <summary>
    ''' VI is "V" for a receipt or "I" for a payout. The combos are filled before the unit is copied
    ''' so the value can bind. Par_VidPlac is passed on, so a derived list writes its own payment
    ''' mark. The grid reloads once the dialog closes, whether or not anything was saved.
    ''' </summary>
    Sub Nov_Zapis(ByVal VI As String)
        Dim frm As New MatEX_Financii_Blagajna_Par
        frm.Par_VI = VI
        frm.Par_VidPlac = Par_VidPlac
        frm.Par_llojforme = "Insert"
        frm.Par_Datum = Now
        frm.mbush_cmb_ProdaznoMesto()
        frm.mbush_cmb_Klient()
        frm.cmb_OE.Value = cmb_OE.Value
        frm.ShowDialog()
        mbush_DG_Filter(cmb_OE.Value, cmb_OD.Value, cmb_Do.Value)
    End Sub

    Private Sub btn_primi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_primi.Click
        Nov_Zapis("V")
    End Sub

    Private Sub btn_isplati_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_isplati.Click
        Nov_Zapis("I")
    End Sub

    ''' <summary>
    ''' A double-click on the grid does the same. Only the ID is passed, and the entry form reads
    ''' the rest of the row itself during Load.
    ''' </summary>
    Private Sub btn_update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_update.Click, DG.DoubleClick
        ' Rows with no numeric ID in column 9 are ignored.
        If DG.CurrentRow Is Nothing OrElse Not IsNumeric(DG(9, DG.CurrentRow.Index).Value) Then Exit Sub
        Dim frm As New MatEX_Financii_Blagajna_Par
        frm.Par_llojforme = "Update"
        frm.Par_RecID = DG(9, DG.CurrentRow.Index).Value
        frm.ShowDialog()
        mbush_DG_Filter(cmb_OE.Value, cmb_OD.Value, cmb_Do.Value)
    End Sub

    Private Sub btn_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_delete.Click
        If DG.CurrentRow Is Nothing OrElse Not IsNumeric(DG(9, DG.CurrentRow.Index).Value) Then Exit Sub
        ' No is the default button, so pressing Enter does not delete.
        If MessageBox.Show("Дали сте сигурни дека сакате да го избришете записот ?", "ВНИМАНИЕ !!!!  /  KUJDES !!!!", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then Exit Sub
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand("DELETE FROM mat_promet WHERE MatProm_ID = @id", conn)
            cmd.Parameters.AddWithValue("@id", CInt(DG(9, DG.CurrentRow.Index).Value))
            cmd.ExecuteNonQuery()
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        mbush_DG_Filter(cmb_OE.Value, cmb_OD.Value, cmb_Do.Value)
    End Sub

    ''' <summary>
    ''' Prints the chosen entry as a receipt voucher (a debit) or a payout voucher (a credit).
    ''' </summary>
    Private Sub btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Print.Click
        If DG.CurrentRow Is Nothing OrElse Not IsNumeric(DG(9, DG.CurrentRow.Index).Value) Then Exit Sub
        Dim ID As Integer = CInt(DG(9, DG.CurrentRow.Index).Value)
        Dim frm As New MatEX_Prodazba_Print
        ' Any nonzero debit picks the receipt voucher, and everything else prints as a payout.
        If NotNull(DG(6, DG.CurrentRow.Index).Value, 0.0) <> 0 Then
            frm.Par_llojPrint = "KasaPrimi"
        Else
            frm.Par_llojPrint = "KasaIsplati"
        End If
        ' Iznos adds debit and credit. The entry form always writes the amount to one of them and
        ' 0 to the other.
        frm.Par_RPT_SQL = "SELECT mat_promet.MatProm_DataEvd, klient.Klient_Emri AS Klienti, mat_promet.MatProm_Opis, " & _
                          " (mat_promet.MatProm_Dolzi + mat_promet.MatProm_Pobaruva) AS Iznos, mat_promet.MatProm_ID AS Kasabr " & _
                          " FROM mat_promet LEFT JOIN klient ON mat_promet.MatProm_Klient_ID = klient.Klient_ID WHERE mat_promet.MatProm_ID = " & ID
        frm.Par_BrDOk = ID
        frm.ShowDialog()
    End Sub

    Private Sub cmb_OE_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_OE.Leave, cmb_OD.Leave, cmb_Do.Leave
        ' The reload is skipped while either date is empty. Leaving any of the three filter
        ' controls otherwise reloads the list.
        If cmb_OD.Value Is Nothing Or cmb_Do.Value Is Nothing Then Exit Sub
        mbush_DG_Filter(cmb_OE.Value, cmb_OD.Value, cmb_Do.Value)
    End Sub

    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

End Class
