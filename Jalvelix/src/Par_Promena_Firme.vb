Option Compare Text
Imports MySql.Data.MySqlClient
''' <summary>
''' Switching to another company database, or creating one. Company databases are named
''' year_name (as 2019_demo_web): choosing one stores it in Prg_Database, its year in
''' Prg_Rabotna_Godina and the connection in DBConnStr. A new database takes the tables of the
''' open one, empty, with the company data, users, org units, VAT rates, article groups and
''' journal types copied.
''' </summary>
Public Class Par_Promena_Firme
    Shared ReadOnly Tabeli_Kopiraj As String() = {"firma", "prg_user", "njesia_pune", "llojtatimesh", "artgrup", "fin_tip_nal"}

    Private Function Server_Konekcija() As String
        Return "server=" & My.Settings.Prg_Server & ";Port=3306;User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & ";respect binary flags=false;Persist Security Info=True;SslMode=Preferred"
    End Function

    Private Sub Par_Promena_Firme_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txt_Godina.Text = CStr(Now.Year)
        Mbush_Bazi()
    End Sub

    ''' <summary>
    ''' Lists the server's databases whose name is a four-digit year, an underscore and a name.
    ''' </summary>
    Sub Mbush_Bazi()
        Dim dt As New DataTable
        dt.Columns.Add("Godina")
        dt.Columns.Add("Firma")
        dt.Columns.Add("Baza")
        Try
            Dim conn As New MySqlConnection(Server_Konekcija())
            conn.Open()
            Dim rd As MySqlDataReader = New MySqlCommand("SHOW DATABASES ;", conn).ExecuteReader()
            While rd.Read()
                Dim Baza As String = rd.GetString(0)
                If System.Text.RegularExpressions.Regex.IsMatch(Baza, "^[0-9]{4}_.+$") Then
                    dt.Rows.Add(Baza.Substring(0, 4), Baza.Substring(5), Baza)
                End If
            End While
            rd.Close()
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        DG.DataSource = dt
        If _gjuha() = "sq" Then
            DG.Columns(0).HeaderText = "Viti"
            DG.Columns(1).HeaderText = "Firma"
            DG.Columns(2).HeaderText = "Databaza"
        Else
            DG.Columns(0).HeaderText = "Година"
            DG.Columns(1).HeaderText = "Фирма"
            DG.Columns(2).HeaderText = "База"
        End If
        DG.Columns(1).Width = 250
        DG.Columns(2).Width = 250
        For i As Integer = 0 To DG.Rows.Count - 1
            If DG.Item(2, i).Value = My.Settings.Prg_Database Then DG.CurrentCell = DG.Item(0, i)
        Next
    End Sub

    ''' <summary>
    ''' Makes the named database the working one and saves the settings.
    ''' </summary>
    Public Sub Izberi_Baza(ByVal Baza As String)
        My.Settings.Prg_Database = Baza
        My.Settings.Prg_Rabotna_Godina = Baza.Substring(0, 4)
        My.Settings.DBConnStr = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & ";respect binary flags=false;Persist Security Info=True;SslMode=Preferred;database=" & Baza
        My.Settings.Save()
    End Sub

    Private Sub Poraka(ByVal mk As String, ByVal sq As String)
        If _gjuha() = "sq" Then
            MsgBox(sq, MsgBoxStyle.Exclamation, "KUJDES !!!")
        Else
            MsgBox(mk, MsgBoxStyle.Exclamation, "ВНИМАНИЕ !!!")
        End If
    End Sub

    ''' <summary>
    ''' Creates year_name from the open database. Returns the new name, or "" with a message when
    ''' the year is not four digits, the name is empty or holds other than letters, digits and _,
    ''' or the database already exists.
    ''' </summary>
    Public Function Krijo_Baza(ByVal Godina As String, ByVal Ime As String) As String
        Godina = Godina.Trim
        Ime = Ime.Trim.ToLower
        If Not System.Text.RegularExpressions.Regex.IsMatch(Godina, "^[0-9]{4}$") Then
            Poraka("Годината мора да има четири цифри.", "Viti duhet të ketë katër shifra.")
            Return ""
        End If
        If Not System.Text.RegularExpressions.Regex.IsMatch(Ime, "^[a-z0-9_]+$") Then
            Poraka("Името на фирмата може да има само букви (a-z), цифри и _.", "Emri i firmës mund të ketë vetëm shkronja (a-z), shifra dhe _.")
            Return ""
        End If
        Dim Baza As String = Godina & "_" & Ime
        Dim Izvor As String = My.Settings.Prg_Database
        Try
            ' User variables pass through: the routines' bodies copied below use them (@ddl).
            Dim conn As New MySqlConnection(Server_Konekcija() & ";Allow User Variables=True")
            conn.Open()
            Dim cmdEg As New MySqlCommand("SELECT COUNT(*) FROM information_schema.SCHEMATA WHERE SCHEMA_NAME = @baza ;", conn)
            cmdEg.Parameters.AddWithValue("@baza", Baza)
            If CInt(cmdEg.ExecuteScalar()) > 0 Then
                conn.Close()
                Poraka("Базата " & Baza & " веќе постои.", "Databaza " & Baza & " ekziston.")
                Return ""
            End If
            Dim Tabeli As New List(Of String)
            Dim cmdTb As New MySqlCommand("SELECT TABLE_NAME FROM information_schema.TABLES WHERE TABLE_SCHEMA = @izvor AND TABLE_TYPE = 'BASE TABLE' ;", conn)
            cmdTb.Parameters.AddWithValue("@izvor", Izvor)
            Dim rd As MySqlDataReader = cmdTb.ExecuteReader()
            While rd.Read()
                Tabeli.Add(rd.GetString(0))
            End While
            rd.Close()
            ' Identifiers cannot be parameters: the new name passed the pattern above, the source
            ' and table names come from the server, their backticks doubled.
            Dim q As Func(Of String, String) = Function(s) "`" & s.Replace("`", "``") & "`"
            Dim cmd As New MySqlCommand("CREATE DATABASE " & q(Baza) & " DEFAULT CHARACTER SET utf8 ;", conn)
            cmd.ExecuteNonQuery()
            For Each tb As String In Tabeli
                cmd.CommandText = "CREATE TABLE " & q(Baza) & "." & q(tb) & " LIKE " & q(Izvor) & "." & q(tb) & " ;"
                cmd.ExecuteNonQuery()
                If Array.IndexOf(Tabeli_Kopiraj, tb.ToLower) >= 0 Then
                    cmd.CommandText = "INSERT INTO " & q(Baza) & "." & q(tb) & " SELECT * FROM " & q(Izvor) & "." & q(tb) & " ;"
                    cmd.ExecuteNonQuery()
                End If
            Next
            ' The stored routines (saldonew, ...) go with the tables: each one's CREATE statement, as the
            ' source gives it, runs in the new database.
            Dim Rutini As New List(Of String)
            Dim cmdRt As New MySqlCommand("SELECT ROUTINE_TYPE, ROUTINE_NAME FROM information_schema.ROUTINES WHERE ROUTINE_SCHEMA = @izvor ;", conn)
            cmdRt.Parameters.AddWithValue("@izvor", Izvor)
            rd = cmdRt.ExecuteReader()
            While rd.Read()
                Rutini.Add("SHOW CREATE " & rd.GetString(0) & " " & q(Izvor) & "." & q(rd.GetString(1)) & " ;")
            End While
            rd.Close()
            conn.ChangeDatabase(Baza)
            For Each rt As String In Rutini
                cmd.CommandText = rt
                rd = cmd.ExecuteReader()
                rd.Read()
                Dim Krijo As String = rd.GetString(2)
                rd.Close()
                cmd.CommandText = Krijo
                cmd.ExecuteNonQuery()
            Next
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Return ""
        End Try
        Return Baza
    End Function

    Private Sub btn_izberi_Click(sender As Object, e As EventArgs) Handles btn_izberi.Click
        If DG.CurrentRow Is Nothing Then
            Poraka("Одберете фирма од листата.", "Zgjidhni firmën nga lista.")
            Exit Sub
        End If
        Izberi_Baza(DG.Item(2, DG.CurrentRow.Index).Value)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub DG_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellDoubleClick
        If e.RowIndex >= 0 Then btn_izberi.PerformClick()
    End Sub

    Private Sub btn_nova_Click(sender As Object, e As EventArgs) Handles btn_nova.Click
        Dim Baza As String = Krijo_Baza(txt_Godina.Text, txt_Ime.Text)
        If Baza <> "" Then
            Mbush_Bazi()
            For i As Integer = 0 To DG.Rows.Count - 1
                If DG.Item(2, i).Value = Baza Then DG.CurrentCell = DG.Item(0, i)
            Next
        End If
    End Sub

    Private Sub btn_otkazi_Click(sender As Object, e As EventArgs) Handles btn_otkazi.Click
        Me.Close()
    End Sub
End Class
