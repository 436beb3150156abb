' Handles the record actions and totals of a browse form over mat_promet rows: deleting a row,
' opening MatEX_Financii_Kupuvaci_Par to insert or edit, filling the client combo, and printing a
' balance report. Most handlers end by calling mbush_DG_Filter with the current values of cmb_OE,
' cmb_kupuvac, cmb_OD, cmb_Do, cmb_vidplac and cmb_llojDok, so grid DG is reloaded from those six
' controls after each change. The two queries run here each open their own MySqlConnection from
' My.Settings.DBConnStr and close it when done. Option Compare Text makes string comparisons and
' Select Case on strings case-insensitive, so "MK" and "mk" match alike.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid
Partial Public Class MatEX_Financii_Kupuvaci_Browse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Asks for confirmation, then deletes the mat_promet row with MatProm_ID = ID. The grid is
    ''' reloaded on both answers, and after a failed delete as well.
    ''' </summary>
    Sub fshi_Record(ByVal ID As Integer)
        Dim pergjigja As DialogResult

        Dim msg As String = ""
        ' The prompt follows the shared language setting; any value other than "mk" or "sq" leaves
        ' the message empty.
        Select Case Funkcionet_Perbashketa._gjuha
            Case "mk"
                msg = "Сте избрале Бришење , Со оваа постапка се бришат ставките кои веќе сте ги пополниле. Дали сте Сигурни ? "

            Case "sq"
                msg = "Keni zgjidhur fshirje të dokumenti, me këtë opcion fshihen të gjitha të dhënat hyrës për dokumentin. A JENI TË SIGURTË ? "
        End Select
        ' Button2 makes No the default, so pressing Enter does not delete.
        pergjigja = MessageBox.Show(msg, "ВНИМАНИЕ !!!!  /  KUJDES !!!!", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        Select Case pergjigja
            Case MsgBoxResult.Yes

                If DG.Rows.Count > 0 Then

                    ' A negative index means no row is selected, so nothing is deleted and the
                    ' grid is not reloaded.
                    If DG.CurrentRow.Index < 0 Then
                        Exit Sub

                    End If

                    Dim StrSql As String = " DELETE FROM mat_promet WHERE MatProm_ID = " & ID
                    Dim cmd As New MySqlCommand
                    Try

                        Dim MyConn2 As MySqlConnection
                        MyConn2 = New MySqlConnection(My.Settings.DBConnStr)
                        MyConn2.Open()
                        With cmd
                            .CommandText = StrSql
                            .Connection = MyConn2
                            .ExecuteNonQuery()
                        End With
                        MyConn2.Close()

                    Catch ex As Exception
                        ' On failure the error is shown and the connection is closed; execution
                        ' then continues to the reload below.
                        MsgBox(ex.ToString)
                        If cmd.Connection IsNot Nothing Then cmd.Connection.Close()

                    End Try

                    mbush_DG_Filter(cmb_OE.Value, cmb_kupuvac.Value, cmb_OD.Value, cmb_Do.Value, cmb_vidplac.Value, cmb_llojDok.Value)
                End If

            Case MsgBoxResult.No
                mbush_DG_Filter(cmb_OE.Value, cmb_kupuvac.Value, cmb_OD.Value, cmb_Do.Value, cmb_vidplac.Value, cmb_llojDok.Value)
                'NUK ESHTE NE KETE PERDORIM
        End Select
    End Sub

    ''' <summary>
    ''' Sums one column of DG over all rows, skipping cells that are not numeric (empty or text).
    ''' For example, cells 10, empty and 5.5 give 15.5. An empty grid returns 0.
    ''' </summary>
    Function krijo_Shumat_Posht(ByVal kolona_Index As Integer) As Double
        Dim ret As Double = 0
        Dim m As Integer

        For m = 0 To DG.Rows.Count - 1
            If IsNumeric(DG(kolona_Index, m).Value) Then
                ret = ret + DG(kolona_Index, m).Value
            End If
        Next
        Return ret
    End Function

    ''' <summary>
    ''' Same summation as krijo_Shumat_Posht, but over grid DG2.
    ''' </summary>
    Function krijo_Shumat_Posht_DG2(ByVal kolona_Index As Integer) As Double
        Dim ret As Double = 0
        Dim m As Integer

        For m = 0 To DG2.Rows.Count - 1
            If IsNumeric(DG2(kolona_Index, m).Value) Then
                ret = ret + DG2(kolona_Index, m).Value
            End If
        Next
        Return ret
    End Function

    ''' <summary>
    ''' Holding Ctrl opens the dialog in "InsertCon" mode; otherwise it opens in "Insert" mode. In
    ''' both cases the current client is passed on as a preset.
    ''' </summary>
    Private Sub btn_new_Click(sender As System.Object, e As System.EventArgs) Handles btn_new.Click
        If My.Computer.Keyboard.CtrlKeyDown Then
            'vendos konzument

            Dim MatX_I As New MatEX_Financii_Kupuvaci_Par
            MatX_I.Par_llojforme = "InsertCon"
            If cmb_kupuvac.Value = Nothing Then
                MatX_I.Par_Kupuvac = Nothing
            Else
                MatX_I.Par_Kupuvac = cmb_kupuvac.Value
            End If
            MatX_I.ShowDialog()

        Else
            Dim MatX_I As New MatEX_Financii_Kupuvaci_Par
            MatX_I.Par_llojforme = "Insert"
            ' Numeric and non-numeric combo values are both passed unchanged; only an empty value
            ' becomes Nothing.
            If IsNumeric(cmb_kupuvac.Value) Then
                MatX_I.Par_Kupuvac = cmb_kupuvac.Value
            ElseIf cmb_kupuvac.Value = Nothing Then
                MatX_I.Par_Kupuvac = Nothing
            Else
                MatX_I.Par_Kupuvac = cmb_kupuvac.Value
            End If
            MatX_I.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Loads clients with Klient_KD = 'K' into cmb_kupuvac, sorted by name. Each row is shown as
    ''' "ID - name - place", while Klient_ID is kept as the value.
    ''' </summary>
    Sub mbush_cmb_Klient()

        Dim SQL As String = " SELECT Klient_ID , CONCAT(Klient_ID, ' - ', klient.Klient_Emri, ' - ' ,  klient.Klient_Vendi ) as EMRI FROM Klient WHERE " & _
                " Klient_KD = 'K' order by Klient_Emri;"

        Dim DS As New DataSet
        Dim MyConn2 As MySqlConnection = Nothing

        Try
            MyConn2 = New MySqlConnection(My.Settings.DBConnStr)
            MyConn2.Open()
            Dim command As New MySqlCommand
            DS.Clear()
            Dim MyAdapter2 As New MySqlDataAdapter(SQL, MyConn2)
            MyAdapter2.Fill(DS, "TABELA")
            MyConn2.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
            If MyConn2 IsNot Nothing Then MyConn2.Close()
            ' If the load fails, an empty TABELA with the same two columns is built so that the
            ' binding and the Columns(0)/Columns(1) settings below still find their columns.
            If Not DS.Tables.Contains("TABELA") Then
                DS.Tables.Add("TABELA")
                DS.Tables("TABELA").Columns.Add("Klient_ID")
                DS.Tables("TABELA").Columns.Add("EMRI")
            End If

        End Try


        cmb_kupuvac.DataSource = DS
        cmb_kupuvac.DataMember = ""

        cmb_kupuvac.DisplayLayout.ViewStyle = 0
        cmb_kupuvac.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout
        cmb_kupuvac.ValueMember = "Klient_ID"
        cmb_kupuvac.DisplayMember = "EMRI"
        cmb_kupuvac.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        ' Column 0 holds Klient_ID, which is hidden; only the combined EMRI text is shown.
        cmb_kupuvac.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_kupuvac.DisplayLayout.Bands(0).Columns(1).Width = 450
        cmb_kupuvac.DisplayLayout.Bands(0).Columns(1).Header.Caption = "  "
        cmb_kupuvac.MaxDropDownItems = 20
        'Filloj filtrin.
        Dim filtrimi_Kodi As New IComboFilter(cmb_kupuvac, "EMRI")

    End Sub

    ''' <summary>
    ''' The editor button clears the client filter and reloads the grid for all clients.
    ''' </summary>
    Private Sub cmb_kupuvac_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_kupuvac.EditorButtonClick
        cmb_kupuvac.Value = Nothing
        mbush_DG_Filter(cmb_OE.Value, cmb_kupuvac.Value, cmb_OD.Value, cmb_Do.Value, cmb_vidplac.Value, cmb_llojDok.Value)

    End Sub

    Private Sub cmb_kupuvac_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_kupuvac.Leave
        mbush_DG_Filter(cmb_OE.Value, cmb_kupuvac.Value, cmb_OD.Value, cmb_Do.Value, cmb_vidplac.Value, cmb_llojDok.Value)
    End Sub

    ''' <summary>
    ''' Ctrl picks "UpdateCon" mode, which requires column 6 of the current row to be positive;
    ''' otherwise "Update" mode requires column 7 to be positive. Both modes require column 10 to be
    ''' numeric, and pass it as the record ID with column 9 as the old FID. The grid is reloaded
    ''' after the dialog closes.
    ''' </summary>
    Private Sub btn_update_Click(sender As System.Object, e As System.EventArgs) Handles btn_update.Click
        If My.Computer.Keyboard.CtrlKeyDown Then

            If DG.Rows.Count > 0 Then
                If IsNumeric(DG(10, DG.CurrentRow.Index).Value) AndAlso DG(6, DG.CurrentRow.Index).Value > 0 Then
                    Dim artikulicar_U As New MatEX_Financii_Kupuvaci_Par
                    artikulicar_U.Par_llojforme = "UpdateCon"
                    artikulicar_U.Par_RecID = DG(10, DG.CurrentRow.Index).Value
                    artikulicar_U.Par_OldFID = DG(9, DG.CurrentRow.Index).Value
                    artikulicar_U.ShowDialog()
                    mbush_DG_Filter(cmb_OE.Value, cmb_kupuvac.Value, cmb_OD.Value, cmb_Do.Value, cmb_vidplac.Value, cmb_llojDok.Value)
                End If
            End If
        Else
            If DG.Rows.Count > 0 Then
                If IsNumeric(DG(10, DG.CurrentRow.Index).Value) AndAlso DG(7, DG.CurrentRow.Index).Value > 0 Then
                    Dim artikulicar_U As New MatEX_Financii_Kupuvaci_Par
                    artikulicar_U.Par_llojforme = "Update"
                    artikulicar_U.Par_RecID = DG(10, DG.CurrentRow.Index).Value
                    artikulicar_U.Par_OldFID = DG(9, DG.CurrentRow.Index).Value
                    artikulicar_U.ShowDialog()
                    mbush_DG_Filter(cmb_OE.Value, cmb_kupuvac.Value, cmb_OD.Value, cmb_Do.Value, cmb_vidplac.Value, cmb_llojDok.Value)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Double-clicking a cell does the same as the non-Ctrl update path.
    ''' </summary>
    Private Sub DG_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellDoubleClick
        If DG.Rows.Count > 0 AndAlso IsNumeric(DG(10, DG.CurrentRow.Index).Value) AndAlso DG(7, DG.CurrentRow.Index).Value > 0 Then
            Dim artikulicar_U As New MatEX_Financii_Kupuvaci_Par
            artikulicar_U.Par_llojforme = "Update"
            artikulicar_U.Par_RecID = DG(10, DG.CurrentRow.Index).Value
            artikulicar_U.Par_OldFID = DG(9, DG.CurrentRow.Index).Value
            artikulicar_U.ShowDialog()
            mbush_DG_Filter(cmb_OE.Value, cmb_kupuvac.Value, cmb_OD.Value, cmb_Do.Value, cmb_vidplac.Value, cmb_llojDok.Value)
        End If
    End Sub

    Private Sub cmb_vidplac_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_vidplac.EditorButtonClick
        cmb_vidplac.Value = Nothing
        mbush_DG_Filter(cmb_OE.Value, cmb_kupuvac.Value, cmb_OD.Value, cmb_Do.Value, cmb_vidplac.Value, cmb_llojDok.Value)
    End Sub

    ''' <summary>
    ''' Leaving either cmb_vidplac or cmb_llojDok reloads the grid.
    ''' </summary>
    Private Sub cmb_vidplac_Leave(sender As Object, e As System.EventArgs) Handles cmb_vidplac.Leave, cmb_llojDok.Leave
        mbush_DG_Filter(cmb_OE.Value, cmb_kupuvac.Value, cmb_OD.Value, cmb_Do.Value, cmb_vidplac.Value, cmb_llojDok.Value)
    End Sub

    ''' <summary>
    ''' Builds a client filter, inserts helper rows for the selected client, opens the report dialog
    ''' with a filtered query and removes the helper rows once the dialog closes.
    ''' </summary>
    Private Sub btn_Print_Click(sender As System.Object, e As System.EventArgs) Handles btn_Print.Click
        Dim Filtrim_Klienti As String = ""
        Dim Select_Klienti As String = cmb_kupuvac.Value
        Dim Klient_Email As String = ""
        ' A numeric value filters on the exact client ID and fetches that client's email through
        ' MeriteDhenat_Kupuvac. Nothing compares equal to "" here, so no selection means no client
        ' filter. Any other text becomes a name prefix.
        If IsNumeric(Select_Klienti) Then
            Filtrim_Klienti = " AND MatProm_Klient_ID = " & Select_Klienti & " "
            MeriteDhenat_Kupuvac(cmb_kupuvac.Value)
            Klient_Email = Kupuvac_Email
        ElseIf Select_Klienti = "" Then
            Filtrim_Klienti = ""
            Klient_Email = ""

        Else
            ' Backslashes are doubled and single quotes are doubled before the text goes into the
            ' LIKE literal. For example, O'Neil becomes Klient_Emri like 'O''Neil%'.
            Filtrim_Klienti = " AND Klient_Emri like '" & Replace(Replace(Select_Klienti, "\", "\\"), "'", "''") & "%' "
            Klient_Email = ""
        End If


        Dim tip_dokumenti As String = "С А Л Д O   -   S A L D O"
        ' "MK" gives a single-language title; any other setting keeps the bilingual default.
        Select Case My.Settings.Prg_Print_Jazik
            Case "MK"
                tip_dokumenti = "С А Л Д О"
            Case "MKSQ"
                tip_dokumenti = "С А Л Д O   -   S A L D O"
        End Select


        Dim m As Integer
        ' Helper rows are written only for grid rows whose column 2 is "999999", and only when a
        ' single numeric client is selected. Each carries that row's columns 6 and 7, with empty
        ' values turned into 0. They use the "0123456789" argument that Promet_Delete_Old receives
        ' after printing.
        For m = 0 To DG.Rows.Count - 1
            If DG(2, m).Value = "999999" AndAlso IsNumeric(Select_Klienti) Then
                Promet_Incizo("663550", cmb_OE.Value, cmb_kupuvac.Value, "D", cmb_OD.Value, 0, tip_dokumenti, "P", NotNull(DG(6, m).Value, 0), NotNull(DG(7, m).Value, 0), "0123456789", My.Settings.App_user_id, Now, 0, "", cmb_kupuvac.Value)
            End If
        Next

        Dim _Mat_Print As New MatEX_Prodazba_Print

        _Mat_Print.Par_llojPrint = "Finansisko"
        ' Limits the report to five TipDok codes. cmb_OE and cmb_vidplac are matched as escaped
        ' prefixes; an empty value becomes '%' and matches every non-null value. DATE() drops the
        ' time, so BETWEEN includes both the first and last selected days. Rows come newest first.
        _Mat_Print.Par_RPT_SQL = " SELECT mat_promet.MatProm_ProdMesto, mat_promet.MatProm_DataEvd, mat_promet.MatProm_TipDok, matprom_klient_ID as MatProm_Klient, klient.Klient_Emri  as KlientEmri , " & _
                " mat_promet.MatProm_Opis, mat_promet.MatProm_Dolzi, mat_promet.MatProm_Pobaruva, 0, mat_promet.MatProm_FID, mat_promet.MatProm_ID,  MatProm_Klient_ID " & _
                "FROM mat_promet , klient WHERE mat_promet.MatProm_Klient_ID = klient.Klient_ID AND (mat_promet.MatProm_TipDok LIKE '663550' OR mat_promet.MatProm_TipDok LIKE '663660' OR mat_promet.MatProm_TipDok LIKE '663552' " & _
                " OR mat_promet.MatProm_TipDok LIKE '000005'  OR mat_promet.MatProm_TipDok LIKE '663556') AND mat_promet.MatProm_ProdMesto LIKE '" & Replace(Replace(CStr(cmb_OE.Value), "\", "\\"), "'", "''") & "%' " & Filtrim_Klienti & _
                " AND mat_promet.MatProm_VidPlac LIKE '" & Replace(Replace(CStr(cmb_vidplac.Value), "\", "\\"), "'", "''") & "%'  AND " & _
                " DATE(mat_promet.MatProm_DataEvd) BETWEEN '" & Format(cmb_OD.Value, "yyyy-MM-dd") & "' AND '" & Format(cmb_Do.Value, "yyyy-MM-dd") & "' ORDER BY mat_promet.MatProm_DataEvd DESC "
        _Mat_Print.par_DatumOD = cmb_OD.Value
        _Mat_Print.par_DatumDO = cmb_Do.Value
        _Mat_Print.par_Email = Klient_Email
        _Mat_Print.ShowDialog()
        ' Runs only after ShowDialog returns, so the helper rows exist for the whole time the
        ' report is open.
        Promet_Delete_Old("0123456789", cmb_OE.Value)

    End Sub

    ''' <summary>
    ''' Runs only when cmb_OE is numeric and txt_razlika is positive. The client combo is cleared
    ''' after the difference-based load.
    ''' </summary>
    Private Sub UltraButton1_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton1.Click
        If IsNumeric(cmb_OE.Value) AndAlso txt_razlika.Value > 0 Then
            mbush_DG_Filter_PoRazlika(cmb_OE.Value)
            cmb_kupuvac.Value = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Copies column 0 of the clicked DG2 row into cmb_OE and column 1 into cmb_kupuvac. It also
    ''' clears cmb_vidplac, then reloads DG for that pair.
    ''' </summary>
    Private Sub DG2_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DG2.MouseDoubleClick
        cmb_OE.Value = DG2(0, DG2.CurrentRow.Index).Value
        cmb_kupuvac.Value = DG2(1, DG2.CurrentRow.Index).Value
        cmb_vidplac.Value = Nothing
        mbush_DG_Filter(cmb_OE.Value, cmb_kupuvac.Value, cmb_OD.Value, cmb_Do.Value, cmb_vidplac.Value, cmb_llojDok.Value)
    End Sub

    ''' <summary>
    ''' Resets the difference to 0 and clears the client and cmb_vidplac filters before reloading
    ''' DG.
    ''' </summary>
    Private Sub txt_razlika_EditorButtonClick(sender As Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles txt_razlika.EditorButtonClick
        cmb_vidplac.Value = Nothing
        cmb_kupuvac.Value = Nothing
        txt_razlika.Value = 0
        mbush_DG_Filter(cmb_OE.Value, cmb_kupuvac.Value, cmb_OD.Value, cmb_Do.Value, cmb_vidplac.Value, cmb_llojDok.Value)
    End Sub

End Class
