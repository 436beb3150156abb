' A dialog that adds a new row to the kat_proiz table or edits one, holding a name and a
' description. The caller sets Par_LlojForme to "Insert" or "Update", and Par_ID for an update,
' before the form loads. Load either clears the fields or fills them from the database. The
' confirm button checks the name, runs the matching INSERT or UPDATE, and closes the form.
' Database errors are only shown in a message box.
Option Compare Text
Imports MySql.Data.MySqlClient
Public Class Mat_Kat_Proizvoditel_Par
    ''' <summary>
    ''' Par_ID is read only in Update mode. If Par_LlojForme is neither mode, Load fills nothing and
    ''' the confirm button neither saves nor closes.
    ''' </summary>
    Public Property Par_ID As String
    Public Property Par_LlojForme As String

    ' on pressing ENTER  jump to next controll in tab order
    Protected Overloads Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' When either button has focus, Enter is not turned into Tab, so it still presses that
        ' button.
        If BTN_PRODOLZI.Focused = True Or btn_Otkazi.Focused = True Then
        Else
            If keyData = Keys.Enter Then
                SendKeys.Send("{Tab}") ' <-- this one does the trick
                Return (True) ' this disables the beep
            End If

        End If
    End Function


    Private Sub btn_Otkazi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Otkazi.Click
        Me.Close()
    End Sub

    Private Sub Mat_Kat_Proizvoditel_Par_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Because of Option Compare Text, "insert" or "UPDATE" in any letter case also matches
        ' these cases.
        Select Case Par_LlojForme
            Case "Insert"
                t_emri.Text = ""
                t_opis.Text = ""
            Case "Update"
                update_Mbush(Par_ID)

        End Select
    End Sub


    Sub incizo_ART(ByVal _Emri As String, ByVal _Pershkrim As String)

        Try
            ' The Using block disposes the connection even when an exception is thrown. Both
            ' values go in as parameters, not as part of the SQL text.
            Using DBConnection As New MySqlConnection(My.Settings.DBConnStr)
            Dim SQLString As String
            Dim sqlCmd As New MySqlCommand
            SQLString = "INSERT INTO kat_proiz ( Proiz_Emri, Proiz_Persh  )  VALUES (  @Proiz_Emri, @Proiz_Persh  ) "
            DBConnection.Open()
            With sqlCmd
                .CommandText = SQLString
                .Connection = DBConnection
                .Parameters.AddWithValue("@Proiz_Emri", _Emri)
                .Parameters.AddWithValue("@Proiz_Persh", _Pershkrim)
                .ExecuteNonQuery()
            End With
            DBConnection.Close()
            End Using

        Catch ex As Exception
            ' The failure is only displayed, and the caller closes the form afterwards all the
            ' same, so a failed insert still ends the dialog.
            MsgBox(ex.ToString)
        End Try

    End Sub
    Private Sub BTN_PRODOLZI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_PRODOLZI.Click

        ' Validation runs before any database work, and focus goes back to the name field so it
        ' can be corrected.
        If kontrollo() = False Then
            MsgBox("Проверете ги полињата... ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            t_emri.Select()
            Exit Sub
        End If

        Select Case Par_LlojForme
            Case "Insert"
                incizo_ART(t_emri.Text, t_opis.Text)
                Me.Close()
            Case "Update"
                ' t_id is filled only when update_Mbush found exactly one row. If it is empty, no
                ' UPDATE runs, but the form still closes.
                If t_id.Text <> "" Then
                Update_ART(t_id.Text, t_emri.Text, t_opis.Text)
                End If
                Me.Close()
        End Select
    End Sub

    Public Function kontrollo() As Boolean
        ' Only the name is required. In VB string comparison an empty Text equals vbNullString, so
        ' a blank name fails. The salmon background marks the field, and white clears the mark
        ' once it is valid.
        If t_emri.Text = vbNullString Then
            t_emri.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            t_emri.Appearance.BackColor = Color.White
            Return True
        End If
    End Function

    Sub update_Mbush(ByVal idja As String)

        Dim sqlString As String
        sqlString = "SELECT Proiz_ID,Proiz_Emri, Proiz_Persh FROM kat_proiz WHERE Proiz_ID = @Proiz_ID;"
        Dim Tabela As New DataTable
        Try
            Using DBConnection As New MySqlConnection(My.Settings.DBConnStr)
            DBConnection.Open()
            Dim SqlCommand As New MySqlCommand
            '' LOAD DATA
            Tabela.Clear()
            SqlCommand.CommandText = sqlString
            SqlCommand.Connection = DBConnection
            SqlCommand.Parameters.AddWithValue("@Proiz_ID", idja)
            Dim SqlAdapter As New MySqlDataAdapter(SqlCommand)
            SqlAdapter.Fill(Tabela)

            DBConnection.Close()
            End Using
            ' Zero rows, or more than one, leaves the three text boxes untouched. Columns are read
            ' by position: 0 is the ID, 1 the name, 2 the description.
            If Tabela.Rows.Count = 1 Then
                t_id.Text = Tabela.Rows(0)(0)
                t_emri.Text = Tabela.Rows(0)(1)
                t_opis.Text = Tabela.Rows(0)(2)

            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    'sherben per update

    Sub Update_ART(ByVal _Idja As Integer, ByVal _Emri As String, ByVal _Pershkrim As String)


        ' The caller passes t_id.Text, which VB converts to Integer for _Idja. The WHERE clause
        ' limits the change to the row with that Proiz_ID.
        Try
            Using DBConnection As New MySqlConnection(My.Settings.DBConnStr)
            Dim SQLString As String
            Dim sqlCmd As New MySqlCommand
            SQLString = "UPDATE kat_proiz  SET  Proiz_Emri=@Proiz_Emri, Proiz_Persh=@Proiz_Persh   " & _
                "WHERE Proiz_ID=@Proiz_ID ; "

            DBConnection.Open()
            With sqlCmd
                .CommandText = SQLString
                .Connection = DBConnection

                .Parameters.AddWithValue("@Proiz_Emri", _Emri)
                .Parameters.AddWithValue("@Proiz_Persh", _Pershkrim)
                .Parameters.AddWithValue("@Proiz_ID", _Idja)

                .ExecuteNonQuery()
            End With
            DBConnection.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
End Class
