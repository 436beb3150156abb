Option Compare Text
Imports MySql.Data.MySqlClient
''' <summary>
''' Import of old data: the chosen catalogues of the previous year's database of this company
''' (year-1_name, found by A_Egziston_Prethodna_Godina_Baza) are copied into the working one.
''' Records whose key already exists stay as they are; only the columns both years have are
''' copied.
''' </summary>
Public Class Par_Import_Old

    Private Sub Par_Import_Old_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lst_Tabeli.Items.Clear()
        For Each t As String In {"art", "artgrup", "klient", "komerc", "njesia_pune", "llojtatimesh", "konplan_anal", "kat_intermag"}
            lst_Tabeli.Items.Add(t, True)
        Next
        lbl_Baza.Text = Prethodna_Baza()
    End Sub

    Public Shared Function Prethodna_Baza() As String
        If My.Settings.Prg_Database.Length <= 5 Then Return ""
        Return CStr(CInt(Val(My.Settings.Prg_Rabotna_Godina)) - 1) & "_" & My.Settings.Prg_Database.Substring(5)
    End Function

    ''' <summary>
    ''' Copies one table from the previous year's database and returns the rows added.
    ''' </summary>
    Public Function Uvezi_Tabela(ByVal Tabela As String) As Integer
        Dim Stara As String = Prethodna_Baza()
        Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim k As New List(Of String)
            Dim cmd As New MySqlCommand("SELECT a.COLUMN_NAME FROM information_schema.COLUMNS a, information_schema.COLUMNS b " & _
                                        " WHERE a.TABLE_SCHEMA = DATABASE() AND a.TABLE_NAME = @tb AND b.TABLE_SCHEMA = @stara AND b.TABLE_NAME = @tb " & _
                                        " AND a.COLUMN_NAME = b.COLUMN_NAME ORDER BY a.ORDINAL_POSITION ;", conn)
            cmd.Parameters.AddWithValue("@tb", Tabela)
            cmd.Parameters.AddWithValue("@stara", Stara)
            Dim rd As MySqlDataReader = cmd.ExecuteReader()
            While rd.Read()
                k.Add("`" & rd.GetString(0).Replace("`", "``") & "`")
            End While
            rd.Close()
            If k.Count = 0 Then Return 0
            ' Identifiers: the table comes from the fixed list, the old database's name from the
            ' settings with its backticks doubled.
            Dim kol As String = String.Join(", ", k)
            cmd = New MySqlCommand("INSERT IGNORE INTO `" & Tabela & "` (" & kol & ") SELECT " & kol & " FROM `" & Stara.Replace("`", "``") & "`.`" & Tabela & "` ;", conn)
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Private Sub btn_Uvezi_Click(sender As Object, e As EventArgs) Handles btn_Uvezi.Click
        If Not A_Egziston_Prethodna_Godina_Baza() Then
            If _gjuha() = "sq" Then
                MsgBox("Databaza e vitit të kaluar (" & Prethodna_Baza() & ") nuk ekziston.", MsgBoxStyle.Exclamation, "KUJDES !!!")
            Else
                MsgBox("Базата од претходната година (" & Prethodna_Baza() & ") не постои.", MsgBoxStyle.Exclamation, "ВНИМАНИЕ !!!")
            End If
            Exit Sub
        End If
        Dim Izvestaj As String = ""
        For Each t As Object In lst_Tabeli.CheckedItems
            Try
                Izvestaj &= t.ToString & " : " & Uvezi_Tabela(t.ToString) & vbNewLine
            Catch ex As Exception
                Izvestaj &= t.ToString & " : " & ex.Message & vbNewLine
            End Try
        Next
        MsgBox(Izvestaj, MsgBoxStyle.Information, Prethodna_Baza())
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub
End Class
