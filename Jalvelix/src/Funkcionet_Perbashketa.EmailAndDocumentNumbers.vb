' Handles this module's company logos, PDF reports, e-mail and document numbers. It copies the
' company logos stored in row 1 of firma into files and renders Telerik reports to PDF files. It
' sends e-mail by writing subject.txt and body.txt into AppStartup and starting sendmail.exe there
' with the remaining values as arguments; _sendmail_ then reads mailstatus.txt once the mailer
' exits. It looks up a client's e-mail or name by account, and gives the next document number as
' the highest stored number plus one. Option Compare Text makes every string = and <> comparison
' in this file case-insensitive.
Option Compare Text

Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports System.Data.SqlClient
Imports System.Data

Imports System.Net.NetworkInformation
Imports System.IO
Imports System.Management
Imports System.Diagnostics
Imports System.Reflection
Imports System.Text
Imports System.Runtime.InteropServices
Imports System.Environment
Imports System.Security
Imports System.Security.Cryptography
Imports BarcodeLib



Partial Module Funkcionet_Perbashketa

    ''' <summary>
    ''' Writes the Firma_Logo_Memo blob of firma row 1 to DestFilePath, overwriting any existing
    ''' file. Any failure is swallowed, including no row, a NULL column, a bad connection or an I/O
    ''' error. If the failure happens before the write, no file is created.
    ''' </summary>
    Sub SqlBlob2FileMemoLogo(ByVal DestFilePath As String)
        Try

            Dim arrImage() As Byte
            Dim StartPos As Integer = 0

            Using con As New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As New MySqlCommand("SELECT firma.Firma_Logo_Memo FROM firma WHERE firma.Firma_ID = 1", con)

            con.Open()

            Using myData As MySqlDataReader = cmd.ExecuteReader
            myData.Read()

            ' GetBytes with a Nothing buffer returns the field's total length, and the array is
            ' sized to that length minus one as upper bound. A 2048-byte logo gives arrImage(0 To
            ' 2047). A zero-length blob gives an empty array and an empty file.
            ReDim arrImage(myData.GetBytes(StartPos, 0, Nothing, 0, Integer.MaxValue) - 1)
            ' The second call copies the whole field, from offset 0, into the sized array.
            myData.GetBytes(StartPos, 0, arrImage, 0, arrImage.Length)
            myData.Close()
            End Using
            con.Close()
            End Using

            Using fs As New System.IO.FileStream(DestFilePath, System.IO.FileMode.Create, System.IO.FileAccess.Write)
            fs.Write(arrImage, 0, arrImage.Length)
            fs.Close()
            End Using

        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' Same steps as SqlBlob2FileMemoLogo, but it reads the Firma_Logo_Pecat column. Errors are
    ''' swallowed in the same way.
    ''' </summary>
    Sub SqlBlob2FilePecatLogo(ByVal DestFilePath As String)
        Try

            Dim arrImage() As Byte
            Dim StartPos As Integer = 0

            Using con As New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As New MySqlCommand("SELECT firma.Firma_Logo_Pecat FROM firma WHERE firma.Firma_ID = 1", con)

            con.Open()

            Using myData As MySqlDataReader = cmd.ExecuteReader
            myData.Read()

            ReDim arrImage(myData.GetBytes(StartPos, 0, Nothing, 0, Integer.MaxValue) - 1)
            myData.GetBytes(StartPos, 0, arrImage, 0, arrImage.Length)
            myData.Close()
            End Using
            con.Close()
            End Using

            Using fs As New System.IO.FileStream(DestFilePath, System.IO.FileMode.Create, System.IO.FileAccess.Write)
            fs.Write(arrImage, 0, arrImage.Length)
            fs.Close()
            End Using

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Renders an in-memory report to PDF and stores it at fileName. There is no Try, so rendering
    ''' or file errors reach the caller, and a render failure leaves the old file already deleted.
    ''' </summary>
    Sub SaveReport(ByVal report As Telerik.Reporting.Report, ByVal fileName As String)
        If System.IO.File.Exists(fileName) Then
            System.IO.File.Delete(fileName)
        End If

        ' note the use of PDF being passed in to ReportProcessor.RenderReport
        Dim reportProcessor As New Telerik.Reporting.Processing.ReportProcessor

        ' InstanceReportSource wraps the already-built report object so the processor can render
        ' it without loading a definition.
        Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
        instanceReportSource.ReportDocument = report

        ' Nothing is passed as device info, so the PDF renderer's default settings apply.
        Dim renderingResult As Telerik.Reporting.Processing.RenderingResult = reportProcessor.RenderReport("PDF", instanceReportSource, Nothing)

        Using fs As New System.IO.FileStream(fileName, System.IO.FileMode.Create)
            fs.Write(renderingResult.DocumentBytes, 0, renderingResult.DocumentBytes.Length)
        End Using
    End Sub

    ''' <summary>
    ''' Sends one mail through the external sendmail.exe and reports the result in a message box.
    ''' The mailer gets subject and body from files and everything else from its argument line. The
    ''' call blocks until the mailer exits. Exceptions are shown as a critical message rather than
    ''' thrown.
    ''' </summary>
    Sub _sendmail_(ByVal _ToEmail As String, ByVal _Subject As String, ByVal _Body As String, ByVal _AtachmentPath As String)
        Try


            ' These two files are shared with _Send_Mail_Info and _sendmailFakturat_ and rewritten
            ' on every call, so the mailer reads whatever text the latest call wrote.
            System.IO.File.WriteAllText(AppStartup & "\subject.txt", _Subject)
            System.IO.File.WriteAllText(AppStartup & "\body.txt", _Body)


            Dim sDosyaAdi2 As String = AppStartup & "\sendmail.exe"

            Dim information2 As ProcessStartInfo
            Dim attach2 As Process

            Dim _SMTP_SSL As Byte = 0
            If My.Settings.Prg_SMTP_SSL = True Then
                _SMTP_SSL = 1
            Else
                _SMTP_SSL = 0
            End If

            Dim _Atachmentt As String = ""
            ' In VB a Nothing string compares equal to "", so both tests catch a missing path. The
            ' literal ska is then sent in place of an attachment path.
            If _AtachmentPath = "" Or _AtachmentPath = Nothing Then
                _Atachmentt = "ska"
            Else
                _Atachmentt = _AtachmentPath
            End If

            ' Argument order is sender, recipient, attachment, port, SSL flag (1/0), password,
            ' server. Values are joined with plain spaces. The recipient and attachment are wrapped
            ' in double quotes, so an attachment path like C:\My Files\a.pdf stays one
            ' argument.
            Dim _Arguments As String = My.Settings.Prg_SMTP_Email & " """ & _ToEmail & """ """ & _Atachmentt & """ " & My.Settings.Prg_SMTP_Port & " " & _SMTP_SSL & " " & My.Settings.Prg_SMTP_Pass & " " & My.Settings.Prg_SMTP_Server

            information2 = New ProcessStartInfo()

            attach2 = New Process()

            information2.FileName = sDosyaAdi2
            ' The working directory is the startup folder, which is where the subject, body and
            ' status files live.
            information2.UseShellExecute = True
            information2.Arguments = _Arguments
            information2.WorkingDirectory = AppStartup & "\"

            attach2.StartInfo = information2
            attach2.Start()

            ' The status file must be read only after the mailer has exited. If the file is
            ' missing, the reader throws and the catch below shows its message.
            attach2.WaitForExit()
            Dim _POSMsg As String = ""

            Using reader As System.IO.StreamReader = New System.IO.StreamReader(AppStartup & "\mailstatus.txt")
                _POSMsg = reader.ReadToEnd
            End Using

            ' Option Compare Text lets "ok" also match "OK". Any other content counts as failure,
            ' including ok followed by a line break. The message is shown only when _gjuha returns
            ' MK or SQ; other values show nothing.
            If _POSMsg = "ok" Then
                Dim lang As String = _gjuha()
                If lang = "MK" Then
                    MsgBox("Е-Маил е Пратен", MsgBoxStyle.Information, "Mail Config")
                ElseIf lang = "SQ" Then
                    MsgBox("Е-maili u dërgua", MsgBoxStyle.Information, "Mail Config")
                End If
            Else
                Dim lang As String = _gjuha()
                If lang = "MK" Then
                    MsgBox("Е-Маил Конфигурацијата НЕ Е во ред", MsgBoxStyle.Information, "Mail Config")
                ElseIf lang = "SQ" Then
                    MsgBox("Е-mail Konfigurimi NUK është në rregull", MsgBoxStyle.Information, "Mail Config")
                End If
            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mail Config")
        End Try


    End Sub

    ''' <summary>
    ''' Returns the client's e-mail for an account. Prg_Fin_Subanalitika = 0 matches Klient_Konto;
    ''' any other value matches Klient_Konto_Sub. A missing client makes dt.Rows(0) throw, the catch
    ''' swallows it, and "" is returned.
    ''' </summary>
    Function _Kthe_Email_Klient(ByVal Kontoja As String) As String
        Dim _value As String = ""
        Dim query As String
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            query = "SELECT klient.Klient_Email FROM klient WHERE klient.Klient_Konto = @Kontoja;"
        Else
            query = "SELECT klient.Klient_Email FROM klient WHERE klient.Klient_Konto_Sub = @Kontoja;"
        End If


        Try
            Using connection As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            Dim dt As DataTable = New DataTable
            connection.Open()

            Dim cmd As New MySqlCommand
            dt.Clear()


            Dim da As New MySqlDataAdapter(query, connection)
            ' A Nothing account is bound as "", so only clients with an empty account can match.
            da.SelectCommand.Parameters.AddWithValue("@Kontoja", If(Kontoja, ""))
            da.Fill(dt)

            connection.Close()
            ' If several clients share the account, the first returned row wins. NotNull maps a
            ' database NULL to "".
            _value = NotNull(dt.Rows(0).Item(0), "")
            End Using
        Catch ex As Exception
        End Try

        Return _value
    End Function

    ''' <summary>
    ''' Same lookup rules as _Kthe_Email_Klient but returns Klient_Emri. It falls back to "" on no
    ''' match or on any error.
    ''' </summary>
    Function _Kthe_Emri_Klient(ByVal Kontoja As String) As String
        Dim _value As String = ""
        Dim query As String
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            query = "SELECT klient.Klient_Emri FROM klient WHERE klient.Klient_Konto = @Kontoja;"
        Else
            query = "SELECT klient.Klient_Emri FROM klient WHERE klient.Klient_Konto_Sub = @Kontoja;"
        End If

        Try
            Using connection As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            Dim dt As DataTable = New DataTable
            connection.Open()

            Dim cmd As New MySqlCommand
            dt.Clear()


            Dim da As New MySqlDataAdapter(query, connection)
            da.SelectCommand.Parameters.AddWithValue("@Kontoja", If(Kontoja, ""))
            da.Fill(dt)

            connection.Close()
            _value = NotNull(dt.Rows(0).Item(0), "")
            End Using
        Catch ex As Exception
        End Try

        Return _value
    End Function

    Function ValidateEmail(ByVal strCheck As String) As Boolean
        Try
            Dim newAddress As New System.Net.Mail.MailAddress(strCheck)
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Sends a fixed-subject report message with no attachment to the address in Prg_Email_Info. It
    ''' does not wait for the mailer or read mailstatus.txt, so success is never checked. Errors
    ''' writing the text files are not caught and reach the caller.
    ''' </summary>
    Public Sub _Send_Mail_Info(ByVal _Message As String)
        System.IO.File.WriteAllText(AppStartup & "\subject.txt", "Jalvelix - Report")
        System.IO.File.WriteAllText(AppStartup & "\body.txt", _Message)

        Dim sDosyaAdi2 As String = AppStartup & "\sendmail.exe"

        Dim information2 As ProcessStartInfo
        ' Uses the same argument layout as _sendmail_, but the sender, server, port 587 and SSL
        ' flag 0 are fixed here instead of taken from settings. The attachment slot gets ska.
        Dim Arguments_ATTACH As String = "reports@mailhost.example """ & My.Settings.Prg_Email_Info & """ ska 587 0 YOUR_SMTP_PASSWORD mail.mailhost.example"
        Dim attach2 As Process
        information2 = New ProcessStartInfo()
        attach2 = New Process()

        information2.FileName = sDosyaAdi2
        information2.UseShellExecute = True
        information2.Arguments = Arguments_ATTACH
        information2.WorkingDirectory = AppStartup & "\"

        attach2.StartInfo = information2
        Try
            attach2.Start()
        Catch f As Exception
            ' Any start failure is reported as the file being missing, with the exception text
            ' used as the box title.
            MsgBox("You have requested to run file:" & _
              ControlChars.NewLine & ControlChars.NewLine & _
              sDosyaAdi2 & ControlChars.NewLine & ControlChars.NewLine & _
              "However that file is not in that directory.", _
              MsgBoxStyle.Critical, f.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Same mail steps and argument layout as _sendmail_, but silent. It waits for the mailer,
    ''' never reads mailstatus.txt, and swallows every error, so the caller gets no sign of success
    ''' or failure.
    ''' </summary>
    Sub _sendmailFakturat_(ByVal _ToEmail As String, ByVal _Subject As String, ByVal _Body As String, ByVal _AtachmentPath As String)
        Try


            System.IO.File.WriteAllText(AppStartup & "\subject.txt", _Subject)
            System.IO.File.WriteAllText(AppStartup & "\body.txt", _Body)


            Dim sDosyaAdi2 As String = AppStartup & "\sendmail.exe"

            Dim information2 As ProcessStartInfo
            Dim attach2 As Process

            Dim _SMTP_SSL As Byte = 0
            If My.Settings.Prg_SMTP_SSL = True Then
                _SMTP_SSL = 1
            Else
                _SMTP_SSL = 0
            End If

            Dim _Atachmentt As String = ""
            If _AtachmentPath = "" Or _AtachmentPath = Nothing Then
                _Atachmentt = "ska"
            Else
                _Atachmentt = _AtachmentPath
            End If

            Dim _Arguments As String = My.Settings.Prg_SMTP_Email & " """ & _ToEmail & """ """ & _Atachmentt & """ " & My.Settings.Prg_SMTP_Port & " " & _SMTP_SSL & " " & My.Settings.Prg_SMTP_Pass & " " & My.Settings.Prg_SMTP_Server

            information2 = New ProcessStartInfo()

            attach2 = New Process()

            information2.FileName = sDosyaAdi2
            information2.UseShellExecute = True
            information2.Arguments = _Arguments
            information2.WorkingDirectory = AppStartup & "\"

            attach2.StartInfo = information2
            attach2.Start()

            ' Waiting keeps a following call, for example in a loop over invoices, from rewriting
            ' subject.txt and body.txt while this mailer is still running.
            attach2.WaitForExit()

        Catch ex As Exception

        End Try
    End Sub

#Region "Funksionet per nr te REF"
    ''' <summary>
    ''' Returns the next incoming document number: the highest Mat_ST_IN_BrDok for the document
    ''' type, Pr1 value and calendar year of datumi, plus one. If numbers 1 to 41 exist for that
    ''' type, Pr1 and year, the result is 42; numbering restarts at 1 in a year with no rows.
    ''' </summary>
    Function Krijo_BrojDok_IN(ByVal tipdok As String, ByVal Prodmes As String, ByVal datumi As Date) As Integer
        Dim dokumenti As String
        dokumenti = "SELECT max(mat_stavki_in.Mat_ST_IN_BrDok) FROM mat_stavki_in WHERE 	mat_stavki_in.Mat_ST_IN_TipDok = @tipdok AND mat_stavki_in.Mat_ST_IN_Pr1 = @prodmes AND  YEAR(mat_stavki_in.Mat_ST_IN_Datum) = '" & datumi.Year.ToString & "' ORDER BY mat_stavki_in.Mat_ST_IN_BrDok DESC"

        Dim dt As New DataTable
        Try
            Using connection As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            connection.Open()

            Dim cmd As New MySqlCommand

            dt.Clear()
            Dim da As New MySqlDataAdapter(dokumenti, connection)
            da.SelectCommand.Parameters.AddWithValue("@tipdok", If(tipdok, ""))
            da.SelectCommand.Parameters.AddWithValue("@prodmes", If(Prodmes, ""))
            da.Fill(dt)

            connection.Close()
            End Using

        Catch ex As Exception
            ' A failed query shows the full exception text, and the method still returns 1.
            MsgBox(ex.ToString)

        End Try

        ' MAX over no matching rows still returns one row holding NULL, which maps to 1. After a
        ' failed query the table has no rows, which maps to 1 too.
        If dt.Rows.Count = 0 OrElse IsDBNull(dt.Rows(0).Item(0)) Then
            Return 1
        Else
            Return CType(dt.Rows(0).Item(0), Integer) + 1
        End If

    End Function


    ''' <summary>
    ''' Returns the next outgoing document number, choosing table and filter from settings and
    ''' arguments. With Prg_Fin_Nalozi = 1, types 663550 and 663552 use mat_findok_out, 663660 uses
    ''' mat_stavki_isprat_out, and every other type uses mat_stavki_out filtered by location.
    ''' Otherwise MultiOE chooses between a per-location series and one shared MultiOE series. The
    ''' result is always the found number plus one, or 1.
    ''' </summary>
    Function Krijo_BrojDok_OUT(ByVal tipdok As String, ByVal Prodmes As String, ByVal datumi As Date, ByVal MultiOE As Integer) As Integer
        Dim dokumenti As String

        If My.Settings.Prg_Fin_Nalozi = 1 Then
            If tipdok = "663550" Or tipdok = "663552" Then
                If Prodmes = Nothing Or Prodmes = "" Then
                    ' Without a location, only documents whose location is NULL or empty count, so
                    ' they form their own series apart from any location's documents.
                    dokumenti = "SELECT MAX(mat_findok_out.Mat_FinDok_Out_BrDok) FROM mat_findok_out WHERE mat_findok_out.Mat_FinFok_Out_TipDok = @tipdok AND ( Mat_FinDok_Out_ProdMesto is  NULL OR Mat_FinDok_Out_ProdMesto = '') AND  YEAR(Mat_FinDok_Out_DataDok)  = '" & datumi.Year.ToString & "%';"
                Else
                    ' The location is matched with LIKE, so a value containing % or _ acts as a
                    ' pattern. A plain value matches like equality.
                    dokumenti = "SELECT MAX(mat_findok_out.Mat_FinDok_Out_BrDok) FROM mat_findok_out WHERE mat_findok_out.Mat_FinFok_Out_TipDok = @tipdok AND Mat_FinDok_Out_ProdMesto like @prodmes AND  YEAR(Mat_FinDok_Out_DataDok)  = '" & datumi.Year.ToString & "%';"
                End If
            ElseIf tipdok = "663660" Then
                If Prodmes = Nothing Or Prodmes = "" Then
                    ' Both 663660 branches run the same query, with no aggregate and no year
                    ' filter. Rows come sorted descending, so row 0 holds the highest number of
                    ' any year. An empty Prodmes is bound as "" and matches only rows with an
                    ' empty location.
                    dokumenti = "SELECT mat_stavki_isprat_out.Mat_Isprat_Out_BrDok FROM mat_stavki_isprat_out WHERE mat_stavki_isprat_out.Mat_Isprat_Out_TipDok = @tipdok AND  mat_stavki_isprat_out.Mat_Isprat_Out_ProdMesto = @prodmes ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_BrDok DESC"
                Else
                    dokumenti = "SELECT mat_stavki_isprat_out.Mat_Isprat_Out_BrDok FROM mat_stavki_isprat_out WHERE mat_stavki_isprat_out.Mat_Isprat_Out_TipDok = @tipdok AND  mat_stavki_isprat_out.Mat_Isprat_Out_ProdMesto = @prodmes ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_BrDok DESC"
                End If
            Else
                dokumenti = "SELECT Max(mat_stavki_out.Mat_Stavki_Out_BrDok) FROM mat_stavki_out WHERE mat_stavki_out.Mat_Stavki_Out_TipDok = @tipdok AND mat_stavki_out.Mat_Stavki_Out_ProdMesto = @prodmes AND  YEAR(mat_stavki_out.Mat_Stavki_Out_Datum)  = '" & datumi.Year.ToString & "%';"
            End If
        Else
            If MultiOE = 0 Then
                dokumenti = "SELECT Max(mat_stavki_out.Mat_Stavki_Out_BrDok) FROM mat_stavki_out WHERE mat_stavki_out.Mat_Stavki_Out_TipDok = @tipdok AND mat_stavki_out.Mat_Stavki_Out_ProdMesto = @prodmes AND  YEAR(mat_stavki_out.Mat_Stavki_Out_Datum)  = '" & datumi.Year.ToString & "%';"
            Else
                ' For nonzero MultiOE, all rows flagged Mat_Stavki_Out_MultiOE = 1 share one
                ' series regardless of location. @prodmes is still bound but the query does not
                ' use it.
                dokumenti = "SELECT Max(mat_stavki_out.Mat_Stavki_Out_BrDok) FROM mat_stavki_out WHERE mat_stavki_out.Mat_Stavki_Out_TipDok = @tipdok AND Mat_Stavki_Out_MultiOE = 1 AND  YEAR(mat_stavki_out.Mat_Stavki_Out_Datum)  = '" & datumi.Year.ToString & "%';"
            End If
        End If
        Dim dt As New DataTable
        Try
            Using connection As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            connection.Open()

            Dim cmd As New MySqlCommand

            dt.Clear()

            Dim da As New MySqlDataAdapter(dokumenti, connection)
            da.SelectCommand.Parameters.AddWithValue("@tipdok", If(tipdok, ""))
            da.SelectCommand.Parameters.AddWithValue("@prodmes", If(Prodmes, ""))
            da.Fill(dt)

            connection.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)

        End Try

        If dt.Rows.Count = 0 OrElse IsDBNull(dt.Rows(0).Item(0)) Then
            Return 1
        Else
            Return CType(dt.Rows(0).Item(0), Integer) + 1
        End If
    End Function

    ''' <summary>
    ''' Returns the next number in mat_stavki_isprat_out for a type and year. MultiOE = 0 counts
    ''' only that location's rows with the flag 0; any other value counts flag-1 rows of every
    ''' location. The two series are independent: if a location holds 1 to 10 and flagged rows hold
    ''' 1 to 3, the results are 11 and 4.
    ''' </summary>
    Function Krijo_BrojDok_Isprat_OUT(ByVal tipdok As String, ByVal Prodmes As String, ByVal datumi As Date, ByVal MultiOE As Integer) As Integer
        Dim dokumenti As String
        If MultiOE = 0 Then
            dokumenti = "SELECT Max(mat_stavki_isprat_out.Mat_Isprat_Out_BrDok) FROM mat_stavki_isprat_out WHERE mat_stavki_isprat_out.Mat_Isprat_Out_TipDok = @tipdok AND mat_stavki_isprat_out.Mat_Isprat_Out_ProdMesto = @prodmes AND mat_stavki_isprat_out.Mat_Isprat_Out_MultiOE = 0 AND Year(Mat_Isprat_Out_Datum) = '" & datumi.Year.ToString & "'"
        Else
            dokumenti = "SELECT Max(mat_stavki_isprat_out.Mat_Isprat_Out_BrDok) FROM mat_stavki_isprat_out WHERE mat_stavki_isprat_out.Mat_Isprat_Out_TipDok = @tipdok AND mat_stavki_isprat_out.Mat_Isprat_Out_MultiOE = 1 AND Year(Mat_Isprat_Out_Datum) = '" & datumi.Year.ToString & "'"
        End If


        Dim dt As New DataTable
        Try
            Using connection As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            connection.Open()

            Dim cmd As New MySqlCommand

            dt.Clear()

            Dim da As New MySqlDataAdapter(dokumenti, connection)
            da.SelectCommand.Parameters.AddWithValue("@tipdok", If(tipdok, ""))
            da.SelectCommand.Parameters.AddWithValue("@prodmes", If(Prodmes, ""))
            da.Fill(dt)

            connection.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)

        End Try

        If dt.Rows.Count = 0 OrElse IsDBNull(dt.Rows(0).Item(0)) Then
            Return 1
        Else
            Return CType(dt.Rows(0).Item(0), Integer) + 1
        End If
    End Function

    ''' <summary>
    ''' Same series as the flagged branch of Krijo_BrojDok_Isprat_OUT, but the year is matched by a
    ''' LIKE prefix on the date column's text instead of YEAR(). A Nothing type is bound as "".
    ''' </summary>
    Function Krijo_BrojDok_Isprat_OUT_MultiOE(ByVal tipdok As String, ByVal datumi As Date) As Integer
        Dim dokumenti As String
        dokumenti = "SELECT Max(mat_stavki_isprat_out.Mat_Isprat_Out_BrDok) FROM mat_stavki_isprat_out WHERE mat_stavki_isprat_out.Mat_Isprat_Out_TipDok = @tipdok AND mat_stavki_isprat_out.Mat_Isprat_Out_Datum LIKE '" & datumi.Year.ToString & "%' AND mat_stavki_isprat_out.Mat_Isprat_Out_MultiOE = 1"


        Dim dt As New DataTable
        Try
            Using connection As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            connection.Open()

            Dim cmd As New MySqlCommand

            dt.Clear()

            Dim da As New MySqlDataAdapter(dokumenti, connection)
            da.SelectCommand.Parameters.AddWithValue("@tipdok", If(tipdok, ""))
            da.Fill(dt)

            connection.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)

        End Try

        ' No rows, or MAX giving NULL, yields 1; otherwise the highest number plus one.
        If dt.Rows.Count = 0 OrElse IsDBNull(dt.Rows(0).Item(0)) Then
            Return 1
        Else
            Return CType(dt.Rows(0).Item(0), Integer) + 1
        End If
    End Function

#End Region


End Module
