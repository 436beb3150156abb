' Shows a customer's opening balance and a daily turnover chart on the browse form, reading the
' mat_promet table over MySQL for four fixed document type codes. Mere_saldon_FILLIM clears the
' grid DG and writes one balance row per result row. UltraButton2 opens a detail form for the
' selected grid row. UltraButton3 raises and shows the chart and its label panel, then fills the
' chart through chart_ON with the current combo values; UltraButton4 hides and lowers both again.
' Option Compare Text makes the string comparisons on grid values and on the language setting
' case-insensitive.
Option Compare Text
Imports System.Data.SqlClient
Partial Public Class MatEX_Financii_Kupuvaci_Browse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Totals debit and credit per client for rows dated strictly before datum_DO, so the result is
    ''' the balance carried into that date. OE is matched as a prefix, so an empty OE covers every
    ''' outlet.
    ''' </summary>
    Sub Mere_saldon_FILLIM(ByVal OE As String, ByVal klient As String, ByVal datum_DO As Date)

        DG.Rows.Clear()

        Dim StrQ As String = " SELECT mat_promet.MatProm_ProdMesto, matprom_klient_ID, klient.Klient_Emri as KlientEmri, " & _
            "Sum(mat_promet.MatProm_Dolzi), Sum(mat_promet.MatProm_Pobaruva), " & _
            "(Sum(mat_promet.MatProm_Dolzi) - Sum(mat_promet.MatProm_Pobaruva))  FROM mat_promet, klient " & _
                                         "WHERE mat_promet.MatProm_Klient_ID = klient.Klient_ID AND  " & _
                                         "(mat_promet.MatProm_TipDok LIKE '663550' OR mat_promet.MatProm_TipDok LIKE '663660' OR " & _
                                          "mat_promet.MatProm_TipDok LIKE '663552' OR mat_promet.MatProm_TipDok LIKE '663556') AND " & _
                                         "mat_promet.MatProm_ProdMesto LIKE @OE AND  " & _
                                         " MatProm_Klient_ID = @Klient and " & _
                                         " mat_promet.MatProm_DataEvd < '" & Format(datum_DO, "yyyy-MM-dd") & "'  GROUP BY " & _
                                         " mat_promet.matprom_klient_ID ; "

        Try

            Dim Conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Dim SQLDataAdapter As MySql.Data.MySqlClient.MySqlDataAdapter
            Dim xDataTable As New DataTable
            Conn.Open()

            xDataTable.Clear()
            Dim Comm As New MySql.Data.MySqlClient.MySqlCommand
            SQLDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(StrQ, Conn)
            SQLDataAdapter.SelectCommand.Parameters.AddWithValue("@OE", OE & "%")
            ' Appending an empty string sends a Nothing client as an empty string rather than a
            ' null parameter.
            SQLDataAdapter.SelectCommand.Parameters.AddWithValue("@Klient", klient & "")
            SQLDataAdapter.Fill(xDataTable)
            Conn.Close()

            Dim i, saldo_pocetok As Integer
            Dim saldo_iznos As Double

            Dim SALDO_Tekst As String

            i = 0

            ' The label keeps the Cyrillic default for any language setting other than MK or SQ.
            SALDO_Tekst = "САЛДО"
            Select Case My.Settings.Prg_Jazik
                Case "MK"
                    SALDO_Tekst = "С А Л Д О"
                Case "SQ"
                    SALDO_Tekst = "S A L D O"
            End Select

            saldo_iznos = 0

            If xDataTable.Rows.Count > 0 Then
                ' Only the first result row's difference column is checked for null, and the check
                ' runs before any row is written.
                If IsDBNull(xDataTable.Rows(i).Item(5)) = False Then
                    For saldo_pocetok = 0 To xDataTable.Rows.Count - 1
                        ' i is never advanced, so each result row is inserted at the top of the
                        ' grid, above the rows written before it.
                        DG.Rows.Insert(i)

                        DG(0, i).Value = xDataTable.Rows(saldo_pocetok).Item(0)
                        DG(1, i).Value = ""
                        ' The 999999 marker never equals a code tested by UltraButton2, so a
                        ' balance row opens no detail form.
                        DG(2, i).Value = "999999"
                        DG(3, i).Value = xDataTable.Rows(saldo_pocetok).Item(1)
                        DG(4, i).Value = xDataTable.Rows(saldo_pocetok).Item(2)

                        DG(5, i).Value = SALDO_Tekst

                        ' A positive net amount goes to debit column 6, and otherwise its absolute
                        ' value goes to credit column 7, while column 8 keeps the signed
                        ' difference. For example, 1500 debit and 400 credit give 1100, 0, 1100,
                        ' and 200 against 500 give 0, 300, -300. A zero difference takes the else
                        ' branch and writes 0 to both.
                        If (xDataTable.Rows(saldo_pocetok).Item(3) - xDataTable.Rows(saldo_pocetok).Item(4)) > 0 Then
                            saldo_iznos = xDataTable.Rows(saldo_pocetok).Item(3) - xDataTable.Rows(saldo_pocetok).Item(4)
                            DG(6, i).Value = saldo_iznos
                            DG(7, i).Value = 0
                            DG(8, i).Value = xDataTable.Rows(saldo_pocetok).Item(5)
                        Else
                            saldo_iznos = Math.Abs((xDataTable.Rows(saldo_pocetok).Item(3) - xDataTable.Rows(saldo_pocetok).Item(4)))
                            DG(6, i).Value = 0
                            DG(7, i).Value = saldo_iznos
                            DG(8, i).Value = xDataTable.Rows(saldo_pocetok).Item(5)
                        End If

                    Next
                End If
            End If

        Catch ex As Exception

            ' On failure the full exception text is shown, and the grid stays cleared, or partly
            ' filled if writing rows failed.
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub UltraButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton2.Click
        If DG.Rows.Count > 0 Then

            ' A detail form opens only when column 2 holds one of these three codes and column 6
            ' is nonzero, with column 9 passed as Par_OldFID. Rows of type 663552 open nothing.
            If DG(2, DG.CurrentRow.Index).Value = "663550" And DG(6, DG.CurrentRow.Index).Value <> 0 Then '---FAKTURA
                Dim TheForm = New MatEX_Izves_Dneven_Promet_Stavki_Shiko
                TheForm.Par_OldFID = DG(9, DG.CurrentRow.Index).Value
                TheForm.Par_llojDok = "663550"
                TheForm.ShowDialog()

            ElseIf DG(2, DG.CurrentRow.Index).Value = "663660" And DG(6, DG.CurrentRow.Index).Value <> 0 Then '---FAKTURA
                Dim TheForm = New MatEX_Izves_Dneven_Promet_Stavki_Shiko
                TheForm.Par_OldFID = DG(9, DG.CurrentRow.Index).Value
                TheForm.Par_llojDok = "663660"
                TheForm.ShowDialog()

            ElseIf DG(2, DG.CurrentRow.Index).Value = "663556" And DG(6, DG.CurrentRow.Index).Value <> 0 Then '---FAKTURA
                Dim TheForm = New MatEX_Izves_Dneven_Promet_Stavki_Shiko
                TheForm.Par_OldFID = DG(9, DG.CurrentRow.Index).Value
                TheForm.Par_llojDok = "663556"
                TheForm.ShowDialog()

            End If

        End If
    End Sub

    Private Sub UltraButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton3.Click

        ' The chart and label panel are brought forward over the other controls before they are
        ' made visible and filled.
        UltraChart1.BringToFront()
        panel_label.BringToFront()

        UltraChart1.Visible = True
        panel_label.Visible = True

        ' The outlet, customer and date range are read from the combo boxes at the moment of the
        ' click.
        Call chart_ON(cmb_OE.Value, cmb_kupuvac.Value, cmb_OD.Value, cmb_Do.Value)

    End Sub

    Private Sub UltraButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton4.Click

        ' Reverses UltraButton3 by hiding both controls and sending them behind the others.
        UltraChart1.Visible = False
        panel_label.Visible = False

        panel_label.SendToBack()
        UltraChart1.SendToBack()

    End Sub

    ''' <summary>
    ''' Builds one row per day between DataPrej and dataderi inclusive, with that day's debit and
    ''' credit sums plus running totals over the ordered days. For example, daily debits of 100 then
    ''' 50 give VkupnoDolzi of 100 then 150.
    ''' </summary>
    Sub chart_ON(ByVal oe As String, ByVal Kupuvac As String, ByVal DataPrej As Date, ByVal dataderi As Date)

        Try

            ' The inner derived table resets @VkupDolzi and @VkupPobar to zero within the same
            ' query. An empty Kupuvac disables the client filter, so all customers are summed.
            Dim StrQ As String = " SELECT T1.dita, T1.dolzi, T1.pobaruva, @VkupDolzi := @VkupDolzi + T1.dolzi AS VkupnoDolzi, @VkupPobar := @VkupPobar + T1.pobaruva AS VkupnoPobar  " & _
                                   " FROM  (  SELECT DATE(MatProm_DataEvd) AS dita, sum(MatProm_Dolzi) AS dolzi, sum(MatProm_Pobaruva) AS pobaruva " & _
                                   " FROM mat_promet, (SELECT @VkupDolzi := 0, @VkupPobar :=0) as T1" & _
                                   " WHERE date(MatProm_DataEvd) BETWEEN '" & Format(DataPrej, "yyyy-MM-dd") & "' AND '" & Format(dataderi, "yyyy-MM-dd") & "' " & _
                                   " AND (mat_promet.MatProm_TipDok LIKE '663550' OR mat_promet.MatProm_TipDok LIKE '663660' OR " & _
                                          "mat_promet.MatProm_TipDok LIKE '663552' OR mat_promet.MatProm_TipDok LIKE '663556') " & _
                                   " AND mat_promet.MatProm_ProdMesto " & _
                                   " LIKE @ProdMesto AND (@Klient = '' OR mat_promet.MatProm_Klient_ID = @Klient)  GROUP BY DATE(MatProm_DataEvd) ORDER BY mat_promet.MatProm_DataEvd ASC) as T1 "
            'vo tabela data i chasovi, a zemame samo data

            Dim Conn As New MySql.Data.MySqlClient.MySqlConnection("allowuservariables=True;" & My.Settings.DBConnStr)
            Dim SQLDataAdapter As MySql.Data.MySqlClient.MySqlDataAdapter
            Dim xDataTable As New DataTable

            ' Prefixing allowuservariables=True lets the MySQL connector pass the @Vkup names
            ' through as server user variables instead of treating them as missing parameters.
            Conn.Open()

            xDataTable.Clear()
            Dim Comm As New MySql.Data.MySqlClient.MySqlCommand
            SQLDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(StrQ, Conn)
            ' The prefix pattern makes an empty outlet match every outlet, as in
            ' Mere_saldon_FILLIM.
            SQLDataAdapter.SelectCommand.Parameters.AddWithValue("@ProdMesto", oe & "%")
            SQLDataAdapter.SelectCommand.Parameters.AddWithValue("@Klient", Kupuvac & "")
            SQLDataAdapter.Fill(xDataTable)

            Conn.Close()

            UltraChart1.DataSource = xDataTable
            UltraChart1.Data.SwapRowsAndColumns = True
            UltraChart1.DataBind()
            ' Day labels use dd.MM.yyyy, which suits the date-only dita values the query returns.
            UltraChart1.Axis.X.Labels.ItemFormatString = "<ITEM_LABEL:dd.MM.yyyy>"
            UltraChart1.Axis.X.Labels.Visible = True
            UltraChart1.Axis.X.Labels.SeriesLabels.Visible = True
            UltraChart1.Axis.X.Labels.Flip = True
            UltraChart1.Legend.Visible = False

        Catch ex As Exception

            ' Any failure, including a connection error, is reported as the full exception text,
            ' and the chart keeps its previous binding.
            MsgBox(ex.ToString)
        End Try

    End Sub

End Class
