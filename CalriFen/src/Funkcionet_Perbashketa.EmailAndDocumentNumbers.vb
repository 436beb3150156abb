' Covers three jobs: looking up data in MySQL, sending e-mail through GemBox.Email SMTP, and
' exchanging plain-text files with an external program. The Krijo_BrojDok functions share one
' pattern: each picks a query that finds the highest document number for a type, place and year,
' runs it on its own short-lived connection, and returns that number plus 1, or 1 when nothing is
' found. No number is reserved, so callers that read before either one saves get the same value.
' _FileIN_Fiskalna writes C:\in.txt, and _Print_Fiskalna_File then starts an executable that is
' given that same path, so the write must come first.
Option Compare Text
Imports System.Text
Imports System.Text.RegularExpressions.Regex
Imports System.Math
Imports System.IO
Imports System.IO.Path
Imports System.Management
Imports System.Security.Cryptography
Imports GemBox.Email
Imports GemBox.Email.Smtp

Partial Module Funkcionet_Perbashketa
    Public Function _Kthe_Emri_Klient(ByVal Kontoja As String) As String
        Dim result As String = ""
        Dim Query As String
        ' The setting decides whether the account is matched against the main account column or
        ' the sub-account column.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            Query = "SELECT klient.Klient_Emri FROM klient WHERE klient.Klient_Konto = @Kontoja;"
        Else
            Query = "SELECT klient.Klient_Emri FROM klient WHERE klient.Klient_Konto_Sub = @Kontoja;"
        End If
        Try
            Dim SDA As MySql.Data.MySqlClient.MySqlDataAdapter
            Using conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Dim dbDataSet As New DataTable
            conn.Open()
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

            dbDataSet.Clear()
            SDA = New MySql.Data.MySqlClient.MySqlDataAdapter(Query, conn)
            SDA.SelectCommand.Parameters.AddWithValue("@Kontoja", If(Kontoja, ""))
            SDA.Fill(dbDataSet)
            conn.Close()

            ' When no client matches, Rows(0) throws, the empty Catch swallows it, and the
            ' function returns "". Database errors end the same way.
            result = NotNull(dbDataSet.Rows(0).Item(0), "")
            End Using

        Catch ex As Exception
        End Try
        Return result
    End Function
    Public Function ValidateEmail(ByVal strCheck As String) As Boolean
        Try
            ' The MailAddress constructor throws on a malformed, empty or null address, so
            ' reaching the next Return means the format was accepted.
            Dim addr As New System.Net.Mail.MailAddress(strCheck)
        Catch
            Return False
        End Try
        Return True
    End Function
    Public Sub _Send_Mail_Info(ByVal _Message As String)
        Try

            ' A Nothing string compares equal to "", so both tests catch an unset address, and
            ' nothing is sent.
            If My.Settings.Prg_Email_Info = "" Or My.Settings.Prg_Email_Info = Nothing Then Exit Sub
            GemBox.Email.ComponentInfo.SetLicense("YOUR-GEMBOX-LICENSE-KEY")

            Dim message As New GemBox.Email.MailMessage("reports@mailhost.example", {My.Settings.Prg_Email_Info})
            message.Subject = "Jalvelix - Report"
            message.BodyText = _Message
            Dim smtp As New GemBox.Email.Smtp.SmtpClient("mail.mailhost.example")
            Try
                smtp.Connect()
                smtp.Authenticate("reports@mailhost.example", "YOUR-SMTP-PASSWORD")
                ' Every failure, including connection, login or send, is swallowed by the outer
                ' Catch, so the caller never learns whether the report went out.
                smtp.SendMessage(message)
            Finally
                'Always close the connection
                If smtp IsNot Nothing Then
                    ' Runs on success and on failure, so the SMTP connection is closed either way.
                    smtp.Dispose()
                End If
            End Try
        Catch ex As Exception

        End Try
    End Sub
    Public Sub _sendmailFakturat_(_ToEmail As String, _Subject As String, _Body As String, _AtachmentPath As String)
        Try

            GemBox.Email.ComponentInfo.SetLicense("YOUR-GEMBOX-LICENSE-KEY")

            ' The sender is also listed as a recipient, so the sending account receives a copy of
            ' every message.
            Dim _Email_DONGLE As New GemBox.Email.MailMessage(My.Settings.Prg_SMTP_Email, {_ToEmail, My.Settings.Prg_SMTP_Email})

            _Email_DONGLE.Subject = _Subject
            _Email_DONGLE.BodyText = _Body

            ' An empty or Nothing path sends the message without an attachment. Any other path
            ' must point to a readable file, or the Attachment constructor throws and the message
            ' box shows the error.
            If _AtachmentPath = "" Or _AtachmentPath = Nothing Then
            Else
                _Email_DONGLE.Attachments.Add(New GemBox.Email.Attachment(_AtachmentPath))
            End If

            ' Create smtp client to Connect, Authenticate and Send message.
            Dim _Smtp_ As New SmtpClient(My.Settings.Prg_SMTP_Server)
            Try

                _Smtp_.Connect()
                _Smtp_.Authenticate(My.Settings.Prg_SMTP_User, My.Settings.Prg_SMTP_Pass)
                _Smtp_.SendMessage(_Email_DONGLE)

            Finally
                'Always close the connection
                If _Smtp_ IsNot Nothing Then
                    _Smtp_.Dispose()
                End If
            End Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Function Krijo_BrojDok_IN(ByVal tipdok As String, ByVal Prodmes As String, ByVal datumi As Date) As Integer
        ' The year is written into the SQL as text while the type and place are parameters. The
        ' ORDER BY has no effect, because MAX returns a single row.
        Dim Query As String = "SELECT max(mat_stavki_in.Mat_ST_IN_BrDok) FROM mat_stavki_in " & _
        "WHERE 	mat_stavki_in.Mat_ST_IN_TipDok = @tipdok AND mat_stavki_in.Mat_ST_IN_Pr1 = @Prodmes AND  YEAR(mat_stavki_in.Mat_ST_IN_Datum) = '" & datumi.Year.ToString & "' ORDER BY mat_stavki_in.Mat_ST_IN_BrDok DESC"
        Dim Tabela As New DataTable
        Try
            Using conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Dim SDA As MySql.Data.MySqlClient.MySqlDataAdapter
            conn.Open()

            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand


            Tabela.Clear()
            SDA = New MySql.Data.MySqlClient.MySqlDataAdapter(Query, conn)
            SDA.SelectCommand.Parameters.AddWithValue("@tipdok", If(tipdok, ""))
            SDA.SelectCommand.Parameters.AddWithValue("@Prodmes", If(Prodmes, ""))
            SDA.Fill(Tabela)

            conn.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)

        End Try
        ' If the query failed, the table stays empty and numbering restarts at 1. Example: a
        ' stored maximum of 41 returns 42.
        If Tabela.Rows.Count = 0 OrElse IsDBNull(Tabela.Rows(0).Item(0)) Then
            Return 1
        Else
            Return CInt(Tabela.Rows(0).Item(0)) + 1
        End If
    End Function
    Public Function Krijo_BrojDok_OUT(ByVal tipdok As String, ByVal Prodmes As String, ByVal datumi As Date, ByVal MultiOE As Integer) As Integer
        Dim Tabela As DataTable
        Dim Query As String

        If My.Settings.Prg_Fin_Nalozi = 1 Then
            ' Under the Prg_Fin_Nalozi setting these two types are numbered from mat_findok_out,
            ' and an empty place matches rows whose place is NULL or ''.
            If tipdok = "663550" Or tipdok = "663552" Then
                If Prodmes = Nothing Or Prodmes = "" Then
                    Query = "SELECT MAX(mat_findok_out.Mat_FinDok_Out_BrDok) FROM mat_findok_out" & _
                " WHERE mat_findok_out.Mat_FinFok_Out_TipDok = @tipdok" & _
                " AND ( Mat_FinDok_Out_ProdMesto is  NULL OR Mat_FinDok_Out_ProdMesto = '')" & _
                " AND  YEAR(Mat_FinDok_Out_DataDok) " & " = '" & datumi.Year.ToString & "%';"
                Else
                    ' LIKE with a parameter that has no added % behaves as an exact match unless
                    ' the caller's value holds wildcards.
                    Query = "SELECT MAX(mat_findok_out.Mat_FinDok_Out_BrDok) FROM mat_findok_out" & _
                " WHERE mat_findok_out.Mat_FinFok_Out_TipDok = @tipdok AND Mat_FinDok_Out_ProdMesto like @Prodmes" & " AND  YEAR(Mat_FinDok_Out_DataDok) " & " = '" & datumi.Year.ToString & "%';"
                End If
            ElseIf tipdok = "663660" Then
                If Prodmes = Nothing Or Prodmes = "" Then
                    ' Both branches are identical and return every matching number rather than
                    ' MAX. The DESC order puts the largest in row 0, which is the row read below.
                    ' This branch does not filter by year.
                    Query = "SELECT mat_stavki_isprat_out.Mat_Isprat_Out_BrDok FROM mat_stavki_isprat_out " & _
                    "WHERE mat_stavki_isprat_out.Mat_Isprat_Out_TipDok = @tipdok AND  mat_stavki_isprat_out.Mat_Isprat_Out_ProdMesto = @Prodmes ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_BrDok DESC"
                Else
                    Query = "SELECT mat_stavki_isprat_out.Mat_Isprat_Out_BrDok FROM mat_stavki_isprat_out " & _
                    "WHERE mat_stavki_isprat_out.Mat_Isprat_Out_TipDok = @tipdok AND  mat_stavki_isprat_out.Mat_Isprat_Out_ProdMesto = @Prodmes ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_BrDok DESC"
                End If
            Else
                Query = "SELECT Max(mat_stavki_out.Mat_Stavki_Out_BrDok) FROM mat_stavki_out" & _
            " WHERE mat_stavki_out.Mat_Stavki_Out_TipDok = @tipdok" & " AND mat_stavki_out.Mat_Stavki_Out_ProdMesto = @Prodmes" & " AND  YEAR(mat_stavki_out.Mat_Stavki_Out_Datum) " & " = '" & datumi.Year.ToString & "%';"
            End If
        Else
            ' MultiOE = 0 numbers per place. Any other value ignores the place and numbers across
            ' all rows flagged MultiOE = 1.
            If MultiOE = 0 Then
                Query = "SELECT Max(mat_stavki_out.Mat_Stavki_Out_BrDok) FROM mat_stavki_out" & _
            " WHERE mat_stavki_out.Mat_Stavki_Out_TipDok = @tipdok" & " AND mat_stavki_out.Mat_Stavki_Out_ProdMesto = @Prodmes" & " AND  YEAR(mat_stavki_out.Mat_Stavki_Out_Datum) " & " = '" & datumi.Year.ToString & "%';"
            Else
                Query = "SELECT Max(mat_stavki_out.Mat_Stavki_Out_BrDok) FROM mat_stavki_out" & _
            " WHERE mat_stavki_out.Mat_Stavki_Out_TipDok = @tipdok" & " AND Mat_Stavki_Out_MultiOE = 1 AND  YEAR(mat_stavki_out.Mat_Stavki_Out_Datum) " & " = '" & datumi.Year.ToString & "%';"
            End If

        End If


        Tabela = New DataTable
        Try
            Using conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Dim SDA As MySql.Data.MySqlClient.MySqlDataAdapter
            conn.Open()

            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand


            Tabela.Clear()
            SDA = New MySql.Data.MySqlClient.MySqlDataAdapter(Query, conn)
            SDA.SelectCommand.Parameters.AddWithValue("@tipdok", If(tipdok, ""))
            ' Added on every branch, even where the query has no @Prodmes, so the same fill code
            ' serves all of them.
            SDA.SelectCommand.Parameters.AddWithValue("@Prodmes", If(Prodmes, ""))
            SDA.Fill(Tabela)

            conn.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)


        End Try

        ' On a failed query the error is shown in a message box, the table stays empty, and 1 is
        ' returned.
        If Tabela.Rows.Count = 0 OrElse IsDBNull(Tabela.Rows(0).Item(0)) Then
            Return 1
        Else
            Return CInt(Tabela.Rows(0).Item(0)) + 1
        End If
    End Function
    Public Function Krijo_BrojDok_Isprat_OUT(ByVal tipdok As String, ByVal Prodmes As String, ByVal datumi As Date, ByVal MultiOE As Integer) As Integer
        Dim Tabela As DataTable
        Dim querystr As String

        ' With MultiOE = 0 the sequence is per place and limited to rows with MultiOE = 0.
        ' Otherwise it is one shared sequence for MultiOE = 1 rows in all places.
        If MultiOE = 0 Then
            querystr = "SELECT Max(mat_stavki_isprat_out.Mat_Isprat_Out_BrDok) FROM mat_stavki_isprat_out" & _
      " WHERE mat_stavki_isprat_out.Mat_Isprat_Out_TipDok = @tipdok" & _
      " AND mat_stavki_isprat_out.Mat_Isprat_Out_ProdMesto = @Prodmes AND mat_stavki_isprat_out.Mat_Isprat_Out_MultiOE = 0 AND Year(Mat_Isprat_Out_Datum) = '" & datumi.Year.ToString & "'"
        Else
            querystr = "SELECT Max(mat_stavki_isprat_out.Mat_Isprat_Out_BrDok) FROM mat_stavki_isprat_out" & _
