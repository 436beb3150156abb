' Builds a client's card for a period from two queries on one connection: the balance of all
' entries dated before the start day, then the entries within the period in date and ID order. The
' opening balance becomes the first grid row, placed in the debit or credit column by its sign.
' Each entry then adds its debit minus its credit to the running balance in the last column.
' Leaving the client or either date recomputes the card. Printing builds its own SQL with the same
' type filter and date range.
Option Compare Text

Imports MySql.Data.MySqlClient

''' <summary>
''' The customer card: every mat_promet entry of one client in the period, after an opening
''' balance row for what came before it, with the running balance (debit minus credit) and the
''' totals. Print prints the same entries through MatEX_Prodazba_Print ("Finansisko"), as the
''' customers' list prints its balance.
''' </summary>
Partial Public Class MatEX_Kartica_klienti
    Inherits System.Windows.Forms.Form

    ' The customers' document types, as the customers' list reads them, and foreign-currency
    ' invoices; the cash-book rows of a payment stay out of the card.
    Public Const Tipovi_Kupuvac As String = "'663550', '663660', '663552', '663556', '663700'"

    Private Sub MatEX_Kartica_klienti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The period runs from _DataMin_Out() to 31 December of the current year. The grid stays
        ' empty until a client is chosen.
        cmb_OD.Value = _DataMin_Out()
        cmb_Do.Value = "31.12." & Now.Year
        Dim DS As New DataSet
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim da As New MySqlDataAdapter(" SELECT Klient_ID , CONCAT(Klient_ID, ' - ', klient.Klient_Emri, ' - ' ,  klient.Klient_Vendi ) as EMRI FROM klient ORDER BY Klient_Emri", conn)
            da.Fill(DS, "TABELA")
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        cmb_kupuvac.DataSource = DS
        cmb_kupuvac.DataMember = ""
        cmb_kupuvac.ValueMember = "Klient_ID"
        cmb_kupuvac.DisplayMember = "EMRI"
        cmb_kupuvac.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_kupuvac.DisplayLayout.Bands(0).Columns(1).Width = 450
    End Sub

    ''' <summary>
    ''' Fills the card; the first row carries the balance of the entries dated before the period.
    ''' </summary>
    Public Sub mbush_DG(ByVal Klient As Integer, ByVal DataPrej As Date, ByVal DataDeri As Date)
        DG.Rows.Clear()
        Dim DT As New DataTable
        Dim saldoPrej As Double = 0
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            ' IFNULL turns "no earlier entries" into 0. The strict less-than leaves the start day
            ' itself to the period query.
            Dim cmd As New MySqlCommand("SELECT IFNULL(SUM(MatProm_Dolzi) - SUM(MatProm_Pobaruva), 0) FROM mat_promet WHERE MatProm_Klient_ID = @klient AND MatProm_TipDok IN (" & Tipovi_Kupuvac & ") AND DATE(MatProm_DataEvd) < @od", conn)
            cmd.Parameters.AddWithValue("@klient", Klient)
            cmd.Parameters.AddWithValue("@od", Format(DataPrej, "yyyy-MM-dd"))
            saldoPrej = CDbl(cmd.ExecuteScalar())
            Dim da As New MySqlDataAdapter("SELECT MatProm_DataEvd, MatProm_TipDok, MatProm_ProdMesto, MatProm_Opis, MatProm_Dolzi, MatProm_Pobaruva FROM mat_promet " & _
                                           " WHERE MatProm_Klient_ID = @klient AND MatProm_TipDok IN (" & Tipovi_Kupuvac & ") AND DATE(MatProm_DataEvd) BETWEEN @od AND @do ORDER BY MatProm_DataEvd, MatProm_ID", conn)
            da.SelectCommand.Parameters.AddWithValue("@klient", Klient)
            da.SelectCommand.Parameters.AddWithValue("@od", Format(DataPrej, "yyyy-MM-dd"))
            da.SelectCommand.Parameters.AddWithValue("@do", Format(DataDeri, "yyyy-MM-dd"))
            da.Fill(DT)
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            ' On error the grid stays cleared and the totals keep their previous values.
            Exit Sub
        End Try
        Dim saldo As Double = saldoPrej
        Dim dolzi As Double = 0
        Dim pobaruva As Double = 0
        ' A positive balance opens on the debit side. A zero or negative balance opens on the
        ' credit side. For example, -300 gives debit 0, credit 300 and balance -300.
        If saldoPrej > 0 Then
            dolzi = saldoPrej
        Else
            pobaruva = -saldoPrej
        End If
        ' The totals start from the opening amounts, so they include the opening row. Opening 200
        ' followed by a debit of 500 and a credit of 300 gives totals 700 and 300, with a final
        ' balance of 400.
        DG.Rows.Add(DataPrej, "", "", "С А Л Д О", dolzi, pobaruva, saldo)
        For Each r As DataRow In DT.Rows
            Dim d As Double = NotNull(r.Item(4), 0.0)
            Dim p As Double = NotNull(r.Item(5), 0.0)
            ' Each row shows the balance after its own entry, so the last row's balance equals
            ' t_saldo.
            saldo = saldo + d - p
            dolzi = dolzi + d
            pobaruva = pobaruva + p
            DG.Rows.Add(r.Item(0), r.Item(1), r.Item(2), r.Item(3), d, p, saldo)
        Next
        t_dolz.Value = dolzi
        t_pobaruva.Value = pobaruva
        t_saldo.Value = saldo
    End Sub

    Private Sub cmb_kupuvac_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_kupuvac.Leave, cmb_OD.Leave, cmb_Do.Leave
        ' The card is rebuilt only when a numeric client and both dates are set.
        If Not IsNumeric(cmb_kupuvac.Value) Or cmb_OD.Value Is Nothing Or cmb_Do.Value Is Nothing Then Exit Sub
        mbush_DG(CInt(cmb_kupuvac.Value), CDate(cmb_OD.Value), CDate(cmb_Do.Value))
    End Sub

    Private Sub btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Print.Click
        If Not IsNumeric(cmb_kupuvac.Value) Then
            MsgBox("Изберете клиент", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        End If
        Dim frm As New MatEX_Prodazba_Print
        frm.Par_llojPrint = "Finansisko"
        ' The print query lists only the period's entries, with no opening balance row. Its inner
        ' join keeps only entries whose client exists in klient. The client ID and dates are
        ' written into the SQL text.
        frm.Par_RPT_SQL = " SELECT mat_promet.MatProm_ProdMesto, mat_promet.MatProm_DataEvd, mat_promet.MatProm_TipDok, matprom_klient_ID as MatProm_Klient, klient.Klient_Emri  as KlientEmri , " & _
                " mat_promet.MatProm_Opis, mat_promet.MatProm_Dolzi, mat_promet.MatProm_Pobaruva, 0, mat_promet.MatProm_FID, mat_promet.MatProm_ID,  MatProm_Klient_ID " & _
                " FROM mat_promet , klient WHERE mat_promet.MatProm_Klient_ID = klient.Klient_ID AND mat_promet.MatProm_TipDok IN (" & Tipovi_Kupuvac & ") AND mat_promet.MatProm_Klient_ID = " & CInt(cmb_kupuvac.Value) & _
                " AND DATE(mat_promet.MatProm_DataEvd) BETWEEN '" & Format(CDate(cmb_OD.Value), "yyyy-MM-dd") & "' AND '" & Format(CDate(cmb_Do.Value), "yyyy-MM-dd") & "' ORDER BY mat_promet.MatProm_DataEvd "
        ' The dates are passed to the print form separately from the SQL that already contains
        ' them.
        frm.par_DatumOD = cmb_OD.Value
        frm.par_DatumDO = cmb_Do.Value
        frm.ShowDialog()
    End Sub

    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

End Class
