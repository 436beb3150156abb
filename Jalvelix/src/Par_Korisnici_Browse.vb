' Manages prg_user through a grid and an edit panel that share the UserID field, where 0 means the
' panel holds a user not yet saved. The grid shows every column but the password, so a grid click
' reads the whole row again by id and fills the panel from it. Snimi_Korisnik checks the fields,
' checks that no other row has the same password, picks INSERT or UPDATE from UserID and reloads
' the grid. Delete and New both end with Nov_Korisnik, so UserID goes back to 0 after either.
Option Compare Text
Imports MySql.Data.MySqlClient
''' <summary>
''' The program's users (prg_user): the list, and below it the chosen user's fields. New clears
''' the fields, Save inserts or updates, Delete removes. The login finds a user by password alone,
''' so a password must be given and may belong to one user only.
''' </summary>
Public Class Par_Korisnici_Browse
    ''' <summary>
    ''' Set by DG_CellClick and, after an insert, by Snimi_Korisnik; it decides INSERT or UPDATE and
    ''' is the row left out of the password check.
    ''' </summary>
    Dim UserID As Integer = 0

    Private Sub Par_Korisnici_Browse_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txt_Pass.PasswordChar = "*"
        ' The grid is loaded first, then the panel is cleared, so the form opens ready for a new
        ' user.
        refreshGrid()
        Nov_Korisnik()
    End Sub

    Sub refreshGrid()
        ' User_Pass is left out here, so the password reaches the panel only through the query in
        ' DG_CellClick.
        Dim sql As String = " SELECT User_ID, User_Emri, User_Mbiemri, User_Level, User_OE, User_Tel, User_Kujna, User_Shank FROM prg_user ORDER BY User_ID ;"
        Dim dt As New DataTable
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim da As New MySqlDataAdapter(sql, conn)
            da.Fill(dt)
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        DG.DataSource = dt
        ' Headers are set by position, so they must follow the order of the eight columns in the
        ' SELECT above.
        If _gjuha() = "sq" Then
            DG.Columns(0).HeaderText = "ID"
            DG.Columns(1).HeaderText = "Emri"
            DG.Columns(2).HeaderText = "Mbiemri"
            DG.Columns(3).HeaderText = "Niveli"
            DG.Columns(4).HeaderText = "Njësia"
            DG.Columns(5).HeaderText = "Tel."
            DG.Columns(6).HeaderText = "Kuzhina"
            DG.Columns(7).HeaderText = "Shank"
        Else
            DG.Columns(0).HeaderText = "ID"
            DG.Columns(1).HeaderText = "Име"
            DG.Columns(2).HeaderText = "Презиме"
            DG.Columns(3).HeaderText = "Ниво"
            DG.Columns(4).HeaderText = "Орг. Ед."
            DG.Columns(5).HeaderText = "Тел."
            DG.Columns(6).HeaderText = "Кујна"
            DG.Columns(7).HeaderText = "Шанк"
        End If
    End Sub

    Sub Nov_Korisnik()
        UserID = 0
        txt_Emri.Text = ""
        txt_Mbiemri.Text = ""
        txt_Pass.Text = ""
        num_Level.Value = 1
        ' A new user's org unit starts from the Firma_NjesiPune setting rather than empty.
        txt_OE.Text = My.Settings.Firma_NjesiPune
        txt_Tel.Text = ""
        chk_Kujna.Checked = False
        chk_Shank.Checked = False
        txt_Emri.Focus()
    End Sub

    Private Sub DG_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellClick
        ' A click on the header row gives RowIndex -1 and loads nothing.
        If e.RowIndex < 0 Then Exit Sub
        Dim dt As New DataTable
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim da As New MySqlDataAdapter(" SELECT User_ID, User_Emri, User_Mbiemri, User_Pass, User_Level, User_OE, User_Tel, User_Kujna, User_Shank FROM prg_user WHERE User_ID = @id ;", conn)
            da.SelectCommand.Parameters.AddWithValue("@id", DG.Item(0, e.RowIndex).Value)
            da.Fill(dt)
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        ' When the row is gone from the table, the panel and UserID keep what they had.
        If dt.Rows.Count = 0 Then Exit Sub
        Dim r As DataRow = dt.Rows(0)
        UserID = r.Item("User_ID")
        txt_Emri.Text = NotNull(r.Item("User_Emri"), "")
        txt_Mbiemri.Text = NotNull(r.Item("User_Mbiemri"), "")
        txt_Pass.Text = NotNull(r.Item("User_Pass"), "")
        num_Level.Value = NotNull(r.Item("User_Level"), 1)
        txt_OE.Text = NotNull(r.Item("User_OE"), "")
        txt_Tel.Text = NotNull(r.Item("User_Tel"), "")
        ' The flags are stored as numbers; only 1 checks the box, and null or any other value
        ' leaves it clear.
        chk_Kujna.Checked = (NotNull(r.Item("User_Kujna"), 0) = 1)
        chk_Shank.Checked = (NotNull(r.Item("User_Shank"), 0) = 1)
    End Sub

    ''' <summary>
    ''' Shows the sq text when _gjuha() returns "sq" and the mk text otherwise.
    ''' </summary>
    Private Sub Poraka(ByVal mk As String, ByVal sq As String)
        If _gjuha() = "sq" Then
            MsgBox(sq, MsgBoxStyle.Exclamation, "KUJDES !!!")
        Else
            MsgBox(mk, MsgBoxStyle.Exclamation, "ВНИМАНИЕ !!!")
        End If
    End Sub

    ''' <summary>
    ''' Saves the fields: insert for a new user, update for the chosen one. Returns False, with a
    ''' message, when the name or the password is empty, the level is outside 1 to 9, or another
    ''' user already has the password.
    ''' </summary>
    Public Function Snimi_Korisnik() As Boolean
        ' The fields are trimmed, so a name of spaces only counts as empty.
        If txt_Emri.Text.Trim = "" Then
            Poraka("Внесете име на корисникот.", "Shkruani emrin e shfrytëzuesit.")
            txt_Emri.Focus()
            Return False
        End If
        If txt_Pass.Text.Trim = "" Then
            Poraka("Внесете лозинка на корисникот.", "Shkruani fjalëkalimin e shfrytëzuesit.")
            txt_Pass.Focus()
            Return False
        End If
        Dim Nivo As Integer = CInt(Val(num_Level.Value))
        If Nivo < 1 Or Nivo > 9 Then
            Poraka("Нивото мора да биде од 1 до 9.", "Niveli duhet të jetë prej 1 deri 9.")
            Return False
        End If
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            ' Compares the trimmed password with every row except UserID, so a user who saves
            ' again with an unchanged password passes: user 5 keeping "1234" counts 0 other rows.
            Dim cmdCheck As New MySqlCommand(" SELECT COUNT(*) FROM prg_user WHERE User_Pass = @pass AND User_ID <> @id ;", conn)
            cmdCheck.Parameters.AddWithValue("@pass", txt_Pass.Text.Trim)
            cmdCheck.Parameters.AddWithValue("@id", UserID)
            If CInt(cmdCheck.ExecuteScalar()) > 0 Then
                conn.Close()
                Poraka("Оваа лозинка ја има друг корисник.", "Këtë fjalëkalim e ka një shfrytëzues tjetër.")
                txt_Pass.Focus()
                Return False
            End If
            Dim sql As String
            ' UserID 0 inserts a new row; any other value updates that row.
            If UserID = 0 Then
                sql = " INSERT INTO prg_user ( User_Emri, User_Mbiemri, User_Pass, User_Level, User_OE, User_Tel, User_Kujna, User_Shank ) " & _
                      " VALUES ( @emri, @mbiemri, @pass, @level, @oe, @tel, @kujna, @shank ) ;"
            Else
                sql = " UPDATE prg_user SET User_Emri = @emri, User_Mbiemri = @mbiemri, User_Pass = @pass, User_Level = @level, " & _
                      " User_OE = @oe, User_Tel = @tel, User_Kujna = @kujna, User_Shank = @shank WHERE User_ID = @id ;"
            End If
            Dim cmd As New MySqlCommand(sql, conn)
            With cmd.Parameters
                .AddWithValue("@emri", txt_Emri.Text.Trim)
                .AddWithValue("@mbiemri", txt_Mbiemri.Text.Trim)
                .AddWithValue("@pass", txt_Pass.Text.Trim)
                .AddWithValue("@level", Nivo)
                .AddWithValue("@oe", txt_OE.Text.Trim)
                .AddWithValue("@tel", txt_Tel.Text.Trim)
                .AddWithValue("@kujna", If(chk_Kujna.Checked, 1, 0))
                .AddWithValue("@shank", If(chk_Shank.Checked, 1, 0))
                ' @id is given for both statements; the INSERT text does not use it.
                .AddWithValue("@id", UserID)
            End With
            cmd.ExecuteNonQuery()
            ' After an insert the panel takes the new key, so a second Save updates that row
            ' instead of adding another user.
            If UserID = 0 Then UserID = CInt(cmd.LastInsertedId)
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return False
        End Try
        ' The grid is reloaded only after a successful save; each failed check returns before this
        ' line.
        refreshGrid()
        Return True
    End Function

    Private Sub btn_nov_Click(sender As Object, e As EventArgs) Handles btn_nov.Click
        Nov_Korisnik()
    End Sub

    Private Sub btn_snimi_Click(sender As Object, e As EventArgs) Handles btn_snimi.Click
        ' The result is not used here, since every failure has already shown its message.
        Snimi_Korisnik()
    End Sub

    Private Sub btn_brishi_Click(sender As Object, e As EventArgs) Handles btn_brishi.Click
        ' Nothing happens while the panel holds a new user; the check below compares the id as a
        ' string with the App_user_id setting.
        If UserID = 0 Then Exit Sub
        ' The user who is logged in cannot delete himself.
        If CStr(UserID) = My.Settings.App_user_id Then
            Poraka("Не можете да го избришете корисникот со кој сте најавени.", "Nuk mund ta fshini shfrytëzuesin me të cilin jeni kyçur.")
            Exit Sub
        End If
        ' The user's full name is shown, and any answer but Yes stops the delete.
        If MessageBox.Show(txt_Emri.Text & " " & txt_Mbiemri.Text, "Избриши / Fshij ?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand(" DELETE FROM prg_user WHERE User_ID = @id ;", conn)
            cmd.Parameters.AddWithValue("@id", UserID)
            cmd.ExecuteNonQuery()
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        ' The grid is reloaded and the panel cleared whether or not the DELETE succeeded, so
        ' UserID is 0 afterwards.
        refreshGrid()
        Nov_Korisnik()
    End Sub

    Private Sub btn_izlez_Click(sender As Object, e As EventArgs) Handles btn_izlez.Click
        Me.Close()
    End Sub
End Class
