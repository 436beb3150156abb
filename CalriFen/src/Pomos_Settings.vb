' Lets the user choose between a main MySQL server and a local one, and copies the main database
' onto the local server. Load fills the text boxes from My.Settings. The save button stores the
' local credentials, builds DBConnStr for the chosen server and persists it. The copy button
' checks for or creates the local database. It then dumps a fixed list of tables from the main
' server with mysqldump.exe into .sql files under Variables.AppStartup, loads each file into the
' local server with mysql.exe, deletes the files and saves the settings. Every connection string
' and command uses the database name in Prg_database.
Imports MySql.Data.MySqlClient
Imports System.IO
Public Class Pomos_Settings
    ''' <summary>
    ''' Read once when the form is built, so the database name in every connection string and dump
    ''' command comes from the settings as they were at that moment.
    ''' </summary>
    Dim Prg_database As String = My.Settings.Prg_Database
    Private Sub Pomos_Settings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only a stored 0 leaves the box unchecked; any other value checks it.
        If My.Settings.Prg_Work_Local_Server = 0 Then
            chk_localServ.Checked = False
        Else
            chk_localServ.Checked = True
        End If

        G_User.Text = My.Settings.Prg_Username
        g_server.Text = My.Settings.Prg_Server
        G_pass.Text = My.Settings.Prg_Password

        l_server.Text = My.Settings.Prg_Local_Server
        l_User.Text = My.Settings.Prg_Local_User
        l_pass.Text = My.Settings.Prg_Local_Pass

    End Sub


    Private Sub UltraButton2_Click(sender As Object, e As EventArgs) Handles UltraButton2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only the local server fields are copied from the text boxes; the main-server branch builds
    ''' its string from the values already in My.Settings.
    ''' </summary>
    Private Sub UltraButton1_Click(sender As Object, e As EventArgs) Handles UltraButton1.Click
        My.Settings.Prg_Local_User = l_User.Text
        My.Settings.Prg_Local_Server = l_server.Text
        My.Settings.Prg_Local_Pass = l_pass.Text

        If chk_localServ.Checked Then
            My.Settings.Prg_Work_Local_Server = 1
            ' With server "srv", user "u", password "p" and database "d", this gives
            ' "server=srv;Port=3306;User Id=u;password=p;database=d;" followed by the fixed
            ' options.
            My.Settings.DBConnStr = "server=" + My.Settings.Prg_Local_Server + ";Port=3306" + ";User Id=" + My.Settings.Prg_Local_User + ";password=" + My.Settings.Prg_Local_Pass + ";database=" + Prg_database + ";respect binary flags=false;Persist Security Info=True;SslMode=Preferred"
            ' Also writes the string to AppSetting.ini under DBConnStrLocal. That method closes
            ' the form, but the lines after this call still run, so the settings are still saved.
            _Incizo_INI_Settings(My.Settings.DBConnStr)
        Else
            My.Settings.DBConnStr = "server=" + My.Settings.Prg_Server + ";Port=3306" + ";User Id=" + My.Settings.Prg_Username + ";password=" + My.Settings.Prg_Password + ";database=" + Prg_database + ";respect binary flags=false;Persist Security Info=True;SslMode=Preferred"
            My.Settings.Prg_Work_Local_Server = 0
        End If
        ' Nothing typed here is kept across runs until Save is called.
        My.Settings.Save()

        Me.Close()

    End Sub

    Private Sub UltraButton3_Click(sender As Object, e As EventArgs) Handles UltraButton3.Click
        ' The typed local server, user and password are stored first: the check, the new database and
        ' the restore below connect with them.
        My.Settings.Prg_Local_User = l_User.Text
        My.Settings.Prg_Local_Server = l_server.Text
        My.Settings.Prg_Local_Pass = l_pass.Text

        '''''Kontrollo a osht krijuar Databaza ne localhost, nese jo krijo nje te re dhe backuo te dhenat nga serveri kryesor 
        If _Kontrollo_a_Egziston_Baza() = False Then
            _Krijo_Databazen()
        End If


        ' Each dump writes AppStartup\<table>.sql; "art" becomes AppStartup\art.sql, which
        ' Restore_Beckup and DeleteFile find by the same name.
        Krijo_Beckup_TB("art")
        Krijo_Beckup_TB("art_oe")
        Krijo_Beckup_TB("art_zaliha")
        Krijo_Beckup_TB("artgrup")
        Krijo_Beckup_TB("artsubgrup")
        Krijo_Beckup_TB("firma")
        Krijo_Beckup_TB("kat_boja")
        Krijo_Beckup_TB("kat_intermag")
        Krijo_Beckup_TB("kat_proiz")
        Krijo_Beckup_TB("klient")
        Krijo_Beckup_TB("kurs")
        Krijo_Beckup_TB("komerc")
        Krijo_Beckup_TB("llojtatimesh")
        ' From here on, the tables are dumped with their structure only, so the local copies are
        ' created empty.
        Krijo_Beckup_TB_NoData("mat_kasa_temp")
        Krijo_Beckup_TB_NoData("mat_kasadel")
        Krijo_Beckup_TB_NoData("mat_knig_etu")
        Krijo_Beckup_TB_NoData("mat_knig_kdfi")
        Krijo_Beckup_TB_NoData("mat_nivelacija")
        Krijo_Beckup_TB_NoData("mat_normativ")
        Krijo_Beckup_TB_NoData("mat_promet")
        Krijo_Beckup_TB_NoData("mat_stavki_isprat_out")
        Krijo_Beckup_TB_NoData("mat_stavki_out")
        Krijo_Beckup_TB_NoData("mat_stavki_out_kasa")
        Krijo_Beckup_TB_NoData("mat_tablet_display")
        Krijo_Beckup_TB_NoData("mat_zaliha")
        Krijo_Beckup_TB("njesia_pune")
        Krijo_Beckup_TB("prg_memo")
        Krijo_Beckup_TB("prg_user")


        ' Each restore runs against the local server with the local credentials stored at the top
        ' of this handler.
        Restore_Beckup("art")
        Restore_Beckup("art_oe")
        Restore_Beckup("art_zaliha")
        Restore_Beckup("artgrup")
        Restore_Beckup("artsubgrup")
        Restore_Beckup("firma")
        Restore_Beckup("kat_boja")
        Restore_Beckup("kat_intermag")
        Restore_Beckup("kat_proiz")
        Restore_Beckup("klient")
        Restore_Beckup("kurs")

        Restore_Beckup("llojtatimesh")
        Restore_Beckup("mat_kasa_temp")
        Restore_Beckup("mat_kasadel")
        Restore_Beckup("mat_knig_etu")
        Restore_Beckup("mat_knig_kdfi")
        Restore_Beckup("mat_nivelacija")
        Restore_Beckup("mat_normativ")
        Restore_Beckup("mat_promet")
        Restore_Beckup("mat_stavki_isprat_out")
        Restore_Beckup("mat_stavki_out")
        Restore_Beckup("mat_stavki_out_kasa")
        Restore_Beckup("mat_tablet_display")
        Restore_Beckup("mat_zaliha")
        Restore_Beckup("njesia_pune")
        Restore_Beckup("prg_memo")
        Restore_Beckup("prg_user")
        ' "komerc" was dumped with the data tables but is loaded last here.
        Restore_Beckup("komerc")


        ' Removes each dump file once every restore has been started.
        DeleteFile("art")
        DeleteFile("art_oe")
        DeleteFile("art_zaliha")
        DeleteFile("artgrup")
        DeleteFile("artsubgrup")
        DeleteFile("firma")
        DeleteFile("kat_boja")
        DeleteFile("kat_intermag")
        DeleteFile("kat_proiz")
        DeleteFile("klient")
        DeleteFile("kurs")

        DeleteFile("llojtatimesh")
        DeleteFile("mat_kasa_temp")
        DeleteFile("mat_kasadel")
        DeleteFile("mat_knig_etu")
        DeleteFile("mat_knig_kdfi")
        DeleteFile("mat_nivelacija")
        DeleteFile("mat_normativ")
        DeleteFile("mat_promet")
        DeleteFile("mat_stavki_isprat_out")
        DeleteFile("mat_stavki_out")
        DeleteFile("mat_stavki_out_kasa")
        DeleteFile("mat_tablet_display")
        DeleteFile("mat_zaliha")
        DeleteFile("njesia_pune")
        DeleteFile("prg_memo")
        DeleteFile("prg_user")
        DeleteFile("komerc")

        ' The rest of UltraButton1_Click's saving steps, run after the copy.
        If chk_localServ.Checked Then
            ' Same steps as the save button, except that the connection string is not written to
            ' AppSetting.ini.
            My.Settings.Prg_Work_Local_Server = 1
            My.Settings.DBConnStr = "server=" + My.Settings.Prg_Local_Server + ";Port=3306" + ";User Id=" + My.Settings.Prg_Local_User + ";password=" + My.Settings.Prg_Local_Pass + ";database=" + Prg_database + ";respect binary flags=false;Persist Security Info=True;SslMode=Preferred"
        Else
            My.Settings.DBConnStr = "server=" + My.Settings.Prg_Server + ";Port=3306" + ";User Id=" + My.Settings.Prg_Username + ";password=" + My.Settings.Prg_Password + ";database=" + Prg_database + ";respect binary flags=false;Persist Security Info=True;SslMode=Preferred"
            My.Settings.Prg_Work_Local_Server = 0
        End If
        My.Settings.Save()

        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns True only if exactly one database name matches the configured name followed by any
    ''' characters.
    ''' </summary>
    Function _Kontrollo_a_Egziston_Baza() As Boolean

        Dim str, sqlc As String
        ' No database is named in this string, because the target database may not exist yet.
        sqlc = "server=" + My.Settings.Prg_Local_Server + ";Port=3306" + ";User Id=" + My.Settings.Prg_Local_User + ";password=" + My.Settings.Prg_Local_Pass + ";respect binary flags=false;Persist Security Info=True;SslMode=Preferred"
        str = "SHOW databases like @dbname;"

        Dim dt As New DataTable()
        Dim adapter As MySqlDataAdapter

        Try
            Dim sqlcon As New MySqlConnection(sqlc)
            sqlcon.Open()
            Dim cmd As New MySqlCommand()
            adapter = New MySqlDataAdapter(str, sqlcon)
            ' The trailing % makes this a prefix match. If the name is "calri" and both "calri"
            ' and "calri_old" exist, two rows come back and the result is False.
            adapter.SelectCommand.Parameters.AddWithValue("@dbname", Prg_database & "%")
            adapter.Fill(dt)
            sqlcon.Close()

            If dt.Rows.Count = 1 Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            ' After the message the function ends without a Return, so it yields Boolean's default
            ' of False.
            MsgBox(ex.ToString)
        End Try


    End Function

    Sub _Krijo_Databazen()
        Try
            Dim sqlc As String
            sqlc = "server=" + My.Settings.Prg_Local_Server + ";Port=3306" + ";User Id=" + My.Settings.Prg_Local_User + ";password=" + My.Settings.Prg_Local_Pass + ";respect binary flags=false;Persist Security Info=True;SslMode=Preferred"

            Dim sqlconn As MySqlConnection
            sqlconn = New MySqlConnection(sqlc)
            ' Backticks in the name are doubled so the identifier stays quoted; a`b becomes
            ' `a``b`. If the database already exists, the statement fails and the error is shown.
            Dim sqlText As String = ("CREATE DATABASE `" & Prg_database.Replace("`", "``") & "`;")
            Dim sqlCommand As MySqlCommand = New MySqlCommand((sqlText), sqlconn)

            sqlconn.Open()
            sqlCommand.ExecuteNonQuery()
            sqlconn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Builds a mysqldump command line for one table on the main server and starts it from the
    ''' AppStartup folder.
    ''' </summary>
    Sub Krijo_Beckup_TB(tabela As String)
        Try
            Dim strtb, sqlc, strbackup, strCommand As String
            sqlc = "server=" + My.Settings.Prg_Server + ";Port=3306" + ";User Id=" + My.Settings.Prg_Username + ";password=" + My.Settings.Prg_Password + ";database=" + Prg_database + ";respect binary flags=false;Persist Security Info=True;SslMode=Preferred"

            Dim newPath = Variables.AppStartup + "\" & tabela & ".sql"

            ' Each value is wrapped in double quotes so that spaces in the path or credentials
            ' survive. -r names the output file, and the database and table follow as positional
            ' arguments.
            strtb = " -u """ + My.Settings.Prg_Username + """ -p""" + My.Settings.Prg_Password + """ -h """ + My.Settings.Prg_Server + """ --default-character-set=utf8  """ + Prg_database + """ """ + tabela + """ -r """ + newPath + """"
            strbackup = Variables.AppStartup + "\mysqldump.exe"
            strCommand = strtb
            Dim startInfo As New ProcessStartInfo()

            Dim myProcess As New Process
            startInfo.WindowStyle = ProcessWindowStyle.Hidden
            startInfo.WindowStyle = ProcessWindowStyle.Minimized
            startInfo.FileName = strbackup
            startInfo.UseShellExecute = False
            startInfo.CreateNoWindow = True
            startInfo.Arguments = strCommand
            ' Set so that mysqldump.exe and the relative file names resolve against the
            ' application folder.
            startInfo.WorkingDirectory = Variables.AppStartup + "\"
            myProcess.StartInfo = startInfo
            myProcess.Start()

        Catch ex As Exception
            MsgBox(ex.ToString)

        End Try
    End Sub
    ''' <summary>
    ''' Same as Krijo_Beckup_TB, except that --no-data limits the dump to the table's CREATE
    ''' statement.
    ''' </summary>
    Sub Krijo_Beckup_TB_NoData(tabela As String)
        Try
            Dim strtb, sqlc, strbackup, strCommand As String
            sqlc = "server=" + My.Settings.Prg_Server + ";Port=3306" + ";User Id=" + My.Settings.Prg_Username + ";password=" + My.Settings.Prg_Password + ";database=" + Prg_database + ";respect binary flags=false;Persist Security Info=True;SslMode=Preferred"

            Dim newPath = Variables.AppStartup + "\" & tabela & ".sql"

            strtb = " -u """ + My.Settings.Prg_Username + """ -p""" + My.Settings.Prg_Password + """ -h """ + My.Settings.Prg_Server + """ --default-character-set=utf8 --no-data  """ + Prg_database + """ """ + tabela + """ -r """ + newPath + """"
            strbackup = Variables.AppStartup + "\mysqldump.exe"
            strCommand = strtb
            Dim startInfo As New ProcessStartInfo()

            Dim myProcess As New Process
            startInfo.WindowStyle = ProcessWindowStyle.Hidden
            startInfo.WindowStyle = ProcessWindowStyle.Minimized
            startInfo.FileName = strbackup
            startInfo.UseShellExecute = False
            startInfo.CreateNoWindow = True
            startInfo.Arguments = strCommand
            startInfo.WorkingDirectory = Variables.AppStartup + "\"
            myProcess.StartInfo = startInfo
            myProcess.Start()

        Catch ex As Exception
            MsgBox(ex.ToString)

        End Try
    End Sub

#Region "Restoro beckup"
    ''' <summary>
    ''' Loads one table's .sql file into the local server. Because the "&lt;" input redirection
    ''' needs a command shell, a batch file runs mysql.exe.
    ''' </summary>
    Sub Restore_Beckup(tabela As String)
        Dim batContents As String
        Dim newPath As String
        Dim strCommand As String, strBackupfile As String
        Dim objWriter As System.IO.StreamWriter
        Dim batFilePath As String

        Try

            newPath = Variables.AppStartup + "\" & tabela & ".sql"
            ' The local database name is passed as a positional argument, and the file after "<"
            ' becomes mysql's standard input.
            strCommand = " -u """ + My.Settings.Prg_Local_User + """ -p""" + My.Settings.Prg_Local_Pass + """ -h """ + My.Settings.Prg_Local_Server + """ --default-character-set=utf8  """ + Prg_database + """  <  """ + newPath + """"

            batContents = "@ECHO OFF" & vbCrLf &
            "cd \ " & vbCrLf & "cd  " + Variables.AppStartup + "" & vbCrLf &
            "mysql.exe  " + strCommand

            ' One sql.bat is shared by every table. It is removed here so that the existence check
            ' below always writes this table's command.
            If System.IO.File.Exists(Variables.AppStartup + "\sql.bat") = True Then
                System.IO.File.Delete(Variables.AppStartup + "\sql.bat")
            End If

            batFilePath = Variables.AppStartup + "\sql.bat"


            If Not System.IO.File.Exists(batFilePath) Then

                objWriter = System.IO.File.CreateText(batFilePath)

                objWriter.WriteLine(batContents)


                objWriter.Flush()

                objWriter.Close()

            End If

            Dim p As New Process()

            With p.StartInfo

                .FileName = batFilePath

                .WindowStyle = ProcessWindowStyle.Hidden

            End With

            p.Start()

            ' Returns when the batch ends or after one second, whichever comes first.
            p.WaitForExit(1000)


        Catch ex As Exception
            MsgBox(ex.ToString)

        End Try
    End Sub
#End Region


    ''' <summary>
    ''' Removes one table's dump file if present. Any error is ignored, so a locked or missing file
    ''' does not stop the remaining deletions.
    ''' </summary>
    Sub DeleteFile(tabela As String)
        Try
            Dim newPath = Variables.AppStartup & "\" & tabela & ".sql"

            If System.IO.File.Exists(newPath) = True Then
                System.IO.File.Delete(newPath)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Stores the given connection string in AppSetting.ini, section AppSettings, key
    ''' DBConnStrLocal, then closes the form.
    ''' </summary>
    Public Sub _Incizo_INI_Settings(sqlsrvlocal As String)
        Dim SettingsINI As New IniFile
        SettingsINI.Load(Variables.AppStartup & "\AppSetting.ini", True)
        SettingsINI.SetKeyValue("AppSettings", "DBConnStrLocal", (sqlsrvlocal))
        SettingsINI.Save(Variables.AppStartup & "\AppSetting.ini")

        Me.Close()
    End Sub


End Class
