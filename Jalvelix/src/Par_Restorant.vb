' Load fills the checkboxes and fields from firma row 1, and fills dtUredi from restorant and
' binds it to the grid. Grid edits are recorded only as the row states of dtUredi. Snimi first
' writes the parameters back to row 1, then turns each changed row's state into an INSERT, UPDATE
' or DELETE. Finally it calls AcceptChanges, so a later save sends only newer changes.
Option Compare Text
Imports MySql.Data.MySqlClient
''' <summary>
''' Restaurant setup: the company's restaurant parameters (firma row 1, the Firma_Rest_ columns)
''' and the restaurant's devices (restorant: device id, description, kitchen, bar, region).
''' </summary>
Public Class Par_Restorant
    ''' <summary>
    ''' Shared by Load and Snimi; its row states (Added, Modified, Deleted) are the only record of
    ''' what changed in the grid.
    ''' </summary>
    Dim dtUredi As New DataTable

    Private Sub Par_Restorant_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dt As New DataTable
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim da As New MySqlDataAdapter(" SELECT Firma_Rest_Active, Firma_rest_Default_Login, Firma_Rest_Prom_konobar, Firma_Rest_Masa_Regioni, Firma_rest_Storno, " & _
                                           " Firma_rest_cmimi, Firma_Rest_Kampanja_Tip_Grupa, Firma_Rest_Kampanja_Procent, Firma_Rest_Muzika_Art FROM firma WHERE Firma_ID = 1 ;", conn)
            da.Fill(dt)
            ' A new table is made before the fill, so the rows are not added to an earlier set.
            dtUredi = New DataTable
            da = New MySqlDataAdapter(" SELECT Rest_ID, Rest_DevId, Rest_Pershkrimi, Rest_Kujna, Rest_Shank, Rest_RegionID FROM restorant ORDER BY Rest_ID ;", conn)
            da.Fill(dtUredi)
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        ' When firma has no row 1, the controls keep their designer values.
        If dt.Rows.Count > 0 Then
            Dim r As DataRow = dt.Rows(0)
            chk_Active.Checked = (NotNull(r.Item(0), 0) = 1)
            chk_Default_Login.Checked = (NotNull(r.Item(1), 0) = 1)
            chk_Prom_Konobar.Checked = (NotNull(r.Item(2), 0) = 1)
            chk_Masa_Regioni.Checked = (NotNull(r.Item(3), 0) = 1)
            chk_Storno.Checked = (NotNull(r.Item(4), 0) = 1)
            ' A null price mode is shown as "S" and a null campaign type as "N".
            txt_Cmimi.Text = NotNull(r.Item(5), "S")
            txt_Kampanja_Tip.Text = NotNull(r.Item(6), "N")
            num_Kampanja_Procent.Value = NotNull(r.Item(7), 0.0)
            num_Muzika_Art.Value = NotNull(r.Item(8), 0)
        End If
        ' Rest_ID comes from the server, so the grid may not edit it; rows added in the grid have
        ' a null Rest_ID.
        dtUredi.Columns("Rest_ID").ReadOnly = True
        DG.DataSource = dtUredi
        If _gjuha() = "sq" Then
            DG.Columns(1).HeaderText = "Pajisja (ID)"
            DG.Columns(2).HeaderText = "Përshkrimi"
            DG.Columns(3).HeaderText = "Kuzhina"
            DG.Columns(4).HeaderText = "Shank"
            DG.Columns(5).HeaderText = "Regjioni"
        Else
            DG.Columns(1).HeaderText = "Уред (ID)"
            DG.Columns(2).HeaderText = "Опис"
            DG.Columns(3).HeaderText = "Кујна"
            DG.Columns(4).HeaderText = "Шанк"
            DG.Columns(5).HeaderText = "Регион"
        End If
        ' The id column stays bound but hidden, since Snimi needs it for UPDATE and DELETE.
        DG.Columns(0).Visible = False
        DG.Columns(2).Width = 250
    End Sub

    ''' <summary>
    ''' Writes the parameters and the devices. A device without an id stops the save with a
    ''' message; rows deleted from the list are deleted from restorant.
    ''' </summary>
    Public Function Snimi() As Boolean
        ' Commits the cell still being edited into dtUredi, so the checks and the save see it.
        DG.EndEdit()
        For Each r As DataRow In dtUredi.Rows
            ' Deleted rows are skipped because their current values cannot be read; a device id of
            ' spaces counts as empty.
            If r.RowState <> DataRowState.Deleted AndAlso NotNull(r.Item("Rest_DevId"), "").ToString.Trim = "" Then
                If _gjuha() = "sq" Then
                    MsgBox("Çdo pajisje duhet të ketë ID.", MsgBoxStyle.Exclamation, "KUJDES !!!")
                Else
                    MsgBox("Секој уред мора да има ID.", MsgBoxStyle.Exclamation, "ВНИМАНИЕ !!!")
                End If
                Return False
            End If
        Next
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand(" UPDATE firma SET Firma_Rest_Active = @active, Firma_rest_Default_Login = @login, Firma_Rest_Prom_konobar = @konobar, " & _
                                        " Firma_Rest_Masa_Regioni = @regioni, Firma_rest_Storno = @storno, Firma_rest_cmimi = @cmimi, Firma_Rest_Kampanja_Tip_Grupa = @tip, " & _
                                        " Firma_Rest_Kampanja_Procent = @procent, Firma_Rest_Muzika_Art = @muzika WHERE Firma_ID = 1 ;", conn)
            With cmd.Parameters
                .AddWithValue("@active", If(chk_Active.Checked, 1, 0))
                .AddWithValue("@login", If(chk_Default_Login.Checked, 1, 0))
                .AddWithValue("@konobar", If(chk_Prom_Konobar.Checked, 1, 0))
                .AddWithValue("@regioni", If(chk_Masa_Regioni.Checked, 1, 0))
                .AddWithValue("@storno", If(chk_Storno.Checked, 1, 0))
                ' Only the first character is stored: "Standard" is saved as "S", and an empty box
                ' as "".
                .AddWithValue("@cmimi", Strings.Left(txt_Cmimi.Text.Trim, 1))
                .AddWithValue("@tip", Strings.Left(txt_Kampanja_Tip.Text.Trim, 1))
                .AddWithValue("@procent", Val(num_Kampanja_Procent.Value))
                .AddWithValue("@muzika", CInt(Val(num_Muzika_Art.Value)))
            End With
            cmd.ExecuteNonQuery()
            ' Unchanged rows fall to Case Else and send nothing.
            For Each r As DataRow In dtUredi.Rows
                Dim c As New MySqlCommand("", conn)
                Select Case r.RowState
                    Case DataRowState.Added
                        c.CommandText = " INSERT INTO restorant ( Rest_DevId, Rest_Pershkrimi, Rest_Kujna, Rest_Shank, Rest_RegionID ) VALUES ( @dev, @opis, @kujna, @shank, @reg ) ;"
                    Case DataRowState.Modified
                        c.CommandText = " UPDATE restorant SET Rest_DevId = @dev, Rest_Pershkrimi = @opis, Rest_Kujna = @kujna, Rest_Shank = @shank, Rest_RegionID = @reg WHERE Rest_ID = @id ;"
                    Case DataRowState.Deleted
                        c.CommandText = " DELETE FROM restorant WHERE Rest_ID = @id ;"
                        ' A deleted row keeps only its Original version, so its id is read from
                        ' there.
                        c.Parameters.AddWithValue("@id", r.Item("Rest_ID", DataRowVersion.Original))
                        c.ExecuteNonQuery()
                        Continue For
                    Case Else
                        Continue For
                End Select
                ' The same parameters serve INSERT and UPDATE; a new row's null id becomes 0,
                ' which the INSERT text does not use.
                c.Parameters.AddWithValue("@dev", r.Item("Rest_DevId").ToString.Trim)
                c.Parameters.AddWithValue("@opis", NotNull(r.Item("Rest_Pershkrimi"), ""))
                ' A null kitchen or bar flag is saved as 1 and a null region as 0.
                c.Parameters.AddWithValue("@kujna", NotNull(r.Item("Rest_Kujna"), 1))
                c.Parameters.AddWithValue("@shank", NotNull(r.Item("Rest_Shank"), 1))
                c.Parameters.AddWithValue("@reg", NotNull(r.Item("Rest_RegionID"), 0))
                c.Parameters.AddWithValue("@id", NotNull(r.Item("Rest_ID"), 0))
                c.ExecuteNonQuery()
            Next
            conn.Close()
            ' Reached only when every statement succeeded; deleted rows are then dropped and the
            ' rest marked Unchanged, so saving again repeats nothing.
            dtUredi.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return False
        End Try
        Return True
    End Function

    Private Sub btn_Snimi_Click(sender As Object, e As EventArgs) Handles btn_Snimi.Click
        ' The form closes only when Snimi returns True; on a failed check or an error it stays
        ' open with the edits.
        If Snimi() Then Me.Close()
    End Sub

    Private Sub btn_Otkazi_Click(sender As Object, e As EventArgs) Handles btn_Otkazi.Click
        Me.Close()
    End Sub
End Class
