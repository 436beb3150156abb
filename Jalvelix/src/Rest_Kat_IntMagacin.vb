' Edits the list of internal stores in a grid bound to a DataTable. refreshGrid loads the table
' and labels the columns in the user's language, and Snimi writes added and changed rows back one
' statement at a time. The delete button removes a single store directly in the database. A
' successful save and every delete end by reloading, so row states start fresh afterwards.
' Messages come in Macedonian or Albanian through Poraka, chosen by _gjuha().
Option Compare Text
Imports MySql.Data.MySqlClient
''' <summary>
''' The restaurant's internal stores (kat_intermag), which incoming and outgoing lines carry in
''' Mat_ST_IN_IntMagacin and Mat_Stavki_IntMagacin. Store 99 stands for all stores and stays.
''' </summary>
Public Class Rest_Kat_IntMagacin
    ''' <summary>
    ''' Holds the grid's rows. refreshGrid replaces it on every load, and Snimi reads the row states
    ''' that the grid's edits leave on it.
    ''' </summary>
    Dim dt As New DataTable

    Private Sub Rest_Kat_IntMagacin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        refreshGrid()
    End Sub

    Sub refreshGrid()
        dt = New DataTable
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim da As New MySqlDataAdapter(" SELECT IntMag_ID, IntMag_Emri, IntMag_Pershkrim FROM kat_intermag ORDER BY IntMag_ID ;", conn)
            da.Fill(dt)
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        ' The key is given by the database on insert, so the user cannot type it, and new rows
        ' keep it empty until the reload after saving.
        dt.Columns("IntMag_ID").ReadOnly = True
        DG.DataSource = dt
        If _gjuha() = "sq" Then
            DG.Columns(0).HeaderText = "Nr."
            DG.Columns(1).HeaderText = "Magazina"
            DG.Columns(2).HeaderText = "Përshkrimi"
        Else
            DG.Columns(0).HeaderText = "Бр."
            DG.Columns(1).HeaderText = "Магацин"
            DG.Columns(2).HeaderText = "Опис"
        End If
        DG.Columns(1).Width = 250
        DG.Columns(2).Width = 330
    End Sub

    Private Sub Poraka(ByVal mk As String, ByVal sq As String)
        If _gjuha() = "sq" Then
            MsgBox(sq, MsgBoxStyle.Exclamation, "KUJDES !!!")
        Else
            MsgBox(mk, MsgBoxStyle.Exclamation, "ВНИМАНИЕ !!!")
        End If
    End Sub

    ''' <summary>
    ''' Writes the list's changes. A store without a name stops the save with a message.
    ''' </summary>
    Public Function Snimi() As Boolean
        ' Commits a cell still being edited so its value reaches dt before the checks.
        DG.EndEdit()
        ' Every row is checked before any connection opens, so one nameless store stops the save
        ' with nothing written. Deleted rows are skipped because their values can no longer be
        ' read.
        For Each r As DataRow In dt.Rows
            If r.RowState <> DataRowState.Deleted AndAlso NotNull(r.Item("IntMag_Emri"), "").ToString.Trim = "" Then
                Poraka("Секој магацин мора да има име.", "Çdo magazinë duhet të ketë emër.")
                Return False
            End If
        Next
        ' Each row runs as its own statement with no transaction. If one fails, the earlier rows
        ' stay written and False returns without a reload, leaving the grid's pending edits in
        ' place.
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            For Each r As DataRow In dt.Rows
                Dim c As New MySqlCommand("", conn)
                Select Case r.RowState
                    Case DataRowState.Added
                        c.CommandText = " INSERT INTO kat_intermag ( IntMag_Emri, IntMag_Pershkrim ) VALUES ( @emri, @opis ) ;"
                    Case DataRowState.Modified
                        c.CommandText = " UPDATE kat_intermag SET IntMag_Emri = @emri, IntMag_Pershkrim = @opis WHERE IntMag_ID = @id ;"
                    ' Unchanged and deleted rows land here and are not written; deleting goes
                    ' through btn_Brishi.
                    Case Else
                        Continue For
                End Select
                c.Parameters.AddWithValue("@emri", r.Item("IntMag_Emri").ToString.Trim)
                c.Parameters.AddWithValue("@opis", NotNull(r.Item("IntMag_Pershkrim"), ""))
                ' An added row has no ID yet, so @id becomes 0 there, and only the UPDATE text
                ' uses it.
                c.Parameters.AddWithValue("@id", NotNull(r.Item("IntMag_ID"), 0))
                c.ExecuteNonQuery()
            Next
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return False
        End Try
        refreshGrid()
        Return True
    End Function

    Private Sub btn_Snimi_Click(sender As Object, e As EventArgs) Handles btn_Snimi.Click
        Snimi()
    End Sub

    Private Sub btn_Brishi_Click(sender As Object, e As EventArgs) Handles btn_Brishi.Click
        If DG.CurrentRow Is Nothing OrElse DG.CurrentRow.IsNewRow Then Exit Sub
        ' A row not yet saved has no ID, which NotNull turns into 0, so there is nothing in the
        ' database to delete.
        Dim ID As Integer = NotNull(DG.Item(0, DG.CurrentRow.Index).Value, 0)
        If ID = 0 Then Exit Sub
        If ID = 99 Then
            Poraka("Магацинот 99 (сите) не се брише.", "Magazina 99 (të gjitha) nuk fshihet.")
            Exit Sub
        End If
        If MessageBox.Show(DG.Item(1, DG.CurrentRow.Index).Value.ToString, "Избриши / Fshij ?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim c As New MySqlCommand(" DELETE FROM kat_intermag WHERE IntMag_ID = @id ;", conn)
            c.Parameters.AddWithValue("@id", ID)
            c.ExecuteNonQuery()
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        refreshGrid()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub
End Class
