' Copies the article-related tables from the main MySQL server into the local database. Each table
' is dumped with mysqldump to a file, and the file is then loaded into the local server with
' mysql. The refresh handler points My.Settings.DBConnStr at the main server, dumps all five
' tables, restores them in the same order, deletes the files, refills DT_Art and then switches
' DBConnStr to the local server. The dump, restore and delete steps each build the path
' Variables.AppStartup\<table>.sql, so they must receive identical table names.
Option Compare Text

Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinStatusBar
Imports Infragistics.Win.UltraWinEditors
Imports System.Data.Common
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports ecr
Imports DunaComputers.Fiscal.Razvigorec
Imports System.IO
Imports System.Security.Cryptography
Imports System.Data.OleDb
Imports System.Management
Imports System.Data.SqlClient
Imports Telerik.WinControls
Imports IniFileCs

Partial Public Class Pos_Shitje
    Inherits System.Windows.Forms.Form


    Private Sub btn_refresh_Art_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_refresh_Art.Click

        Try

            ' When the check fails, no table is touched and only the message is shown.
            Dim Kontrollo_Server As Boolean = Funkcionet_Perbashketa.Kontrollo_Server_OK

            If Kontrollo_Server = True Then

                ''Ndryshojme  edhe connection StRING te App.config
                My.Settings.DBConnStr = "server=" & My.Settings.Prg_Server & ";Port=3306;User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & ";database=" & My.Settings.Prg_Database & ";respect binary flags=false;Persist Security Info=True;SslMode=Preferred"


                ' Every dump runs before any restore, so a restore never reads a file that a later
                ' dump is still writing.
                Krijo_Beckup_TB("art")
                Krijo_Beckup_TB("art_oe")
                Krijo_Beckup_TB("art_zaliha")
                Krijo_Beckup_TB("artgrup")

                Krijo_Beckup_TB("artsubgrup")


                Restore_Beckup("art")
                Restore_Beckup("art_oe")
                Restore_Beckup("art_zaliha")
                Restore_Beckup("artgrup")

                Restore_Beckup("artsubgrup")


                ' The dump files are removed only after every restore has finished. A missing
                ' file is skipped.
                DeleteFile("art")
                DeleteFile("art_oe")
                DeleteFile("art_zaliha")
                DeleteFile("artgrup")
                DeleteFile("artsubgrup")

                ' DT_Art is refilled by Mbush_DT_art while DBConnStr still holds the main-server
                ' string.
                DT_Art.Rows.Clear()
                DT_Art = Mbush_DT_art()

                ' If any earlier step throws, the catch skips this line and DBConnStr keeps the
                ' main-server string.
                My.Settings.DBConnStr = "server=" & My.Settings.Prg_Local_Server & ";Port=3306;User Id=" & My.Settings.Prg_Local_User & ";password=" & My.Settings.Prg_Local_Pass & ";database=" & My.Settings.Prg_Database & ";respect binary flags=false;Persist Security Info=True;SslMode=Preferred"


            Else

                ' Any value of _gjuha other than "sq" or "tr" gets the same text as "mk".
                If (Funkcionet_Perbashketa._gjuha = "mk") Then
                    MsgBox("Има Проблеми при поврзување со Главниот Сервер, Ве молиме Проверете !!! ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                ElseIf (Funkcionet_Perbashketa._gjuha = "sq") Then
                    MsgBox("Ka Problem me Lidhjen seri te Serveri Kryesor, Ju lutem Kontrollojeni !!! ", MsgBoxStyle.Critical, "KUJDES !!!")
                ElseIf (Funkcionet_Perbashketa._gjuha = "tr") Then
                    MsgBox(" ", MsgBoxStyle.Critical, "DIKKAT !!!")
                Else
                    MsgBox("Има Проблеми при поврзување со Главниот Сервер, Ве молиме Проверете !!! ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                End If

            End If

        Catch EX As Exception
            MsgBox(EX.ToString())

        End Try

    End Sub

    ''' <summary>
    ''' Dumps one table from the main server by running mysqldump.exe from the application folder
    ''' and waiting for it to exit.
    ''' </summary>
    Public Sub Krijo_Beckup_TB(ByVal tabela As String)

        Try
            Dim conStr As String
            Dim backupFile As String
            conStr = "server=" & My.Settings.Prg_Server & ";Port=3306;User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & ";database=" & My.Settings.Prg_Database & ";respect binary flags=false;Persist Security Info=True;SslMode=Preferred"


            ' For example, tabela "art" gives AppStartup\art.sql, the same path that
            ' Restore_Beckup and DeleteFile build.
            backupFile = Variables.AppStartup & "\" & tabela & ".sql"

            ' The -r option makes mysqldump write the dump straight to backupFile. The utf8
            ' character set matches the one the restore uses.
            Dim Fileexe As String = " -u " & My.Settings.Prg_Username & " -p" & My.Settings.Prg_Password & " -h " & My.Settings.Prg_Server & " --default-character-set=utf8  " & My.Settings.Prg_Database & " " & tabela & " -r """ & backupFile & """"

            Dim sFileName As String = Variables.AppStartup & "\mysqldump.exe"
            Dim sArguments As String = Fileexe
            Dim ps As New ProcessStartInfo()
            Dim procCommand As New System.Diagnostics.Process()
            ps.WindowStyle = System.Diagnostics.ProcessWindowStyle.Hidden
            ps.WindowStyle = ProcessWindowStyle.Minimized
            ps.FileName = sFileName
            ps.UseShellExecute = False
            ps.CreateNoWindow = True
            ps.Arguments = sArguments
            ps.WorkingDirectory = Variables.AppStartup & "\"
            procCommand.StartInfo = ps
            procCommand.Start()
            procCommand.WaitForExit()
            ' A non-zero exit code deletes whatever partial file mysqldump left behind.
            If procCommand.ExitCode <> 0 Then
                System.IO.File.Delete(backupFile)
            End If
        Catch EX As Exception
            MsgBox(EX.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Loads AppStartup\&lt;table&gt;.sql into the local server's Prg_Database by writing a batch
    ''' file and running it.
    ''' </summary>
    Public Sub Restore_Beckup(ByVal tabela As String)

        Dim backupFile As String

        Try

            backupFile = Variables.AppStartup & "\" & tabela & ".sql"

            Dim Fileexe As String = " -u " & My.Settings.Prg_Local_User & " -p" & My.Settings.Prg_Local_Pass & " -h " & My.Settings.Prg_Local_Server & " --default-character-set=utf8  " & My.Settings.Prg_Database & "  <  """ & backupFile & """"


            ' The dump is fed to mysql.exe with the shell's "<" redirection, which only works
            ' inside a command script. This is why the command goes into sql.bat and is not
            ' started directly. The script changes to AppStartup so that mysql.exe is found there.
            Dim Batch As String = "@ECHO OFF" & vbCrLf &
            "cd \ " & vbCrLf &
            "cd  " & Variables.AppStartup & vbCrLf &
            "mysql.exe  " & Fileexe

            ' Deleting the old sql.bat lets the existence check below pass, so every call writes
            ' that table's command afresh.
            If System.IO.File.Exists(Variables.AppStartup & "\sql.bat") = True Then
                System.IO.File.Delete(Variables.AppStartup & "\sql.bat")
            End If


            Dim _batchFile As String = Variables.AppStartup & "\sql.bat"
            Dim _batchWriter As StreamWriter
            If (File.Exists(_batchFile) = False) Then
                _batchWriter = File.CreateText(_batchFile)
                _batchWriter.WriteLine(Batch)
                _batchWriter.Flush()
                _batchWriter.Close()
            End If


            Dim _process As New Process
            With _process.StartInfo
                .FileName = _batchFile
                .WindowStyle = ProcessWindowStyle.Hidden
            End With
            _process.Start()
            ' This returns only after mysql has finished.
            _process.WaitForExit()


        Catch EX As Exception
            MsgBox(EX.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Removes the table's dump file if it exists. Any exception is swallowed, so a failed delete
    ''' does not interrupt the remaining calls.
    ''' </summary>
    Public Sub DeleteFile(ByVal tabela As String)

        Try
            Dim backupFile As String

            backupFile = Variables.AppStartup & "\" & tabela & ".sql"
            If System.IO.File.Exists(backupFile) = True Then
                System.IO.File.Delete(backupFile)
            End If

        Catch ex As Exception

        End Try

    End Sub
End Class
