' Lets the user pick one of the listed catalogue tables and a file, then copy that table to or
' from the file. Both directions first check the table name against Tabeli, then ask Koloni for
' the table's non-binary columns on an open connection. Export writes those columns as the header
' and each record through Navodnici. Import splits lines with Podeli, which undoes Navodnici,
' checks the header against the same column list and runs one upsert per line.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports System.IO
''' <summary>
''' Export and import of the catalogues (articles, article groups, partners, VAT rates, org units)
''' as CSV files: a header row of column names, then one row per record, fields separated by ;
''' and quoted. Import inserts each row, or updates the record with the same key.
''' </summary>
Public Class par_Export_Import
    ''' <summary>
    ''' These are the only table names Izvezi and Uvezi accept. The name is pasted into SQL text
    ''' between backquotes. Index 0 ("art") matches the default file name set at load.
    ''' </summary>
    Shared ReadOnly Tabeli As String() = {"art", "artgrup", "klient", "llojtatimesh", "njesia_pune"}

    Private Sub par_Export_Import_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txt_Fajl.Text = Path.Combine(AppStartup, "art.csv")
        cmb_Tabela.Items.Clear()
        For Each t As String In Tabeli
            cmb_Tabela.Items.Add(t)
        Next
        ' Moving from no selection to index 0 raises SelectedIndexChanged, which rebuilds the file
        ' name from the chosen table.
        cmb_Tabela.SelectedIndex = 0
    End Sub

    Private Sub cmb_Tabela_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmb_Tabela.SelectedIndexChanged
        ' The file keeps its folder and takes the name of the chosen catalogue.
        Dim Folder As String = If(txt_Fajl.Text.Trim = "", AppStartup, Path.GetDirectoryName(txt_Fajl.Text))
        txt_Fajl.Text = Path.Combine(Folder, cmb_Tabela.Text & ".csv")
    End Sub

    Private Shared Function Navodnici(ByVal s As String) As String
        ' Wraps the text in quotes and doubles any quote inside: ab"c becomes "ab""c". Nothing
        ' must not be passed; Izvezi turns NULLs into empty fields before this point.
        Return """" & s.Replace("""", """""") & """"
    End Function

    ''' <summary>
    ''' Splits one CSV line written by Izvezi: fields separated by ;, each in quotes with doubled
    ''' quotes inside.
    ''' </summary>
    Public Shared Function Podeli(ByVal red As String) As List(Of String)
        Dim polinja As New List(Of String)
        Dim sb As New System.Text.StringBuilder
        ' While vo is True, a semicolon is kept as text instead of ending the field.
        Dim vo As Boolean = False
        Dim i As Integer = 0
        While i < red.Length
            Dim c As Char = red(i)
            If vo Then
                If c = """"c Then
                    ' Inside quotes, two quotes in a row give one literal quote, and a single
                    ' quote closes the field. For example, "a;""b";"c" splits into a;"b and c.
                    If i + 1 < red.Length AndAlso red(i + 1) = """"c Then
                        sb.Append(""""c)
                        i += 1
                    Else
                        vo = False
                    End If
                Else
                    sb.Append(c)
                End If
            ElseIf c = """"c Then
                vo = True
            ElseIf c = ";"c Then
                polinja.Add(sb.ToString)
                sb.Clear()
            Else
                sb.Append(c)
            End If
            i += 1
        End While
        ' The last field is added after the loop, so an empty line gives one empty field and a
        ' trailing ; gives an extra empty one.
        polinja.Add(sb.ToString)
        Return polinja
    End Function

    Private Shared Function Koloni(ByVal conn As MySqlConnection, ByVal Tabela As String) As List(Of String)
        Dim k As New List(Of String)
        ' DATABASE() limits the lookup to the connection's default schema. ORDINAL_POSITION keeps
        ' file columns in table order. An unknown table gives an empty list.
        Dim cmd As New MySqlCommand("SELECT COLUMN_NAME, DATA_TYPE FROM information_schema.COLUMNS WHERE TABLE_SCHEMA = DATABASE() AND TABLE_NAME = @tb ORDER BY ORDINAL_POSITION ;", conn)
        cmd.Parameters.AddWithValue("@tb", Tabela)
        Dim rd As MySqlDataReader = cmd.ExecuteReader()
        While rd.Read()
            ' Pictures and other binary columns are left out of the file.
            If Not rd.GetString(1).Contains("blob") Then k.Add(rd.GetString(0))
        End While
        ' The reader must be closed before the same connection runs another command.
        rd.Close()
        Return k
    End Function

    ''' <summary>
    ''' Writes the table to the file and returns the number of records written.
    ''' </summary>
    Public Function Izvezi(ByVal Tabela As String, ByVal Fajl As String) As Integer
        ' An unlisted name writes nothing and leaves the file as it is.
        If Array.IndexOf(Tabeli, Tabela) < 0 Then Return 0
        Dim n As Integer = 0
        Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim k As List(Of String) = Koloni(conn, Tabela)
            Dim cmd As New MySqlCommand("SELECT `" & String.Join("`, `", k) & "` FROM `" & Tabela & "` ;", conn)
            Using sw As New StreamWriter(Fajl, False, System.Text.Encoding.UTF8)
                sw.WriteLine(String.Join(";", k.ConvertAll(Function(s) Navodnici(s))))
                Dim rd As MySqlDataReader = cmd.ExecuteReader()
                While rd.Read()
                    Dim vr As New List(Of String)
                    For i As Integer = 0 To rd.FieldCount - 1
                        ' A NULL becomes an empty unquoted field; Podeli reads it back as an empty
                        ' string, the same as a quoted "".
                        If rd.IsDBNull(i) Then
                            vr.Add("")
                        ElseIf TypeOf rd.GetValue(i) Is Date Then
                            ' Dates use one fixed pattern and other values use the invariant
                            ' culture, so the text does not depend on the machine's regional
                            ' settings (12.5, never 12,5).
                            vr.Add(Navodnici(Format(rd.GetDateTime(i), "yyyy-MM-dd HH:mm:ss")))
                        Else
                            vr.Add(Navodnici(Convert.ToString(rd.GetValue(i), Globalization.CultureInfo.InvariantCulture)))
                        End If
                    Next
                    sw.WriteLine(String.Join(";", vr))
                    ' Counts data rows only; the header is not counted.
                    n += 1
                End While
                rd.Close()
            End Using
        End Using
        Return n
    End Function

    Private Sub Poraka(ByVal mk As String, ByVal sq As String)
        ' Under Option Compare Text this comparison ignores case.
        If _gjuha() = "sq" Then
            MsgBox(sq, MsgBoxStyle.Exclamation, "KUJDES !!!")
        Else
            MsgBox(mk, MsgBoxStyle.Exclamation, "ВНИМАНИЕ !!!")
        End If
    End Sub

    ''' <summary>
    ''' Reads the file into the table and returns the number of rows taken, or -1 after a message
    ''' when the file is missing or its header names a column the table does not have.
    ''' </summary>
    Public Function Uvezi(ByVal Tabela As String, ByVal Fajl As String) As Integer
        ' An unlisted name returns -1 without any message.
        If Array.IndexOf(Tabeli, Tabela) < 0 Then Return -1
        If Not File.Exists(Fajl) Then
            Poraka("Датотеката " & Fajl & " не постои.", "Skedari " & Fajl & " nuk ekziston.")
            Return -1
        End If
        Dim redovi() As String = File.ReadAllLines(Fajl, System.Text.Encoding.UTF8)
        If redovi.Length = 0 Then Return 0
        Dim n As Integer = 0
        Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim k As List(Of String) = Koloni(conn, Tabela)
            Dim zaglavie As List(Of String) = Podeli(redovi(0))
            ' The check is case-sensitive. Table columns missing from the header are left out of
            ' the statement. An updated record keeps its values there, and a new one gets the
            ' column defaults.
            For Each z As String In zaglavie
                If Not k.Contains(z) Then
                    Poraka("Колоната " & z & " ја нема во " & Tabela & ".", "Kolona " & z & " nuk është në " & Tabela & ".")
                    Return -1
                End If
            Next
            ' For a header a;b this builds INSERT INTO `t` (`a`, `b`) VALUES (@p0, @p1) ON
            ' DUPLICATE KEY UPDATE `a` = VALUES(`a`), `b` = VALUES(`b`).
            Dim sql As String = "INSERT INTO `" & Tabela & "` (`" & String.Join("`, `", zaglavie) & "`) VALUES (" & _
                String.Join(", ", Enumerable.Range(0, zaglavie.Count).Select(Function(i) "@p" & i)) & ") ON DUPLICATE KEY UPDATE " & _
                String.Join(", ", zaglavie.Select(Function(z) "`" & z & "` = VALUES(`" & z & "`)")) & " ;"
            For r As Integer = 1 To redovi.Length - 1
                ' Blank lines are skipped and not counted.
                If redovi(r).Trim = "" Then Continue For
                Dim vr As List(Of String) = Podeli(redovi(r))
                Dim cmd As New MySqlCommand(sql, conn)
                For i As Integer = 0 To zaglavie.Count - 1
                    ' A row shorter than the header sends NULL for its missing trailing fields.
                    ' Fields beyond the header are ignored.
                    cmd.Parameters.AddWithValue("@p" & i, If(i < vr.Count, CObj(vr(i)), DBNull.Value))
                Next
                ' Each row is written on its own. An error ends the loop and leaves earlier rows
                ' in place, and the exception reaches btn_Uvoz_Click.
                cmd.ExecuteNonQuery()
                n += 1
            Next
        End Using
        Return n
    End Function

    Private Sub btn_Fajl_Click(sender As Object, e As EventArgs) Handles btn_Fajl.Click
        Dim dlg As New SaveFileDialog
        dlg.FileName = txt_Fajl.Text
        ' The same dialog chooses both the export target and an existing file to import, so it
        ' gives no overwrite warning.
        dlg.OverwritePrompt = False
        dlg.Filter = "CSV|*.csv|*.*|*.*"
        If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then txt_Fajl.Text = dlg.FileName
    End Sub

    Private Sub btn_Izvoz_Click(sender As Object, e As EventArgs) Handles btn_Izvoz.Click
        Try
            Dim n As Integer = Izvezi(cmb_Tabela.Text, txt_Fajl.Text)
            MsgBox(cmb_Tabela.Text & " : " & n & "  ->  " & txt_Fajl.Text, MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btn_Uvoz_Click(sender As Object, e As EventArgs) Handles btn_Uvoz.Click
        Try
            Dim n As Integer = Uvezi(cmb_Tabela.Text, txt_Fajl.Text)
            ' A result of -1 has either shown its own message already or came from an unlisted
            ' name.
            If n >= 0 Then MsgBox(txt_Fajl.Text & "  ->  " & cmb_Tabela.Text & " : " & n, MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub
End Class
