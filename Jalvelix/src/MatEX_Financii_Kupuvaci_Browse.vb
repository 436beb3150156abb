' Browses customer ledger postings from mat_promet joined to klient, filtered by work unit,
' customer, date range, payment type and document type, and shows debit, credit and balance totals
' for them. Loading the form fills the work-unit combo, sets the date range and runs
' mbush_DG_Filter. Leaving a filter control or clearing a combo runs it again with the current
' control values. mbush_DG_Filter_PoRazlika instead shows DG2, which totals each customer's
' postings, and mbush_DG_Filter hides DG2 again. Both write the same total boxes, so these reflect
' whichever view ran last. Option Compare Text makes string comparisons in this file ignore case.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports iTextSharp.text.pdf
Imports iTextSharp.text
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

Partial Public Class MatEX_Financii_Kupuvaci_Browse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Its value reaches mbush_DG_Filter as _TipDok. When empty, the fixed list of four document
    ''' codes is used.
    ''' </summary>
    Friend WithEvents cmb_llojDok As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UltraButton3 As Infragistics.Win.Misc.UltraButton
    Private WithEvents UltraChart1 As Infragistics.Win.UltraWinChart.UltraChart
    Friend WithEvents UltraButton4 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents panel_label As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraPanel5 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraPanel4 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraPanel3 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraPanel2 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel

    Public Sub lexo_Fillimin()
        ' The end date is built as a "31.12.yyyy" string, so the range always ends on the last day
        ' of the current year.
        Me.cmb_OD.Value = _DataMin_Out()
        Me.cmb_Do.Value = "31.12." & Now.Year
        mbush_cmb_ProdaznoMesto()
    End Sub
    Public Sub mbush_cmb_ProdaznoMesto()
        Dim DT1 As DataSet
        ' The display column joins konto and name with "  -  ". For example, konto 10 and name
        ' "Shop" show as "10  -  Shop".
        Dim cmdsel As String = " SELECT njesia_pune.NjesiaPune_Konto, njesia_pune.NjesiaPune_Emri , CONCAT(NjesiaPune_Konto,'  -  ',NjesiaPune_Emri) AS EMRI " & _
                "FROM njesia_pune"
        DT1 = New DataSet
        Try
            Dim dataAdapter As MySqlDataAdapter
            Dim conndb As New MySqlConnection(My.Settings.DBConnStr)
            conndb.Open()
            Dim cmd As MySqlCommand = New MySqlCommand
            DT1.Clear()
            dataAdapter = New MySqlDataAdapter(cmdsel, conndb)
            ' If the query throws, the message is shown and the combo is still bound to the
            ' DataSet that was created above.
            dataAdapter.Fill(DT1, "TABELA")
            conndb.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        Me.cmb_OE.DataSource = DT1
        Me.cmb_OE.DataMember = ""

        Me.cmb_OE.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        Me.cmb_OE.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout

        ' The visible text comes from the combined column, while Value is the konto.
        ' mbush_DG_Filter later tests that konto with IsNumeric.
        Me.cmb_OE.ValueMember = "NjesiaPune_Konto"
        Me.cmb_OE.DisplayMember = "EMRI"
        Me.cmb_OE.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

        ' Konto and name are hidden one by one, so only the combined column (index 2) appears in
        ' the drop-down.
        Me.cmb_OE.DisplayLayout.Bands(0).Columns(0).Hidden = True
        Me.cmb_OE.DisplayLayout.Bands(0).Columns(1).Hidden = True
        Me.cmb_OE.DisplayLayout.Bands(0).Columns(2).Width = 450
        Me.cmb_OE.DisplayLayout.Bands(0).Columns(2).Header.Caption = "   "
        Me.cmb_OE.MaxDropDownItems = 20
    End Sub
    Private Sub MatEX_Financii_Kupuvaci_Browse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lexo_Fillimin()
        mbush_cmb_ProdaznoMesto()
        mbush_cmb_Klient()
        ' The combos are cleared before the work unit is reset to the saved default, so no value
        ' left over from designer or data binding stays in place.
        Me.cmb_kupuvac.Value = Nothing
        Me.cmb_OE.Value = Nothing
        Me.cmb_OE.Value = My.Settings.Firma_NjesiPune
        Me.cmb_vidplac.Value = Nothing
        ' The currency label and amount box are shown only when a positive exchange rate is
        ' configured. mbush_DG_Filter divides by that rate under the same condition.
        If My.Settings.Prg_Dev_Kurs > 0 Then
            Me.lbl_deviza.Text = My.Settings.Prg_Dev_Kurs & "  " & My.Settings.Prg_Dev_Valuta
        Else
            Me.lbl_deviza.Visible = False
            Me.t_iznosDeviza.Visible = False
        End If
        ' The first fill passes "" for work unit and customer rather than the combo values.
        ' Because LIKE CONCAT('', '%') matches every work unit, this first list covers all of
        ' them.
        mbush_DG_Filter("", "", Me.cmb_OD.Value, Me.cmb_Do.Value, Me.cmb_vidplac.Value, Me.cmb_llojDok.Value)
    End Sub
    ''' <summary>
    ''' Each filter becomes one query condition. An empty string or Nothing turns the work-unit,
    ''' payment-type and customer conditions into match-all. After loading, DG is refilled and the
    ''' totals are recomputed.
    ''' </summary>
    Sub mbush_DG_Filter(ByVal oe As String, ByVal Kupuvac As String, ByVal DataPrej As Date, ByVal dataderi As Date, ByVal vidplac As String, ByVal _TipDok As String)
        If DG2.Visible = True Then
            DG2.Visible = False
        End If
        ' A string compared with Nothing in VB equals "", so both tests catch the same empty
        ' input. A numeric work unit hands off to Mere_saldon_FILLIM instead of clearing DG.
        If oe = "" Or oe = Nothing Then
            DG.Rows.Clear()
        ElseIf IsNumeric(oe) Then
            Mere_saldon_FILLIM(oe, Kupuvac, DataPrej)
        Else
            DG.Rows.Clear()
        End If

        Dim SQLCmd As String
        Dim _Klienti As String
        Dim _tipDokFilter As String = ""
        If _TipDok = "" Or _TipDok = Nothing Then
            ' With no document type chosen, only these four fixed codes are included. A chosen
            ' type is matched with LIKE and no wildcard, so it acts as an equality test.
            _tipDokFilter = " (mat_promet.MatProm_TipDok LIKE '663550' OR mat_promet.MatProm_TipDok LIKE '663660' OR mat_promet.MatProm_TipDok LIKE '663552'   OR mat_promet.MatProm_TipDok LIKE '663556') "
        Else
            _tipDokFilter = " (mat_promet.MatProm_TipDok LIKE @tipdok ) "
        End If
        _Klienti = ""
        If Kupuvac = "" Or Kupuvac = Nothing Then
            _Klienti = ""
        ElseIf IsNumeric(Kupuvac) Then
            _Klienti = "AND MatProm_Klient_ID = @klient "
        Else
            _Klienti = " AND Klient_Emri LIKE CONCAT(@klient, '%')"
        End If

        ' The literal 0 fills grid column 8. Column 10 carries MatProm_ID, which btn_delete_Click
        ' reads.
        SQLCmd = "SELECT mat_promet.MatProm_ProdMesto, mat_promet.MatProm_DataEvd, mat_promet.MatProm_TipDok, mat_promet.MatProm_Klient_ID, klient.Klient_Emri as KlientEmri , " & _
                " mat_promet.MatProm_Opis, mat_promet.MatProm_Dolzi, mat_promet.MatProm_Pobaruva, 0, mat_promet.MatProm_FID, mat_promet.MatProm_ID " & _
                " FROM mat_promet, klient " & vbTab & vbTab & _
                "WHERE " & _tipDokFilter & " AND  mat_promet.MatProm_Klient_ID = klient.Klient_ID And  mat_promet.MatProm_ProdMesto LIKE CONCAT(@oe, '%') " & _Klienti & " AND" & _
                " mat_promet.MatProm_VidPlac LIKE CONCAT(@vidplac, '%') " & _
                " AND  DATE(mat_promet.MatProm_DataEvd) BETWEEN '" & Format(DataPrej, "yyyy-MM-dd") & "' AND '" & Format(dataderi, "yyyy-MM-dd") & "' ORDER BY mat_promet.MatProm_DataEvd DESC "

        Dim dataAdapter As MySqlDataAdapter
        Try
            Dim conndb As New MySqlConnection(My.Settings.DBConnStr)
            Dim DT As New DataTable
            conndb.Open()
            DT.Clear()
            Dim cmd As MySqlCommand = New MySqlCommand
            dataAdapter = New MySqlDataAdapter(SQLCmd, conndb)
            ' If(x, "") turns Nothing into "" before binding. This keeps every LIKE CONCAT(@p,
            ' '%') valid, and an empty value matches all rows.
            dataAdapter.SelectCommand.Parameters.AddWithValue("@oe", If(oe, ""))
            dataAdapter.SelectCommand.Parameters.AddWithValue("@klient", If(Kupuvac, ""))
            dataAdapter.SelectCommand.Parameters.AddWithValue("@vidplac", If(vidplac, ""))
            dataAdapter.SelectCommand.Parameters.AddWithValue("@tipdok", If(_TipDok, ""))
            dataAdapter.Fill(DT)
            conndb.Close()
            Dim v_i_rr As Integer = 0

            If DT.Rows.Count > 0 Then
                For i As Integer = 0 To DT.Rows.Count - 1
                    ' Rows are inserted at 0, 1, 2 and so on, so the query's newest-first order is
                    ' kept, placed ahead of any rows DG already holds.
                    DG.Rows.Insert(v_i_rr)
                    DG.Item(0, v_i_rr).Value = DT.Rows(i).Item(0)
                    DG.Item(1, v_i_rr).Value = DT.Rows(i).Item(1)
                    DG.Item(2, v_i_rr).Value = DT.Rows(i).Item(2)
                    DG.Item(3, v_i_rr).Value = DT.Rows(i).Item(3)
                    DG.Item(4, v_i_rr).Value = DT.Rows(i).Item(4)
                    DG.Item(5, v_i_rr).Value = DT.Rows(i).Item(5)
                    DG.Item(6, v_i_rr).Value = DT.Rows(i).Item(6)
                    DG.Item(7, v_i_rr).Value = DT.Rows(i).Item(7)
                    DG.Item(8, v_i_rr).Value = DT.Rows(i).Item(8)
                    DG.Item(9, v_i_rr).Value = DT.Rows(i).Item(9)
                    DG.Item(10, v_i_rr).Value = DT.Rows(i).Item(10)
                    v_i_rr = v_i_rr + 1
                Next
            End If
            DG.Focus()
            Me.t_dolz.Value = krijo_Shumat_Posht(6)
            Me.t_pobaruva.Value = krijo_Shumat_Posht(7)
            ' The balance is debit minus credit from the grid sums. For example, 5,000 debit and
            ' 3,000 credit give 2,000.
            Me.t_saldo.Value = Me.t_dolz.Value - Me.t_pobaruva.Value

            If My.Settings.Prg_Dev_Kurs > 0 Then
                ' For example, a balance of 6,150 at a rate of 61.5 gives 100 in the foreign
                ' currency.
                Me.t_iznosDeviza.Value = Me.t_saldo.Value / My.Settings.Prg_Dev_Kurs
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Groups postings of the same four document codes by customer and work-unit prefix. Only
    ''' customers whose balance is above txt_razlika are listed in DG2, which is brought in front of
    ''' DG.
    ''' </summary>
    Sub mbush_DG_Filter_PoRazlika(ByVal oe As String)
        DG2.Visible = True
        DG2.BringToFront()
        DG2.Rows.Clear()
        Dim SQLCmd As String
        SQLCmd = " SELECT mat_promet.MatProm_ProdMesto, matprom_klient_ID, klient.Klient_Emri as KlientEmri," & _
                " Sum(mat_promet.MatProm_Dolzi), Sum(mat_promet.MatProm_Pobaruva), (Sum(mat_promet.MatProm_Dolzi) - Sum(mat_promet.MatProm_Pobaruva)) " & _
                " FROM mat_promet, klient WHERE mat_promet.MatProm_Klient_ID = klient.Klient_ID" & _
                " AND  (mat_promet.MatProm_TipDok LIKE '663550' OR mat_promet.MatProm_TipDok LIKE '663660' OR mat_promet.MatProm_TipDok LIKE '663552'   OR mat_promet.MatProm_TipDok LIKE '663556') AND mat_promet.MatProm_ProdMesto LIKE CONCAT(@oe, '%')" & _
                " GROUP BY mat_promet.MatProm_Klient_ID  ORDER BY mat_promet.MatProm_Klient ASC "

        Try
            Dim conndb As New MySqlConnection(My.Settings.DBConnStr)
            Dim DT As New DataTable
            conndb.Open()
            DT.Clear()
            Dim cmd As MySqlCommand = New MySqlCommand
            Dim dataAdapter As MySqlDataAdapter
            dataAdapter = New MySqlDataAdapter(SQLCmd, conndb)
            dataAdapter.SelectCommand.Parameters.AddWithValue("@oe", If(oe, ""))
            ' The inner Finally closes the connection even when Fill throws. The outer Catch then
            ' reports the error.
            Try
            dataAdapter.Fill(DT)
            Finally
            conndb.Close()
            End Try
            Dim v_i_rr As Integer = 0

            Dim _mesazhSald As String = "САЛДО"
            ' Column 3 gets a balance label. It is spaced out for the "MK" and "SQ" languages, and
            ' every other setting keeps the default text.
            Select Case My.Settings.Prg_Jazik
                Case "MK"
                    _mesazhSald = "С А Л Д О"
                Case "SQ"
                    _mesazhSald = "S A L D O"
            End Select

            If DT.Rows.Count > 0 Then
                For i As Integer = 0 To DT.Rows.Count - 1
                    ' Column 5 is the summed debit minus credit. For example, 1,000 debit and 400
                    ' credit give 600, which is listed when the threshold is 500.
                    If DT.Rows(i).Item(5) > Me.txt_razlika.Value Then
                        DG2.Rows.Insert(v_i_rr)
                        DG2.Item(0, v_i_rr).Value = DT.Rows(i).Item(0)
                        DG2.Item(1, v_i_rr).Value = DT.Rows(i).Item(1)
                        DG2.Item(2, v_i_rr).Value = DT.Rows(i).Item(2)
                        DG2.Item(3, v_i_rr).Value = _mesazhSald
                        DG2.Item(4, v_i_rr).Value = DT.Rows(i).Item(3)
                        DG2.Item(5, v_i_rr).Value = DT.Rows(i).Item(4)
                        DG2.Item(6, v_i_rr).Value = DT.Rows(i).Item(5)
                        v_i_rr = v_i_rr + 1
                    End If

                Next
            End If
            DG2.Focus()
            Me.t_dolz.Value = krijo_Shumat_Posht_DG2(4)
            Me.t_pobaruva.Value = krijo_Shumat_Posht_DG2(5)
            Me.t_saldo.Value = krijo_Shumat_Posht_DG2(4) - krijo_Shumat_Posht_DG2(5)
            ' Unlike mbush_DG_Filter, this view writes 0 when no rate is set, so no earlier
            ' currency amount stays in the box.
            If My.Settings.Prg_Dev_Kurs <> 0 Then
                Me.t_iznosDeviza.Value = Me.t_saldo.Value / My.Settings.Prg_Dev_Kurs
            Else
                Me.t_iznosDeviza.Value = 0
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The editor button clears the work unit and refilters at once, so the list widens to all work
    ''' units.
    ''' </summary>
    Private Sub cmb_OE_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_OE.EditorButtonClick
        Me.cmb_OE.Value = Nothing
        mbush_DG_Filter(Me.cmb_OE.Value, Me.cmb_kupuvac.Value, Me.cmb_OD.Value, Me.cmb_Do.Value, Me.cmb_vidplac.Value, Me.cmb_llojDok.Value)
    End Sub
    Private Sub cmb_llojDok_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_llojDok.EditorButtonClick
        Me.cmb_llojDok.Value = Nothing
        mbush_DG_Filter(Me.cmb_OE.Value, Me.cmb_kupuvac.Value, Me.cmb_OD.Value, Me.cmb_Do.Value, Me.cmb_vidplac.Value, Me.cmb_llojDok.Value)
    End Sub

    ''' <summary>
    ''' One handler covers five controls, so leaving any of them reruns the filter. Leaving
    ''' cmb_vidplac does not.
    ''' </summary>
    Private Sub cmb_OE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_OE.Leave, cmb_OD.Leave, cmb_Do.Leave, cmb_kupuvac.Leave, cmb_llojDok.Leave
        mbush_DG_Filter(Me.cmb_OE.Value, Me.cmb_kupuvac.Value, Me.cmb_OD.Value, Me.cmb_Do.Value, Me.cmb_vidplac.Value, Me.cmb_llojDok.Value)
    End Sub

    Private Sub btn_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_delete.Click
        If Me.DG.CurrentRow Is Nothing Then Exit Sub
        ' Column 10 holds MatProm_ID from the query. That ID of the selected row is what
        ' fshi_Record receives.
        fshi_Record(Me.DG.Item(10, Me.DG.CurrentRow.Index).Value)
    End Sub

End Class
