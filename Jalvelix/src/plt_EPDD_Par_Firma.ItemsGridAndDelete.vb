' Edits, lists and deletes per-person rows of the plt_epdd_pres MySQL table for one FID value, on
' a form whose other partial-class parts hold the rest of its logic. Saving runs kontrollo first,
' then either inserts through _snimi or updates through _update, depending on whether
' t_ID_Presmetka is empty. It then reloads DG through mbush_DG_Filter, which also refills the
' totals through _mush_Shumat. Entering a DG cell copies that row back into the editor controls
' and its PDD_ID into t_ID_Presmetka, so the next save or single delete targets that row. OldFID,
' set during each reload, decides which rows the later reloads and the delete-all action work on.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports Ionic.Zip
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports System.IO, Infragistics.Win.UltraWinEditors
Partial Public Class plt_EPDD_Par_Firma
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Passed to _snimi as the new row's FID and used to reload DG after an insert.
    ''' </summary>
    Dim NewFID As String
    ''' <summary>
    ''' Holds the PDD_FID of the last row loaded by mbush_DG_Filter, so it keeps its previous value
    ''' when a reload finds no rows. Reloads after an update or a delete, and the delete-all action,
    ''' all use it.
    ''' </summary>
    Dim OldFID As String


    ''' <summary>
    ''' Checks the required fields in a fixed order and returns False at the first failure,
    ''' colouring that control LightSalmon. Fields already passed are reset to White, and fields
    ''' after the failure keep whatever colour they had. A t_bruto of 0 counts as missing.
    ''' </summary>
    Function kontrollo() As Boolean
        If C_firma.Value = Nothing Then
            C_firma.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            C_firma.Appearance.BackColor = Color.White
        End If

        If t_ime.Text = Nothing Then
            t_ime.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            t_ime.Appearance.BackColor = Color.White
        End If
        If t_prezime.Text = Nothing Then
            t_prezime.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            t_prezime.Appearance.BackColor = Color.White
        End If

        If c_embg.Text = Nothing Then
            c_embg.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            c_embg.Appearance.BackColor = Color.White
        End If
        If c_pdd_tip.Text = Nothing Then
            c_pdd_tip.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            c_pdd_tip.Appearance.BackColor = Color.White
        End If
        If c_opstina.Value = Nothing Then
            c_opstina.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            c_opstina.Appearance.BackColor = Color.White
        End If
        If c_subtip.Value = Nothing Then
            c_subtip.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            c_subtip.Appearance.BackColor = Color.White
        End If
        If t_bruto.Value = 0 Then
            t_bruto.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            t_bruto.Appearance.BackColor = Color.White
        End If
        If t_trans_smet.Text = Nothing Then
            t_trans_smet.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            t_trans_smet.Appearance.BackColor = Color.White
        End If

        Return True
    End Function
    Private Sub btn_snimi_Click(sender As System.Object, e As System.EventArgs) Handles btn_snimi.Click

        ' An empty t_ID_Presmetka means no row was picked from DG, so a new row is inserted.
        ' Otherwise the row with that ID is updated. The two branches pass the same fields in the
        ' same order, apart from the leading ID.
        If kontrollo() = True Then
            If t_ID_Presmetka.Text = Nothing Or t_ID_Presmetka.Text = "" Then
                _snimi(C_firma.Value, C_firma.Text, c_dataOd.Value, c_datado.Value, C_zirosmetka.Text, t_edb.Text, t_email.Text, t_konttel.Text, t_zabaleska.Text, c_embg.Value, t_ime.Text, t_prezime.Text, c_opstina.Value, c_nacinisp.Value, t_trans_smet.Text, c_pdd_tip.Value, c_subtip.Value, c_data_Prihod.Value, t_bruto.Value, t_iznosneodan.Value, t_odbit.Value, t_pdd.Value, t_neto.Value, NewFID, t_pdd_Posto.Value, t_Oslob_Posto.Value)

                ' Picks which type list to refill by comparing c_datado with the literal
                ' "31.12.2018" under this file's Option Compare Text.
                If c_datado.Value > "31.12.2018" Then
                    mbush_c_tip_PDD_2019()
                Else
                    mbush_c_tip_PDD()
                End If

                ' Reloads the rows for the FID just used in the insert.
                mbush_DG_Filter(NewFID)

            Else
                _update(t_ID_Presmetka.Text, C_firma.Value, C_firma.Text, c_dataOd.Value, c_datado.Value, C_zirosmetka.Text, t_edb.Text, t_email.Text, t_konttel.Text, t_zabaleska.Text, c_embg.Value, t_ime.Text, t_prezime.Text, c_opstina.Value, c_nacinisp.Value, t_trans_smet.Text, c_pdd_tip.Value, c_subtip.Value, c_data_Prihod.Value, t_bruto.Value, t_iznosneodan.Value, t_odbit.Value, t_pdd.Value, t_neto.Value, NewFID, t_pdd_Posto.Value, t_Oslob_Posto.Value)

                If c_datado.Value > "31.12.2018" Then
                    mbush_c_tip_PDD_2019()
                Else
                    mbush_c_tip_PDD()
                End If
                mbush_DG_Filter(OldFID)

            End If

        End If


    End Sub
    ''' <summary>
    ''' Clears DG before the query runs, so DG stays empty if the load fails. The caught exception
    ''' is shown in a message box.
    ''' </summary>
    Public Sub mbush_DG_Filter(ByVal FIDja As String)
        DG.Rows.Clear()
        Dim query As String

        ' The DG mapping below reads the columns by position, so it depends on this SELECT order.
        ' For example, index 10 is PDD_EMBG and index 24 is PDD_FID. Inserting or reordering a
        ' column shifts every later index.
        query = " SELECT plt_epdd_pres.PDD_ID, plt_epdd_pres.PDD_Firma_ID, plt_epdd_pres.PDD_Firma_Ime, plt_epdd_pres.PDD_FDatumOD, " _
& "plt_epdd_pres.PDD_FDatum_DO, plt_epdd_pres.PDD_FZirosmetka, plt_epdd_pres.PDD_FEDB, plt_epdd_pres.PDD_Femail, plt_epdd_pres.PDD_FKontakt, " _
& "plt_epdd_pres.PDD_FZabeleshka, plt_epdd_pres.PDD_EMBG, plt_epdd_pres.PDD_Ime, plt_epdd_pres.PDD_Prezime, plt_epdd_pres.PDD_Opstina, " _
& "plt_epdd_pres.PDD_NacinIsp, plt_epdd_pres.PDD_Transakciska, plt_epdd_pres.PDD_VidPDD, plt_epdd_pres.PDD_SubVIdPDD, " _
& "plt_epdd_pres.PDD_PrihodDatum, plt_epdd_pres.PDD_Bruto, plt_epdd_pres.PDD_IznosPOdDan, plt_epdd_pres.PDD_Odbitoci, plt_epdd_pres.PDD_PddIznos, " _
& "plt_epdd_pres.PDD_Neto, plt_epdd_pres.PDD_FID, plt_epdd_pres.PDD_Posto_PDD, plt_epdd_pres.PDD_Posto_Oslob" _
& " FROM plt_epdd_pres " _
& " WHERE  plt_epdd_pres.PDD_FID = @PDD_FID; "

        Try

            Using sqlConnection1 As New MySqlConnection(sqlserver)
            Dim dt As New DataTable
            Dim da As MySqlDataAdapter

            sqlConnection1.Open()

            dt.Clear()

            Dim cmd As New MySqlCommand

            da = New MySqlDataAdapter(query, sqlConnection1)
            da.SelectCommand.Parameters.AddWithValue("@PDD_FID", FIDja)
            da.Fill(dt)

            sqlConnection1.Close()
            ' Fills DG's columns 1 to 17 from chosen result positions. Index 20 (PDD_IznosPOdDan)
            ' and the firm columns 1 to 9 are not copied.
            If dt.Rows.Count > 0 Then
                For i As Integer = 0 To dt.Rows.Count - 1
                    DG.Rows.Insert(i)
                    ' Column 0 is a 1-based running number, so the third row shows 3.
                    DG.Item(0, i).Value = i + 1

                    DG.Item(1, i).Value = dt.Rows(i)(10) 'EMBG
                    DG.Item(2, i).Value = dt.Rows(i)(11) 'Ime
                    DG.Item(3, i).Value = dt.Rows(i)(12) 'Prezime
                    DG.Item(4, i).Value = dt.Rows(i)(16) 'Vid pdd
                    DG.Item(5, i).Value = dt.Rows(i)(17) 'SubVidPDD
                    DG.Item(6, i).Value = dt.Rows(i)(19) 'Bruto
                    DG.Item(7, i).Value = dt.Rows(i)(23) 'Neto
                    DG.Item(8, i).Value = dt.Rows(i)(22) 'PDD
                    DG.Item(9, i).Value = dt.Rows(i)(21) 'Odbitoci
                    DG.Item(10, i).Value = dt.Rows(i)(14) 'Nacin Isp
                    DG.Item(11, i).Value = dt.Rows(i)(15) 'Transakciska Smetka 
                    ' NotNull supplies an empty string for a missing income date.
                    DG.Item(12, i).Value = NotNull(dt.Rows(i)(18), "") 'Datum Prihod
                    DG.Item(13, i).Value = dt.Rows(i)(13) 'OPSTINA
                    DG.Item(14, i).Value = dt.Rows(i)(24) 'FID
                    DG.Item(15, i).Value = dt.Rows(i)(0) 'Aktiven ID
                    ' Every row matches the same PDD_FID filter, so OldFID ends up equal to FIDja
                    ' whenever at least one row is found.
                    OldFID = dt.Rows(i)(24) 'FID
                    DG.Item(16, i).Value = dt.Rows(i)(25) 'Posto PDD
                    DG.Item(17, i).Value = dt.Rows(i)(26) 'Posto Oslob
                Next
            End If

            _mush_Shumat()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Sums DG columns 6, 7 and 8 (bruto, neto, PDD), but only for rows whose column 1 (EMBG) is
    ''' numeric. Two rows with bruto 1000 and 500 and numeric EMBGs give a total bruto of 1500. When
    ''' DG has no rows, the three total controls keep their earlier values.
    ''' </summary>
    Sub _mush_Shumat()
        Dim vkBruto As Double = 0
        Dim vkNeto As Double = 0
        Dim vkPDD As Double = 0


        If DG.Rows.Count > 0 Then
            For i As Integer = 0 To DG.Rows.Count - 1

                If IsNumeric(DG.Item(1, i).Value) Then

                    vkBruto = vkBruto + DG.Item(6, i).Value
                    vkNeto = vkNeto + DG.Item(7, i).Value
                    vkPDD = vkPDD + DG.Item(8, i).Value

                End If
            Next

            T_vkupnoBruto.Value = vkBruto
            t_VkupnoNeto.Value = vkNeto
            t_VkupnoPDD.Value = vkPDD
        End If


    End Sub
    Private Sub btn_brishi_Click(sender As System.Object, e As System.EventArgs) Handles btn_brishi.Click
        Dim result As Integer
        ' The confirmation is shown before the check for a selected row, so answering Yes with
        ' nothing selected simply exits.
        result = MessageBox.Show("За Избраната ставка сте избрале да ја Бришете . " & vbNewLine & vbNewLine & " Дали сте сигурни ? ", "Внимание", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        If result = vbYes Then
            If t_ID_Presmetka.Text = "" Or t_ID_Presmetka.Text = Nothing Then
                Exit Sub
            End If
            ' The ID text is converted to Integer when passed to _Brishi, so it must hold a whole
            ' number.
            _Brishi(t_ID_Presmetka.Text)
            bone_Shprazet()
            ' Reloads using OldFID, the FID of the rows loaded most recently.
            mbush_DG_Filter(OldFID)
        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Deletes exactly the row whose PDD_ID matches. Database errors are shown in a message box and
    ''' are not passed to the caller, so the caller's reload still runs.
    ''' </summary>
    Sub _Brishi(ByVal IDPRES As Integer)

        Try

            Using sqlConnection1 As New MySqlConnection(sqlserver)
            Dim cmd As New MySqlCommand
            Dim sqlqery As String

            sqlqery = " DELETE FROM plt_epdd_pres " _
& " WHERE  PDD_ID=@PDD_ID;"

            sqlConnection1.Open()

            With cmd
                .CommandText = sqlqery
                .Connection = sqlConnection1
                .Parameters.AddWithValue("@PDD_ID", IDPRES)

                .ExecuteNonQuery()

            End With

            sqlConnection1.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the current DG row back into the editor controls, using the same column numbers that
    ''' mbush_DG_Filter writes. Setting t_ID_Presmetka from column 15 switches the next save to the
    ''' update path.
    ''' </summary>
    Private Sub DG_CellEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEnter
        If DG.Rows.Count > 0 Then

            t_pdd.Value = DG.Item(8, DG.CurrentRow.Index).Value
            t_ID_Presmetka.Text = DG.Item(15, DG.CurrentRow.Index).Value
            c_pdd_tip.Value = DG.Item(4, DG.CurrentRow.Index).Value
            c_subtip.Value = DG.Item(5, DG.CurrentRow.Index).Value
            c_embg.Value = DG.Item(1, DG.CurrentRow.Index).Value
            c_opstina.Value = DG.Item(13, DG.CurrentRow.Index).Value
            t_ime.Text = DG.Item(2, DG.CurrentRow.Index).Value
            t_prezime.Text = DG.Item(3, DG.CurrentRow.Index).Value
            t_trans_smet.Text = DG.Item(11, DG.CurrentRow.Index).Value
            c_nacinisp.Value = DG.Item(10, DG.CurrentRow.Index).Value
            t_bruto.Value = DG.Item(6, DG.CurrentRow.Index).Value
            t_neto.Value = DG.Item(7, DG.CurrentRow.Index).Value
            t_Oslob_Posto.Value = DG.Item(17, DG.CurrentRow.Index).Value
            t_pdd_Posto.Value = DG.Item(16, DG.CurrentRow.Index).Value
            t_odbit.Value = DG.Item(9, DG.CurrentRow.Index).Value
            ' t_iznosneodan is set to 0 because DG holds no column for it.
            t_iznosneodan.Value = 0
            ' t_netoPrihod takes the same neto value as t_neto.
            t_netoPrihod.Value = DG.Item(7, DG.CurrentRow.Index).Value

            ' A missing income date becomes Nothing through NotNull.
            c_data_Prihod.Value = NotNull(DG.Item(12, DG.CurrentRow.Index).Value, Nothing)
            t_pdd.Value = DG.Item(8, DG.CurrentRow.Index).Value

        End If


    End Sub

    Private Sub btn_Izbrishi_site_Stavki_Click(sender As System.Object, e As System.EventArgs) Handles btn_Izbrishi_site_Stavki.Click
        Dim result As Integer
        result = MessageBox.Show("Дали сте СИГУРНИ дека сакате да ги избришете сите ставки ?? ", "Внимание", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)

        If result = vbYes Then

            ' Deletes every row for OldFID, meaning the set most recently shown in DG, and then
            ' reloads that same FID.
            _Brishi_SITE(OldFID)
            bone_Shprazet()
            mbush_DG_Filter(OldFID)
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Removes all rows of plt_epdd_pres that share the given PDD_FID in a single statement. Errors
    ''' are shown in a message box and are not passed to the caller.
    ''' </summary>
    Public Sub _Brishi_SITE(ByVal FID As String)

        Try

            Using sqlConnection1 As New MySqlConnection(sqlserver)
            Dim cmd As New MySqlCommand
            Dim sqlqery As String

            sqlqery = " DELETE FROM plt_epdd_pres " _
& " WHERE  PDD_FID=@PDD_FID;"

            sqlConnection1.Open()

            With cmd
                .CommandText = sqlqery
                .Connection = sqlConnection1
                .Parameters.AddWithValue("@PDD_FID", FID)

                .ExecuteNonQuery()

            End With

            sqlConnection1.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

End Class
