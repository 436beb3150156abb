' Maintains the list of point values in plt_g_vred_koef through a grid and three edit fields.
' mbush_DG reads the whole table into the grid, DG_CellClick copies the chosen row into t_sifra,
' t_opis and t_vred, and Save or Delete send those fields back before reloading. Whether Save
' inserts or updates depends only on t_sifra being empty, which btn_NovUpis_Click and a delete
' bring about.
Option Compare Text

Imports MySql.Data.MySqlClient

''' <summary>
''' Catalogue of the budget point values (plt_g_vred_koef). plt_Buxhet_Vraboteni picks an
''' employee's point value from this list (Vrb_VredKoef = vred_koef_ID).
''' </summary>
Partial Public Class Plt_Buxhet_Kat_VredBod
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One connection string per form instance, taken from the program settings; each database
    ''' method opens and closes its own connection with it.
    ''' </summary>
    Dim sqlserver As String = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & _
                              ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;database=jalvelix_system;"

    Private Sub Plt_Buxhet_Kat_VredBod_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        mbush_DG()
    End Sub

    Public Sub mbush_DG()
        ' Emptying the grid first makes every reload a full replacement. If the query fails, the
        ' grid stays empty apart from rows already inserted.
        DG.Rows.Clear()
        Dim sSql As String = "SELECT vred_koef_ID, vred_koef_Opis, vred_koef_Vred FROM plt_g_vred_koef ORDER BY vred_koef_ID ASC"
        Try
            Dim conn As New MySqlConnection(sqlserver)
            Dim dt As New DataTable
            conn.Open()
            Dim da As New MySqlDataAdapter(sSql, conn)
            da.Fill(dt)
            conn.Close()
            ' Columns 0, 1 and 2 get vred_koef_ID, vred_koef_Opis and vred_koef_Vred, the
            ' positions DG_CellClick reads back.
            For i As Integer = 0 To dt.Rows.Count - 1
                DG.Rows.Insert(i, New Object() {})
                DG.Item(0, i).Value = dt.Rows(i).Item(0)
                DG.Item(1, i).Value = dt.Rows(i).Item(1)
                DG.Item(2, i).Value = dt.Rows(i).Item(2)
            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub DG_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellClick
        ' Ignored when the grid is empty or has no current row. Once t_sifra holds an ID, Save
        ' updates that row.
        If DG.Rows.Count = 0 OrElse DG.CurrentRow Is Nothing Then Exit Sub
        t_sifra.Text = DG.Item(0, DG.CurrentRow.Index).Value
        t_opis.Text = NotNull(DG.Item(1, DG.CurrentRow.Index).Value, "")
        t_vred.Value = NotNull(DG.Item(2, DG.CurrentRow.Index).Value, 0)
    End Sub

    Private Sub btn_NovUpis_Click(sender As Object, e As EventArgs) Handles btn_NovUpis.Click
        ' Resetting t_sifra to empty turns the next save into an insert.
        t_sifra.Text = ""
        t_opis.Text = ""
        t_vred.Value = 0
        t_opis.Focus()
    End Sub

    Function kontrollo() As Boolean
        ' A blank or whitespace-only description fails, and so does a point value of 0 or below;
        ' either stops the save before the database is touched.
        If t_opis.Text = Nothing OrElse t_opis.Text.Trim = "" Then
            MsgBox("Внесете опис на вредноста", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            Return False
        End If
        If NotNull(t_vred.Value, 0) <= 0 Then
            MsgBox("Вредноста на бодот мора да биде поголема од нула", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' An empty code inserts a new row with the next free vred_koef_ID; otherwise the shown row is
    ''' updated.
    ''' </summary>
    Private Sub btn_Snimi_Click(sender As Object, e As EventArgs) Handles btn_Snimi.Click
        If kontrollo() = False Then Exit Sub
        Dim sSql As String
        If t_sifra.Text = "" Then
            ' The ID comes from the table at insert time: existing IDs 3 and 7 give 8, and an
            ' empty table gives IFNULL(NULL, 0) + 1 = 1. IDs freed by deletes are not handed out
            ' again.
            sSql = "INSERT INTO plt_g_vred_koef (vred_koef_ID, vred_koef_Opis, vred_koef_Vred) " & _
                   "SELECT IFNULL(MAX(vred_koef_ID), 0) + 1, @vred_koef_Opis, @vred_koef_Vred FROM plt_g_vred_koef"
        Else
            sSql = "UPDATE plt_g_vred_koef SET vred_koef_Opis=@vred_koef_Opis, vred_koef_Vred=@vred_koef_Vred WHERE vred_koef_ID=@vred_koef_ID"
        End If
        Try
            Dim conn As New MySqlConnection(sqlserver)
            conn.Open()
            Dim cmd As New MySqlCommand(sSql, conn)
            ' Each value goes in as a parameter instead of being pasted into the SQL string.
            cmd.Parameters.AddWithValue("@vred_koef_ID", t_sifra.Text)
            cmd.Parameters.AddWithValue("@vred_koef_Opis", t_opis.Text)
            cmd.Parameters.AddWithValue("@vred_koef_Vred", t_vred.Value)
            cmd.ExecuteNonQuery()
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        ' Reloads the grid after either outcome; the edit fields are left as they were.
        mbush_DG()
    End Sub

    Private Sub btn_Brisi_Click(sender As Object, e As EventArgs) Handles btn_Brisi.Click
        ' Deleting needs an ID in t_sifra, which only a grid click supplies.
        If t_sifra.Text = "" Then Exit Sub
        If MessageBox.Show("Дали сте сигурни дека сакате да ја избришете вредноста", "Внимание", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> DialogResult.Yes Then Exit Sub
        Try
            Dim conn As New MySqlConnection(sqlserver)
            conn.Open()
            Dim cmd As New MySqlCommand("DELETE FROM plt_g_vred_koef WHERE vred_koef_ID=@vred_koef_ID", conn)
            cmd.Parameters.AddWithValue("@vred_koef_ID", t_sifra.Text)
            cmd.ExecuteNonQuery()
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        ' Clearing the fields before reloading means t_sifra no longer names the removed row.
        btn_NovUpis_Click(sender, e)
        mbush_DG()
    End Sub

    Private Sub btn_izlez_Click(sender As Object, e As EventArgs) Handles btn_izlez.Click
        Me.Close()
    End Sub

End Class