" WHERE mat_stavki_isprat_out.Mat_Isprat_Out_TipDok = @tipdok AND mat_stavki_isprat_out.Mat_Isprat_Out_MultiOE = 1 AND Year(Mat_Isprat_Out_Datum) = '" & datumi.Year.ToString & "'"
        End If

        Tabela = New DataTable
        Try
            Using conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Dim SDA As MySql.Data.MySqlClient.MySqlDataAdapter
            conn.Open()

            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand


            Tabela.Clear()
            SDA = New MySql.Data.MySqlClient.MySqlDataAdapter(querystr, conn)
            SDA.SelectCommand.Parameters.AddWithValue("@tipdok", If(tipdok, ""))
            SDA.SelectCommand.Parameters.AddWithValue("@Prodmes", If(Prodmes, ""))
            SDA.Fill(Tabela)

            conn.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)


        End Try

        If Tabela.Rows.Count = 0 OrElse IsDBNull(Tabela.Rows(0).Item(0)) Then
            Return 1
        Else
            Return CInt(Tabela.Rows(0).Item(0)) + 1
        End If
    End Function
    Public Function Krijo_BrojDok_Isprat_OUT_MultiOE(ByVal tipdok As String, ByVal datumi As Date) As Integer
        Dim Tabela As DataTable
        ' The year is matched as a text prefix of the date column (LIKE 'yyyy%') rather than with
        ' YEAR(). Only MultiOE = 1 rows count, whatever their place.
        Dim querystr As String = "SELECT Max(mat_stavki_isprat_out.Mat_Isprat_Out_BrDok) FROM mat_stavki_isprat_out" & _
        " WHERE mat_stavki_isprat_out.Mat_Isprat_Out_TipDok = @tipdok" & _
        " AND mat_stavki_isprat_out.Mat_Isprat_Out_Datum LIKE '" & datumi.Year.ToString & "%' AND mat_stavki_isprat_out.Mat_Isprat_Out_MultiOE = 1"


        Tabela = New DataTable
        Try
            Using conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Dim SDA As MySql.Data.MySqlClient.MySqlDataAdapter
            conn.Open()

            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand


            Tabela.Clear()
            SDA = New MySql.Data.MySqlClient.MySqlDataAdapter(querystr, conn)
            SDA.SelectCommand.Parameters.AddWithValue("@tipdok", If(tipdok, ""))
            SDA.Fill(Tabela)

            conn.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)


        End Try

        If Tabela.Rows.Count = 0 OrElse IsDBNull(Tabela.Rows(0).Item(0)) Then
            Return 1
        Else
            Return CInt(Tabela.Rows(0).Item(0)) + 1
        End If
    End Function
    Public Function Krijo_New_FID() As String
        ' Removing the separators leaves 14 digits in the form yyyyMMddHHmmss. For example, a time
        ' of 09:05:07 ends the string in 090507.
        Dim Ret As String = Now.ToString("yyyy-MM-dd HH:mm:ss")
        Ret = Ret.Replace("-", "")
        Ret = Ret.Replace(" ", "")
        Ret = Ret.Replace(":", "")
        Return Ret
    End Function
    '*************************************************
    Public Function _kontrolo_Server_Work() As Boolean
        Try
            Dim con As MySql.Data.MySqlClient.MySqlConnection
            Dim conString As String = My.Settings.DBConnStr
            con = New MySql.Data.MySqlClient.MySqlConnection(conString)
            ' Only opens and closes the connection. Just MySqlException counts as "server down",
            ' and any other exception type reaches the caller.
            con.Open()
            con.Close()
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            Return False
        End Try
        Return True
    End Function
    '************************************************************************************
    Public Sub _FileIN_Fiskalna(ByVal x As String)
        Dim _path As String = "C:\"
        Dim path As String = _path & "\" & "in.txt"

        Try

            ' The old file is removed first, so the append writer below leaves only this call's
            ' text in the file.
            File.Delete("c:\in.txt")

        Catch ex As Exception

        End Try

        If Not System.IO.File.Exists(path) Then
            System.IO.File.Create(path).Dispose()
        End If

        ' Writes in the Windows-1251 Cyrillic code page. Characters that code page lacks cannot be
        ' written as themselves.
        Dim writer As New System.IO.StreamWriter(path, True, System.Text.Encoding.GetEncoding(1251))

        ' WriteLine adds a line break after x.
        writer.WriteLine(x)

        writer.Close()
    End Sub
    Public Sub _File_Write_Table(ByVal x As String)
        Dim _path As String = Variables.AppStartup & "\"
        Dim path As String = _path & "export.sql"

        Try

            ' Same delete-then-append pattern as the fiscal file, so export.sql holds only the
            ' latest text.
            File.Delete(_path & "export.sql")

        Catch ex As Exception

        End Try

        If Not System.IO.File.Exists(path) Then
            System.IO.File.Create(path).Dispose()
        End If

        ' Encoding.UTF8 makes StreamWriter write a byte-order mark at the start of the new file.
        Dim writer As New System.IO.StreamWriter(path, True, System.Text.Encoding.UTF8)

        writer.WriteLine(x)


        writer.Close()
    End Sub
    '************************************************************************************
    Public Sub _Print_Fiskalna_File()
        Dim path As String = Variables.AppStartup & "\" & "david32.exe"
        Dim pathi As String = "C:\in.txt"
        Dim app As New System.Diagnostics.ProcessStartInfo()
        Dim Proc As New System.Diagnostics.Process()
        app.FileName = path
        app.UseShellExecute = True
        ' Passes the same fixed path that _FileIN_Fiskalna writes, so that file must be written
        ' before this runs.
        app.Arguments = pathi
        ' The working directory is the application's startup folder, where the executable is also
        ' expected.
        app.WorkingDirectory = Variables.AppStartup & "\"

        Proc.StartInfo = app

        Try
            ' Start returns without waiting for the program to exit, so the caller cannot tell
            ' when or whether printing finished.
            Proc.Start()
        Catch ex As Exception
            ' Every start failure shows this text, with the exception message as the box title.
            MsgBox("You have requested to run file:" & vbCrLf & vbCrLf & path & vbCrLf & vbCrLf _
                & "However that file is not in that directory.", MsgBoxStyle.Critical, _
                ex.Message)
        End Try
    End Sub
End Module
