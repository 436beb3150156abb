Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient
Imports Xunit

' The shipped schema (Jalvelix/db) against the MariaDB that Jalvelix/db/start-mariadb.sh starts
' (build.sh runs it before the tests): company.sql goes into a database of the test's own, and the program's
' own login (Jalvelix_Start_Login.logini) and start (lexodb, which first runs the upgrade
' Mod_Ndrime_Ne_Baze.Ndro_Databazat) run against it. The program connects as an account of the test's own,
' so the server's log of failed statements (sql_errlog, which start-mariadb.sh loads) shows its errors alone.
Public Class DatabaseTests

    Private Const Server As String = "server=127.0.0.1;Port=3306;User Id=appuser;password=jalvelix;respect binary flags=false;Persist Security Info=True;SslMode=none;Connection Timeout=5"

    Private Shared Function SchemaFile(name As String) As String
        Dim dir = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While dir IsNot Nothing AndAlso Not File.Exists(Path.Combine(dir.FullName, "Jalvelix", "db", name))
            dir = dir.Parent
        End While
        Assert.NotNull(dir)
        Return Path.Combine(dir.FullName, "Jalvelix", "db", name)
    End Function

    Private Shared Sub Exec(conn As MySqlConnection, sql As String)
        Call New MySqlCommand(sql, conn).ExecuteNonQuery()
    End Sub

    ''' <summary>Runs the steps on a window thread; the message boxes shown meanwhile are closed and their texts kept.</summary>
    Private Shared Function OnUi(steps As Action) As List(Of String)
        Dim boxes As New List(Of String)
        Dim failure As Exception = Nothing
        Dim ui As New Thread(
            Sub()
                Dim watch As New System.Windows.Forms.Timer With {.Interval = 100}
                AddHandler watch.Tick,
                    Sub()
                        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                            If f.GetType().FullName.Contains("MessageBox") Then
                                boxes.Add(String.Join(" | ", f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).
                                    Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) CStr(x.GetValue(f)))))
                                f.Close()
                            End If
                        Next
                    End Sub
                watch.Start()
                Try
                    steps()
                Catch ex As Exception
                    failure = ex
                Finally
                    watch.Stop()
                    watch.Dispose()
                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                        f.Close()
                        f.Dispose()
                    Next
                End Try
            End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        Assert.True(ui.Join(TimeSpan.FromSeconds(120)), "the login and the start did not finish")
        If failure IsNot Nothing Then Throw New Exception("on the window thread", failure)
        Return boxes
    End Function

    ' Login and start on a fresh company database: logini finds the user a test added by password, the upgrade
    ' runs every step with no failed statement and stores the last version, lexodb reads firma row 1 into the settings.
    <Fact>
    Public Sub Login_upgrade_and_lexodb_run_against_the_schema()
        Dim db = "dbt_" & Guid.NewGuid().ToString("N").Substring(0, 12)
        Dim account = db
        Dim logFile As String, sqlMode As String = Nothing
        Dim dir = Path.Combine(Path.GetTempPath(), db)
        Using admin As New MySqlConnection(Server)
            admin.Open()
            Dim logVars As New DataTable
            Call New MySqlDataAdapter("SELECT @@datadir, @@sql_error_log_filename", admin).Fill(logVars)
            logFile = Path.Combine(CStr(logVars.Rows(0)(0)), CStr(logVars.Rows(0)(1)))
            Exec(admin, "CREATE DATABASE `" & db & "` CHARACTER SET utf8")
            Exec(admin, "CREATE USER '" & account & "'@'%' IDENTIFIED BY 'proba'")
            ' the rights of the settings' account (the connector reads mysql.proc for the procedures' parameters)
            Exec(admin, "GRANT ALL PRIVILEGES ON *.* TO '" & account & "'@'%'")
            Try
                Dim conn = "server=127.0.0.1;Port=3306;User Id=" & account & ";password=proba;database=" & db & ";respect binary flags=false;Persist Security Info=True;SslMode=none"
                Using c As New MySqlConnection(Server & ";database=" & db)
                    c.Open()
                    Call New MySqlScript(c, File.ReadAllText(SchemaFile("company.sql"))).Execute()
                    Exec(c, "INSERT INTO prg_user (User_Emri, User_Mbiemri, User_Level, User_Edit, User_OE, User_Pass) VALUES ('Ana', 'Test', 7, 1, '663001', '4321')")
                    Exec(c, "UPDATE firma SET Firma_Emri = 'Proba', Firma_Memo_Fakt_cm = 4.5 WHERE Firma_ID = 1")
                    ' a document type the user added before the upgrade, and a turnover row without its client's id
                    Exec(c, "CREATE TABLE llojdokumenti (Dok_Sifra varchar(6) NOT NULL PRIMARY KEY, Dok_Emri varchar(50), Dok_Pershkrim varchar(150), Dok_Delete tinyint DEFAULT 0); INSERT INTO llojdokumenti VALUES ('000150', 'Требување', '', 0)")
                    Exec(c, "INSERT INTO klient (Klient_ID, Klient_Emri, Klient_Konto) VALUES (7, 'Купувач', '120007'); INSERT INTO mat_promet (MatProm_Klient) VALUES ('120007')")
                End Using
                ' the strict grouping that MySQL's default mode holds
                sqlMode = CStr(New MySqlCommand("SELECT @@GLOBAL.sql_mode", admin).ExecuteScalar())
                Exec(admin, "SET GLOBAL sql_mode = 'ONLY_FULL_GROUP_BY'")
                Directory.CreateDirectory(dir)
                Jalvelix.My.Settings.Reset()
                Jalvelix.My.Settings.DBConnStr = conn
                Jalvelix.My.Settings.Prg_Database = db
                Jalvelix.Variables.AppStartup = dir
                Dim logStart = If(File.Exists(logFile), New FileInfo(logFile).Length, 0L)

                Dim boxes = OnUi(Sub()
                                     Dim login As New Jalvelix.Jalvelix_Start_Login()
                                     login.t_Pass.Text = "4321"
                                     login.logini()
                                     Jalvelix.Funkcionet_Perbashketa.lexodb()
                                 End Sub)
                ' The one box this machine gives: the upgrade installs saldonew_oddo_sub by running a Windows batch
                ' file (mysql.exe), which cannot start here; company.sql ships that procedure.
                boxes.RemoveAll(Function(b) b.Contains("Win32Exception") AndAlso b.Contains("krijo_Proceduren_SaldoKonto_sub"))
                Assert.True(boxes.Count = 0, String.Join(vbLf, boxes))

                With Jalvelix.My.Settings
                    Assert.Equal("Ana Test", .App_User_login)
                    Assert.Equal(7, CInt(.Prg_Nivo))
                    Assert.Equal("DA", .Prg_Prom_Cena)
                    Assert.Equal("663001", .Firma_NjesiPune)
                    Assert.Equal("Proba", .Firma_Emri)
                    Assert.Equal(4.5, .Prg_Print_Memo_Fakt_Cm)
                    Assert.Equal("24.02.14.01", .Prg_DB_Version)
                End With
                ' The upgrade adds cmd_setting (the values mbush_cmb_settings keeps), which company.sql lacks.
                Using c As New MySqlConnection(Server & ";database=" & db)
                    c.Open()
                    Assert.Equal(1L, CLng(New MySqlCommand("SELECT COUNT(*) FROM information_schema.tables WHERE table_schema = DATABASE() AND table_name = 'cmd_setting'", c).ExecuteScalar()))
                    ' the user's document type stays beside the program's, and the turnover row gets its client's id
                    Assert.Equal("000150,663550", CStr(New MySqlCommand("SELECT GROUP_CONCAT(Dok_Sifra ORDER BY Dok_Sifra) FROM llojdokumenti WHERE Dok_Sifra IN ('000150', '663550')", c).ExecuteScalar()))
                    Assert.Equal(7, CInt(New MySqlCommand("SELECT MatProm_Klient_ID FROM mat_promet", c).ExecuteScalar()))
                End Using

                ' The statements that failed on the program's account while it ran (warnings left aside). The upgrade
                ' inserts journal type 210 twice (Shto_Tip_Nal_200, then Shto_Tip_Nal_210) and lets the second fail.
                Dim failed As New List(Of String)
                Using s As New FileStream(logFile, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                    s.Seek(logStart, SeekOrigin.Begin)
                    Using r As New StreamReader(s)
                        Dim line = r.ReadLine()
                        While line IsNot Nothing
                            If line.Contains(" " & account & "[") AndAlso line.Contains("] ERROR ") AndAlso
                               Not line.Contains("ERROR 1062: Duplicate entry '210' for key 'PRIMARY' : INSERT INTO `fin_tip_nal` VALUES ('210'") Then failed.Add(line)
                            line = r.ReadLine()
                        End While
                    End Using
                End Using
                Assert.True(failed.Count = 0, String.Join(vbLf, failed))
            Finally
                If sqlMode IsNot Nothing Then Exec(admin, "SET GLOBAL sql_mode = '" & sqlMode & "'")
                MySqlConnection.ClearAllPools()
                Exec(admin, "DROP USER '" & account & "'@'%'")
                Exec(admin, "DROP DATABASE `" & db & "`")
                If Directory.Exists(dir) Then Directory.Delete(dir, True)
            End Try
        End Using
    End Sub

    ' A company whose optional fields (e-mail, web) are empty as NULL: lexodb still reads the settings after them,
    ' with no message.
    <Fact>
    Public Sub Lexodb_reads_a_company_whose_optional_fields_are_null()
        Dim db = "dbt_" & Guid.NewGuid().ToString("N").Substring(0, 12)
        Dim dir = Path.Combine(Path.GetTempPath(), db)
        Using admin As New MySqlConnection(Server)
            admin.Open()
            Exec(admin, "CREATE DATABASE `" & db & "` CHARACTER SET utf8")
            Try
                Using c As New MySqlConnection(Server & ";database=" & db)
                    c.Open()
                    Call New MySqlScript(c, File.ReadAllText(SchemaFile("company.sql"))).Execute()
                    Exec(c, "UPDATE firma SET Firma_email = NULL, Firma_web = NULL, Firma_Memo_Fakt_cm = 4.5 WHERE Firma_ID = 1")
                End Using
                Directory.CreateDirectory(dir)
                Jalvelix.My.Settings.Reset()
                Jalvelix.My.Settings.DBConnStr = Server & ";database=" & db
                Jalvelix.My.Settings.Prg_Database = db
                Jalvelix.Variables.AppStartup = dir
                Dim boxes = OnUi(Sub() Jalvelix.Funkcionet_Perbashketa.lexodb())
                boxes.RemoveAll(Function(b) b.Contains("Win32Exception") AndAlso b.Contains("krijo_Proceduren_SaldoKonto_sub"))
                Assert.True(boxes.Count = 0, String.Join(vbLf, boxes))
                Assert.Equal("", Jalvelix.My.Settings.Firma_email)
                Assert.Equal(4.5, Jalvelix.My.Settings.Prg_Print_Memo_Fakt_Cm)
            Finally
                Exec(admin, "DROP DATABASE `" & db & "`")
                If Directory.Exists(dir) Then Directory.Delete(dir, True)
            End Try
        End Using
    End Sub

End Class
