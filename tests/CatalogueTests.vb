Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient
Imports Xunit

' Catalogues, orders, production and cooperants: the program's own forms (Jalvelix.exe, which the test project
' references; their members are Friend, so they are reached by reflection) against a database of their own with
' the shipped schema (Jalvelix/db/company.sql), on the MariaDB that build.sh starts. Each window runs on a
' thread of its own; the message boxes it shows are read and closed.
Public Class CatalogueTests
    Implements IDisposable

    Private Const Server As String = "server=127.0.0.1;Port=3306;User Id=appuser;password=jalvelix;respect binary flags=false;Persist Security Info=True;SslMode=none;Connection Timeout=5"
    Private Const Any As BindingFlags = BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic

    Private Shared ReadOnly Root As String = FindRoot()
    Private Shared ReadOnly Program As Assembly = Assembly.Load("Jalvelix")

    ' The program registers MySql.Data for the report data sources in its app.config, which this test run does not
    ' read; the same entry goes into the provider table that Mono's DbProviderFactories keeps.
    Shared Sub New()
        Dim table = TryCast(GetType(Common.DbProviderFactories).GetMethod("GetProviderTable", Any).Invoke(Nothing, Nothing), DataTable)
        If table IsNot Nothing AndAlso table.Select("InvariantName = 'MySql.Data.MySqlClient'").Length = 0 Then
            table.Rows.Add("MySQL Data Provider", ".Net Framework Data Provider for MySQL", "MySql.Data.MySqlClient", GetType(MySqlClientFactory).AssemblyQualifiedName)
        End If
    End Sub

    ' The tables of this area that the program creates itself at login (Mod_Ndrime_Ne_Baze), as it creates them.
    Private Const CodeTables As String =
        "CREATE TABLE `mat_normativ` ( `normativ_ID` int(11) NOT NULL AUTO_INCREMENT, `normativ_nrintern` varchar(6) DEFAULT '', `normativ_barcode` varchar(15) DEFAULT '', `normativ_nabcena` varchar(1) DEFAULT '', `normativ_rbr` int(11) DEFAULT '0', `normativ_sifra` varchar(6) DEFAULT '', `normativ_naziv` varchar(150) DEFAULT '', `normativ_edmera` varchar(10) DEFAULT '', `normativ_kolicina` double DEFAULT '0', `normativ_Kalo` double DEFAULT '0',  `normativ_fid` varchar(50) DEFAULT '', `normativ_IntMagacin` int(11) DEFAULT '0', `normativ_OrgEd` varchar(6) DEFAULT '', `normativ_cena` double DEFAULT '0', PRIMARY KEY (`normativ_ID`)  ) ENGINE=InnoDB DEFAULT CHARSET=utf8;" &
        "CREATE TABLE `kat_vaga` (`Vaga_ID` int(11) NOT NULL AUTO_INCREMENT,`Vaga_IP_Address` varchar(255) DEFAULT NULL,`Vaga_Pershkrim` varchar(255) DEFAULT NULL,PRIMARY KEY (`Vaga_ID`)) ENGINE=InnoDB DEFAULT CHARSET=utf8;" &
        "CREATE TABLE `kat_proiz` ( `Proiz_ID` int(11) NOT NULL AUTO_INCREMENT,  `Proiz_Emri` varchar(255) DEFAULT '',  `Proiz_Persh` varchar(255) DEFAULT '',  PRIMARY KEY (`Proiz_ID`)) ENGINE=InnoDB DEFAULT CHARSET=utf8;" &
        "CREATE TABLE `kat_boja` (  `Kon_Boja_ID` varchar(2) NOT NULL,  `Kon_Boja_Ime` varchar(250) DEFAULT '',  PRIMARY KEY (`Kon_Boja_ID`)) ENGINE=InnoDB DEFAULT CHARSET=utf8;" &
        "CREATE TABLE `llojdokumenti` (`Dok_Sifra` varchar(6) NOT NULL DEFAULT '',`Dok_Emri` varchar(50) DEFAULT '',`Dok_Pershkrim` varchar(150) DEFAULT '',`Dok_Delete` tinyint(4) DEFAULT '0',  PRIMARY KEY (`Dok_Sifra`) USING BTREE  ) ENGINE=InnoDB DEFAULT CHARSET=utf8 ROW_FORMAT=DYNAMIC;" &
        "CREATE TABLE `klient_sub`(`KlientSub_ID` int(11) NOT NULL AUTO_INCREMENT,`KlientSub_Emri` varchar(100) DEFAULT '',`KlientSub_Vendi` varchar(50) DEFAULT '',`KlientSub_Rruga` varchar(50) DEFAULT '',`KlientSub_Tel` varchar(100) DEFAULT '',`KlientSub_PersonKontakt` varchar(50) DEFAULT '',`KlientSub_PersonKontaktTel` varchar(100) DEFAULT '',`KlientSub_Pershkrim` varchar(200) DEFAULT '',`KlientSub_Email` varchar(100) DEFAULT '',PRIMARY KEY (`KlientSub_ID`)) ENGINE=InnoDB AUTO_INCREMENT=1 DEFAULT CHARSET=utf8;" &
        "CREATE TABLE `klient_art` (`Klient_Art_ID` int(11) NOT NULL AUTO_INCREMENT,`Klient_Art_Klient_ID` int(11) DEFAULT NULL,`Klient_Art_ID_Konto` varchar(6) DEFAULT '',`Klient_Art_Emri` varchar(100) DEFAULT '',`Klient_Art_Sasia` double DEFAULT '0', `Klient_Art_Cmimi` double DEFAULT '0', `Klinet_Art_DDV` double DEFAULT '0', `Klient_Art_Shuma` double DEFAULT '0', PRIMARY KEY (`Klient_Art_ID`) ) ENGINE=InnoDB DEFAULT CHARSET=utf8;" &
        "ALTER TABLE `klient_art` ADD `Klient_Art_Opis` varchar(251) DEFAULT '';" &
        "CREATE TABLE `klient_clubid_grup` (  `Klient_ClubID_Grup_ID` int(11) NOT NULL AUTO_INCREMENT,  `Klient_ClubID_Grup_Klient_ID` int(11) DEFAULT '0',  `Klient_ClubID_Grup_Konto` varchar(6) DEFAULT '',  `Klient_ClubID_Grup_Grup_ID` int(11) DEFAULT '0',  `Klient_ClubID_Grup_Kampanja` int(11) DEFAULT '0',  `Klient_ClubID_Grup_Posto` double DEFAULT '0',  PRIMARY KEY (`Klient_ClubID_Grup_ID`)) ENGINE=InnoDB DEFAULT CHARSET=utf8;"

    ''' <summary>A company database of its own with the schema; the program's settings point at it.</summary>
    Private Shared Function NewDatabase() As String
        Dim db = "cat_" & Guid.NewGuid().ToString("N").Substring(0, 12)
        Using admin As New MySqlConnection(Server)
            admin.Open()
            Call New MySqlCommand("CREATE DATABASE `" & db & "` CHARACTER SET utf8", admin).ExecuteNonQuery()
        End Using
        Dim conn = Server & ";database=" & db
        Using c As New MySqlConnection(conn)
            c.Open()
            Call New MySqlScript(c, File.ReadAllText(Path.Combine(Root, "Jalvelix", "db", "company.sql")) & CodeTables).Execute()
        End Using
        Settings()("DBConnStr") = conn
        Return conn
    End Function

    Private Shared Function Settings() As Configuration.ApplicationSettingsBase
        Return CType(Program.GetType("Jalvelix.My.MySettings").GetProperty("Default", Any).GetValue(Nothing), Configuration.ApplicationSettingsBase)
    End Function

    ' The program's own connection setting, given back after each test for the tests of the other areas.
    Private ReadOnly ConnBefore As Object = Settings()("DBConnStr")

    Public Sub Dispose() Implements IDisposable.Dispose
        Settings()("DBConnStr") = ConnBefore
    End Sub

    Private Shared Sub Exec(conn As String, sql As String)
        Using c As New MySqlConnection(conn)
            c.Open()
            Call New MySqlCommand(sql, c).ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function Scalar(conn As String, sql As String) As Object
        Using c As New MySqlConnection(conn)
            c.Open()
            Return New MySqlCommand(sql, c).ExecuteScalar()
        End Using
    End Function

    Private Shared Function Make(name As String) As Form
        Return CType(Activator.CreateInstance(Program.GetType("Jalvelix." & name)), Form)
    End Function

    Private Shared Function GetM(o As Object, name As String) As Object
        Dim p = o.GetType().GetProperty(name, Any)
        If p IsNot Nothing Then Return p.GetValue(o)
        Return o.GetType().GetField(name, Any).GetValue(o)
    End Function

    Private Shared Sub SetM(o As Object, name As String, value As Object)
        Dim p = o.GetType().GetProperty(name, Any)
        If p IsNot Nothing Then p.SetValue(o, value) Else o.GetType().GetField(name, Any).SetValue(o, value)
    End Sub

    Private Shared Function CallM(o As Object, name As String, ParamArray args As Object()) As Object
        Return o.GetType().GetMethod(name, Any).Invoke(o, args)
    End Function

    Private Shared Function ModuleField(name As String) As Object
        Return Program.GetType("Jalvelix.Mod_Kat_Vrednosti").GetField(name, Any).GetValue(Nothing)
    End Function

    ''' <summary>
    ''' Runs the steps on a window thread; every message box shown meanwhile is closed and its texts are kept in
    ''' <paramref name="boxes"/>. An error box that nobody expects fails the test instead of hanging it.
    ''' </summary>
    Private Shared Sub OnUi(steps As Action, boxes As List(Of String), Optional culture As String = Nothing, Optional dialogs As Dictionary(Of String, Action(Of Form)) = Nothing)
        Dim failure As Exception = Nothing
        Dim handed As New HashSet(Of Form)
        Dim ui As New Thread(
            Sub()
                Dim watch As New System.Windows.Forms.Timer With {.Interval = 100}
                AddHandler watch.Tick,
                    Sub()
                        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                            If f.GetType().FullName.Contains("MessageBox") Then
                                Dim texts = f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).
                                    Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) CStr(x.GetValue(f)))
                                SyncLock boxes
                                    boxes.Add(f.Text & " | " & String.Join(" | ", texts))
                                End SyncLock
                                f.Close()
                            ElseIf dialogs IsNot Nothing AndAlso dialogs.ContainsKey(f.GetType().Name) AndAlso f.Visible AndAlso handed.Add(f) Then
                                ' a window the program shows as a dialog is read and closed by the test's step for it
                                Try
                                    dialogs(f.GetType().Name)(f)
                                Catch ex As Exception
                                    failure = ex
                                End Try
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
                    ' Every window of this thread goes before the thread ends: Mono keeps one window list for all threads.
                    ' The dialogs read here are closed but not disposed (ShowDialog leaves that to its caller); left to
                    ' the finalizer, they lay out their disposed owners and Mono's GDI+ ends the run.
                    For Each f In handed
                        f.Dispose()
                    Next
                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                        f.Close()
                        f.Dispose()
                    Next
                End Try
            End Sub)
        ' The program was written for Macedonian regional settings: some forms read back dates as dd.MM.yyyy text.
        If culture IsNot Nothing Then ui.CurrentCulture = New Globalization.CultureInfo(culture)
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        Assert.True(ui.Join(TimeSpan.FromSeconds(90)), "the window did not finish")
        If failure IsNot Nothing Then Throw New Exception("on the window thread", failure)
    End Sub

    ''' <summary>The rows that the print window's report read from its query.</summary>
    Private Shared Function Printed(f As Form) As DataTable
        Dim viewer = CType(GetM(f, "ReportViewer1"), Control)
        Dim t = CType(GetM(viewer, "Rows"), DataTable)
        Assert.True(t IsNot Nothing, String.Join(" ", viewer.Controls.Cast(Of Control).Select(Function(c) c.Text)))
        Return t.Copy()
    End Function

    ''' <summary>The rows that a sub-report of the printed report reads from its data source.</summary>
    Private Shared Function SubPrinted(f As Form, report As String, source As String) As DataTable
        Dim document = GetM(GetM(GetM(f, "ReportViewer1"), "ReportSource"), "ReportDocument")
        Return CType(CallM(GetM(GetM(document, report), source), "GetData"), DataTable)
    End Function

    ''' <summary>
    ''' The company logo that the prints read as AppStartup & "\" & Firma_Emri & ".jpg"; Mono's GDI+ takes that name as
    ''' it is written, so the picture is put there under that literal name.
    ''' </summary>
    Private Shared Sub Logo()
        Dim folder = Path.Combine(Path.GetTempPath(), "cat-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        Directory.CreateDirectory(folder)
        Program.GetType("Jalvelix.Variables").GetField("AppStartup", Any).SetValue(Nothing, folder)
        Settings()("Firma_Emri") = "Demo"
        Using bmp As New Drawing.Bitmap(10, 10)
            bmp.Save(Path.Combine(folder, "Demo.jpg"), Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        Process.Start("cp", "'" & Path.Combine(folder, "Demo.jpg") & "' '" & folder & "\Demo.jpg'").WaitForExit()
    End Sub

    ''' <summary>A new row of a list kept in a grid, as the user adds it: the list's Нов button, then its cells typed.</summary>
    Private Shared Sub NewRow(f As Form, ParamArray cells As String())
        CType(f.Controls.Find("btn_Nov", True)(0), Button).PerformClick()
        TypeCells(CType(GetM(f, "DG"), DataGridView), cells)
    End Sub

    Private Shared Function Table(f As Form, grid As String) As DataTable
        Return CType(CType(GetM(f, grid), DataGridView).DataSource, DataTable)
    End Function

    ''' <summary>
    ''' Runs the opener on the window thread; when it shows the window named <paramref name="dialog"/> (as a dialog),
    ''' the steps run on that window, with the message boxes they raise read and closed, and the window is closed after
    ''' them.
    ''' </summary>
    Private Shared Sub RunOnDialog(opener As Action, dialog As String, steps As Action(Of Form))
        Dim shown As Form = Nothing
        Dim ran = False
        Dim failure As Exception = Nothing
        Dim wait As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler wait.Tick,
            Sub()
                shown = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.GetType().Name = dialog AndAlso x.Visible)
                If shown Is Nothing Then Return
                wait.Stop()
                Try
                    steps(shown)
                    ran = True
                Catch ex As Exception
                    failure = ex
                End Try
                shown.Close()
            End Sub
        wait.Start()
        opener()
        wait.Stop()
        wait.Dispose()
        ' closed by ShowDialog's end but not disposed: it goes while its owner is still there
        shown?.Dispose()
        If failure IsNot Nothing Then Throw New Exception("in " & dialog, failure)
        Assert.True(ran, dialog & " did not open")
    End Sub

    ''' <summary>The same on a window thread of its own (<see cref="OnUi"/>).</summary>
    Private Shared Sub OnDialog(opener As Action, dialog As String, steps As Action(Of Form), boxes As List(Of String), Optional dialogs As Dictionary(Of String, Action(Of Form)) = Nothing)
        OnUi(Sub() RunOnDialog(opener, dialog, steps), boxes, "mk-MK", dialogs)
    End Sub

    ''' <summary>
    ''' Opens the cooperant purchases as the program does: the main window's cooperants button (RadButtonElement105)
    ''' opens the cooperants' list (Mat_Kat_KooperantKat), whose Откуп opens Kooperant_main as a dialog.
    ''' </summary>
    Private Shared Sub OnPurchases(steps As Action(Of Form), boxes As List(Of String), Optional dialogs As Dictionary(Of String, Action(Of Form)) = Nothing)
        OnDialog(Sub()
                     Dim list = Make("Mat_Kat_KooperantKat")
                     list.Show()
                     CType(GetM(list, "btn_Otkup"), Button).PerformClick()
                 End Sub, "Kooperant_main", steps, boxes, dialogs)
    End Sub

    ''' <summary>A database with a unit, milk (000031) and the cooperants 7 and 8.</summary>
    Private Shared Function Cooperants() As String
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, 'ДДВ 5', 5); INSERT INTO njesia_pune (NjesiaPune_Konto, NjesiaPune_Emri) VALUES ('310010', 'Откуп');" &
                   "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Tatim_ID) VALUES ('31', '000031', 'Млеко', 'лит', 1);" &
                   "INSERT INTO kat_koop (Klient_ID, Klient_Emri, Klient_Mbiemri, Klient_Vendi, Klient_delete) VALUES (7, 'Петре', 'Петров', 'Велес', 0), (8, 'Јана', 'Јанева', 'Велес', 0)")
        Return conn
    End Function

    ''' <summary>Kooperant_main: unit 310010, March 2024, article 000031 (milk), cooperant 7.</summary>
    Private Shared Sub ChooseMonth(f As Form)
        SetM(GetM(f, "cmb_ProdMesto"), "Value", "310010")
        SetM(GetM(f, "c_viti"), "Value", 2024)
        SetM(GetM(f, "c_muaji"), "Value", 3)
        SetM(GetM(f, "c_art"), "Value", "000031")
        CType(GetM(f, "t_id_kooperant"), Control).Text = "7"
    End Sub

    ' Article groups (RB4). Two groups are saved and read back; one without a name is refused with the message.
    <Fact>
    Public Sub Article_groups_are_saved_and_a_nameless_one_is_refused()
        Dim conn = NewDatabase()
        Dim boxes As New List(Of String)
        OnUi(Sub()
                 Dim f = Make("Mat_Kat_ArtGrupa")
                 f.Show()
                 NewRow(f, "ArtGrup_Emri=Пијалоци")
                 NewRow(f, "ArtGrup_Emri=Храна")
                 Assert.True(CBool(CallM(f, "Snimi")))
                 f.Close()
                 Dim g = Make("Mat_Kat_ArtGrupa")
                 g.Show()
                 Assert.Equal(2, Table(g, "DG").Rows.Count)
                 NewRow(g, "ArtGrup_Posto=5")
                 Assert.False(CBool(CallM(g, "Snimi")))
                 g.Close()
             End Sub, boxes)
        Assert.Equal(2L, CLng(Scalar(conn, "SELECT COUNT(*) FROM artgrup")))
        Assert.Equal("Храна", CStr(Scalar(conn, "SELECT ArtGrup_Emri FROM artgrup ORDER BY ArtGrup_ID DESC LIMIT 1")))
        Assert.Contains(boxes, Function(b) b.Contains("назив на групата"))
    End Sub

    ' The catalogues kept in a grid: VAT rates (RB75), colours (RB121), document kinds (RB8), sales reps
    ' (RB148), customer sub-accounts (RB106). Two rows entered are saved and read back as the program's lists read them
    ' (document kinds and sales reps not marked deleted); a row without its required field is refused with the message.
    <Theory>
    <InlineData("Mat_Kat_DDVTarifa", "Tatim_Emri|Tatim_Perqin", "ДДВ 18|18;ДДВ 5|5;|10", "назив на тарифата", "SELECT GROUP_CONCAT(CONCAT_WS('|', Tatim_Emri, Tatim_Perqin) ORDER BY Tatim_ID) FROM llojtatimesh")>
    <InlineData("Mat_Kat_Kon_Boja", "Kon_Boja_ID|Kon_Boja_Ime", "10|Бела;11|Зелена;|Сина", "шифра на бојата", "SELECT GROUP_CONCAT(CONCAT_WS('|', Kon_Boja_ID, Kon_Boja_Ime) ORDER BY Kon_Boja_ID) FROM kat_boja")>
    <InlineData("Mat_Kat_VidDok", "Dok_Sifra|Dok_Emri", "000150|Требување;000222|Нарачка;|Без шифра", "шифра на документот", "SELECT GROUP_CONCAT(CONCAT_WS('|', Dok_Sifra, Dok_Emri) ORDER BY Dok_Sifra) FROM llojdokumenti WHERE Dok_Delete = 0")>
    <InlineData("Mat_Kat_Komercialist", "Komerc_Emri|Komerc_Mbiemri", "Марко|Марков;Ана|Анева;|Без име", "име на комерцијалистот", "SELECT GROUP_CONCAT(CONCAT_WS('|', Komerc_Emri, Komerc_Mbiemri) ORDER BY Komerc_ID) FROM komerc WHERE Komerc_delete = 0")>
    <InlineData("Mat_Kat_KupuvacSub", "KlientSub_Emri|KlientSub_Vendi", "Објект Центар|Скопје;Објект Аеродром|Скопје;|Битола", "напишете назив.", "SELECT GROUP_CONCAT(CONCAT_WS('|', KlientSub_Emri, KlientSub_Vendi) ORDER BY KlientSub_ID) FROM klient_sub")>
    Public Sub A_grid_catalogue_saves_its_rows_and_refuses_one_without_its_required_field(form As String, columns As String, rows As String, message As String, check As String)
        Dim conn = NewDatabase()
        Dim boxes As New List(Of String)
        Dim reread As Integer
        Dim entered = rows.Split(";"c)
        OnUi(Sub()
                 Dim f = Make(form)
                 f.Show()
                 For Each line In entered
                     Dim values = line.Split("|"c)
                     NewRow(f, columns.Split("|"c).Zip(values, Function(c, v) c & "=" & v).ToArray())
                     Assert.Equal(values(0) <> "", CBool(CallM(f, "Snimi")))
                 Next
                 f.Close()
                 Dim g = Make(form)
                 g.Show()
                 reread = Table(g, "DG").Rows.Count
             End Sub, boxes)
        Assert.Equal(2, reread)
        Assert.Equal(entered(0) & "," & entered(1), CStr(Scalar(conn, check)))
        Assert.Single(boxes.Where(Function(b) b.Contains(message)))
    End Sub

    ' Organisational units (RB80). Two units are entered on their card, the list shows them and each is an
    ' account, where the documents look a unit up; a code that is taken already is refused with the message; Update
    ' changes the chosen unit.
    <Fact>
    Public Sub Org_units_are_entered_listed_and_a_taken_code_is_refused()
        Dim conn = NewDatabase()
        Dim before = CInt(Scalar(conn, "SELECT COUNT(*) FROM njesia_pune"))
        Dim boxes As New List(Of String)
        OnUi(Sub()
                 For Each u In {({"310010", "Магацин"}), ({"310020", "Продавница"}), ({"310010", "Друг"})}
                     Dim card = Make("Mat_Kat_OrgEdinica_Par")
                     SetM(card, "Lloj_Forme", "Insert")
                     card.Show()
                     CType(GetM(card, "t_id"), Control).Text = u(0)
                     CType(GetM(card, "t_emri"), Control).Text = u(1)
                     CType(GetM(card, "BTN_PRODOLZI"), Button).PerformClick()
                     card.Close()
                 Next
                 Dim upd = Make("Mat_Kat_OrgEdinica_Par")
                 SetM(upd, "Lloj_Forme", "Update")
                 SetM(upd, "Par_ID", "310020")
                 upd.Show()
                 Assert.Equal("Продавница", CType(GetM(upd, "t_emri"), Control).Text)
                 CType(GetM(upd, "t_emri"), Control).Text = "Продавница 2"
                 CType(GetM(upd, "BTN_PRODOLZI"), Button).PerformClick()
                 Dim list = Make("Mat_Kat_OrgEdinica")
                 list.Show()
                 Assert.Equal(before + 2, Table(list, "DG").Rows.Count)
                 list.Close()
             End Sub, boxes)
        Assert.Equal("Магацин", CStr(Scalar(conn, "SELECT NjesiaPune_Emri FROM njesia_pune WHERE NjesiaPune_Konto = '310010'")))
        Assert.Equal("Продавница 2", CStr(Scalar(conn, "SELECT NjesiaPune_Emri FROM njesia_pune WHERE NjesiaPune_Konto = '310020'")))
        Assert.Equal("Магацин", CStr(Scalar(conn, "SELECT Anal_Emri FROM konplan_anal WHERE Anal_konto = '310010'")))
        Assert.Single(boxes.Where(Function(b) b.Contains("Проверете ги полињата")))
    End Sub

    ' Cooperant deductions (RB105 -> Mat_Kat_KooperantKat, Откуп -> Kooperant_main, b_odbitoci ->
    ' Kooperant_kompenzacii): the chosen cooperant's deductions for the month and article are saved with the cooperant,
    ' year, month and article, one without a reason is refused with the message, and the month shows their total.
    <Fact>
    Public Sub Cooperant_deductions_are_saved_for_the_month_and_a_reasonless_one_is_refused()
        Dim conn = Cooperants()
        Exec(conn, "INSERT INTO mat_koop (Koop_Koop_ID, Koop_OrgEd, Koop_Godina, Koop_Mesec, Koop_Artikal, Koop_d1, Koop_VkupnoLitri, Koop_Cena) VALUES (7, '310010', 2024, 3, '000031', 22, 22, 30)")
        Dim boxes As New List(Of String)
        Dim total As Object = Nothing
        OnPurchases(Sub(f)
                        ChooseMonth(f)
                        RunOnDialog(Sub() CType(GetM(f, "b_odbitoci"), Button).PerformClick(), "Kooperant_kompenzacii",
                                    Sub(k)
                                        Dim dt = Table(k, "DG")
                                        Dim r1 = dt.NewRow() : r1("Kompenzim_Shkaku") = "Превоз" : r1("Kompenzim_Vlera") = 150 : dt.Rows.Add(r1)
                                        Dim r2 = dt.NewRow() : r2("Kompenzim_Shkaku") = "Аванс" : r2("Kompenzim_Vlera") = 1000 : dt.Rows.Add(r2)
                                        Assert.True(CBool(CallM(k, "Snimi")))
                                        Dim r3 = Table(k, "DG").NewRow() : r3("Kompenzim_Vlera") = 10 : Table(k, "DG").Rows.Add(r3)
                                        Assert.False(CBool(CallM(k, "Snimi")))
                                    End Sub)
                        total = GetM(GetM(f, "t_v_kompenzim"), "Value")
                    End Sub, boxes)
        Assert.Equal(1150.0, CDbl(Scalar(conn, "SELECT SUM(Kompenzim_Vlera) FROM kat_kompenzim WHERE Kompenzim_KlientID = 7 AND Kompenzim_Viti = 2024 AND Kompenzim_Muaji = 3 AND Kompenzim_Art = '000031'")))
        Assert.Equal(2L, CLng(Scalar(conn, "SELECT COUNT(*) FROM kat_kompenzim")))
        Assert.Equal(1150.0, CDbl(total))
        Assert.Contains(boxes, Function(b) b.Contains("образложение и износ"))
    End Sub

    ' Cooperants (Kooperant_main, b_shto_ndales -> Kooperant_Shto_shpenzime_all): one charge is booked as a deduction
    ' for every cooperant listed, once its reason and an amount above 0 are given.
    <Fact>
    Public Sub A_charge_for_all_cooperants_is_booked_for_each_only_when_valid()
        Dim conn = Cooperants()
        Dim boxes As New List(Of String)
        OnPurchases(Sub(f)
                        ChooseMonth(f)
                        RunOnDialog(Sub() CType(GetM(f, "b_shto_ndales"), Button).PerformClick(), "Kooperant_Shto_shpenzime_all",
                                    Sub(d)
                                        CType(GetM(d, "t_Obrazlozenie"), Control).Text = "Анализа"
                                        CType(GetM(d, "t_Iznos"), Control).Text = "-5"
                                        CType(GetM(d, "BTN_PRODOLZI"), Button).PerformClick()
                                        CType(GetM(d, "t_Iznos"), Control).Text = "40"
                                        CType(GetM(d, "BTN_PRODOLZI"), Button).PerformClick()
                                    End Sub)
                    End Sub, boxes)
        Assert.Equal("7|40|Анализа,8|40|Анализа", CStr(Scalar(conn, "SELECT GROUP_CONCAT(CONCAT_WS('|', Kompenzim_KlientID, Kompenzim_Vlera, Kompenzim_Shkaku) ORDER BY Kompenzim_KlientID) FROM kat_kompenzim WHERE Kompenzim_Viti = 2024 AND Kompenzim_Muaji = 3 AND Kompenzim_Art = '000031'")))
        Assert.Single(boxes.Where(Function(b) b.Contains("Проверете ги полињата")))
    End Sub

    ' Normatives (Mat_Kat_Art_NewPar, btn_normativ): the components typed by code are saved under the product's code,
    ' with their catalogue price and the user's org unit that production takes them from, and the cost of one unit,
    ' quantity times purchase price summed, is handed back; a quantity changed in the grid is what is saved; a component
    ' without a quantity is refused.
    <Fact>
    Public Sub A_normative_is_saved_and_hands_back_its_cost()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Cmimi_Furnizues, Art_Tatim_ID) VALUES ('1', '000011', 'Брашно', 'кг', 10, 1), ('2', '000012', 'Квасец', 'кг', 2.5, 1)")
        Dim boxes As New List(Of String)
        Dim cost As Double
        OnUi(Sub()
                 Dim f = Make("Mat_Kat_Art_Normativ")
                 SetM(f, "Art_Sifra", "000099")
                 SetM(f, "Art_Naziv", "Леб")
                 f.Show()
                 NewRow(f, "normativ_sifra=000011", "normativ_kolicina=2")
                 NewRow(f, "normativ_sifra=000012", "normativ_kolicina=3")
                 Assert.True(CBool(CallM(f, "Snimi")))
                 cost = CDbl(ModuleField("_Iznos"))
                 Dim g = Make("Mat_Kat_Art_Normativ")
                 SetM(g, "Art_Sifra", "000099")
                 g.Show()
                 Dim dg = CType(GetM(g, "DG"), DataGridView)
                 dg.CurrentCell = dg.Rows(0).Cells("normativ_kolicina")
                 TypeCells(dg, "normativ_kolicina=4")
                 dg.CurrentCell = dg.Rows(0).Cells("normativ_Kalo")
                 Assert.True(CBool(CallM(g, "Snimi")))
                 NewRow(g, "normativ_sifra=000011", "normativ_kolicina=0")
                 Assert.False(CBool(CallM(g, "Snimi")))
             End Sub, boxes)
        Assert.Equal(27.5, cost)
        Assert.Equal("1|000011|Брашно|4|10|663000,2|000012|Квасец|3|2.5|663000", CStr(Scalar(conn, "SELECT GROUP_CONCAT(CONCAT_WS('|', normativ_rbr, normativ_sifra, normativ_naziv, normativ_kolicina, normativ_cena, normativ_OrgEd) ORDER BY normativ_rbr) FROM mat_normativ WHERE normativ_nrintern = '000099'")))
        Assert.Contains(boxes, Function(b) b.Contains("количина на секоја ставка"))
    End Sub

    ' Requisitions (Mat_Trebuvanje_Stavki, Btn_Print): the print lists the lines of the requisition and customer asked for.
    <Fact>
    Public Sub The_requisition_print_lists_its_lines()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO mat_stavki_out (Mat_Stavki_Out_FID, Mat_Stavki_Out_Kupuvac, Mat_Stavki_Out_TipDok, Mat_Stavki_Out_Rbr, Mat_Stavki_Out_Naziv, Mat_Stavki_Out_Kolicina) VALUES " &
                   "('20240301100000', '12', '000150', 1, 'Брашно', 5), ('20240301100000', '12', '000150', 2, 'Квасец', 1), ('20240302100000', '12', '000150', 1, 'Шеќер', 3)")
        Dim rows As DataTable = Nothing
        OnUi(Sub()
                 Dim f = Make("Mat_Trebuvanje_Print_Stavki")
                 SetM(f, "Par_OldFID", "20240301100000")
                 SetM(f, "Par_Kupuvac", "12")
                 f.Show()
                 Dim viewer = CType(GetM(f, "ReportViewer1"), Control)
                 rows = CType(GetM(viewer, "Rows"), DataTable)
                 Assert.True(rows IsNot Nothing, viewer.Controls.Cast(Of Control).Select(Function(c) c.Text).FirstOrDefault(Function(t) t <> ""))
                 f.Close()
             End Sub, New List(Of String))
        Assert.Equal({"Брашно", "Квасец"}, rows.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Mat_Stavki_Out_Naziv"))).ToArray())
    End Sub

    ' Scales (Mat_Kat_art, Вага): two scales added with Нов are saved, the scale articles go to the chosen scale by
    ' position; a scale without an address is refused with the message.
    <Fact>
    Public Sub Scale_articles_are_sent_to_the_chosen_scale()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Cmimi_Pakic_DDV, Art_Vaga, Art_Rest_Poz, Art_Tatim_ID) VALUES ('1', '000021', 'Сирење', 350, 1, 2, 1), ('2', '000022', 'Кашкавал', 620.5, 1, 1, 1), ('3', '000023', 'Сок', 80, 0, 0, 1)")
        Dim dir = Path.Combine(Path.GetTempPath(), "vaga-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Dim startup = Program.GetType("Jalvelix.Variables").GetField("AppStartup", Any)
        Dim oldStartup = startup.GetValue(Nothing)
        startup.SetValue(Nothing, dir)
        Dim boxes As New List(Of String)
        Dim sent, refused As Boolean
        Try
            OnUi(Sub()
                     Dim f = Make("Mat_Kat_Vaga")
                     f.Show()
                     NewRow(f, "Vaga_IP_Address=127.0.0.1", "Vaga_Pershkrim=Вага 1")
                     NewRow(f, "Vaga_IP_Address=", "Vaga_Pershkrim=Вага без адреса")
                     CType(GetM(f, "btn_Snimi"), Button).PerformClick()
                     Dim dg = CType(GetM(f, "DG"), DataGridView)
                     dg.CurrentCell = dg.Item(1, 0)
                     sent = CBool(CallM(f, "Isprati"))
                     dg.CurrentCell = dg.Item(1, 1)
                     refused = Not CBool(CallM(f, "Isprati"))
                     f.Close()
                 End Sub, boxes)
        Finally
            startup.SetValue(Nothing, oldStartup)
        End Try
        Assert.True(sent)
        Assert.True(refused)
        Dim id = CStr(Scalar(conn, "SELECT Vaga_ID FROM kat_vaga WHERE Vaga_IP_Address = '127.0.0.1'"))
        Assert.Equal({"1;000022;Кашкавал;620.50", "2;000021;Сирење;350.00"}, File.ReadAllLines(Path.Combine(dir, "vaga_" & id & ".plu")))
        Assert.Contains(boxes, Function(b) b.Contains("нема IP адреса"))
    End Sub

    ' A new article on its card (Mat_Kat_art, Нов -> Mat_Kat_Art_NewPar "Insert") is saved with its code, name,
    ' unit and VAT rate; a card without a barcode, or with an internal code already taken, is refused with a message.
    <Fact>
    Public Sub A_new_article_is_saved_and_one_without_barcode_is_refused()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO kat_proiz (Proiz_Emri) VALUES ('Сопствен'); INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, 'ДДВ 18', 18), (2, 'ДДВ 5', 5)")
        Dim boxes As New List(Of String)
        OnUi(Sub()
                 For Each a In {({"5310001", "000001", "Леб"}), ({"5310002", "000002", "Кифла"}), ({"", "000003", "Бурек"}), ({"5310004", "000001", "Погача"})}
                     Dim f = Make("Mat_Kat_Art_NewPar")
                     SetM(f, "Lloj_Forme", "Insert")
                     SetM(f, "Art_ID", "")
                     f.Show()
                     CType(GetM(f, "txt_Bkode"), Control).Text = a(0)
                     CType(GetM(f, "txt_Sifra"), Control).Text = a(1)
                     CType(GetM(f, "txt_naziv"), Control).Text = a(2)
                     CType(GetM(f, "txt_EdMera"), Control).Text = "парче"
                     CType(GetM(f, "BTN_PRODOLZI"), Button).PerformClick()
                     f.Close()
                 Next
             End Sub, boxes)
        Assert.Equal("5310001|000001|Леб|парче|1,5310002|000002|Кифла|парче|1", CStr(Scalar(conn, "SELECT GROUP_CONCAT(CONCAT_WS('|', Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Tatim_ID) ORDER BY Art_NrIntern) FROM art")))
        Assert.Single(boxes.Where(Function(b) b.Contains("Проверете ги полињата")))
        Assert.Single(boxes.Where(Function(b) b.Contains("шифра веќе постои")))
    End Sub

    ' The pictures of a new article (its picture and a small one) are stored as the PNG they are, ending
    ' with its end chunk, without the unused bytes of the stream they were written to.
    <Fact>
    Public Sub A_new_article_stores_its_pictures_as_whole_PNGs()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO kat_proiz (Proiz_Emri) VALUES ('Сопствен'); INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, 'ДДВ 18', 18)")
        ' the card also writes its picture as a file under the program's folder: a folder of the test's own
        Dim startup = Program.GetType("Jalvelix.Variables").GetField("AppStartup", Any)
        Dim oldStartup = startup.GetValue(Nothing)
        startup.SetValue(Nothing, Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "art-" & Guid.NewGuid().ToString("N"))).FullName)
        Try
            OnUi(Sub()
                     Dim f = Make("Mat_Kat_Art_NewPar")
                     SetM(f, "Lloj_Forme", "Insert")
                     SetM(f, "Art_ID", "")
                     f.Show()
                     CType(GetM(f, "txt_Bkode"), Control).Text = "5310001"
                     CType(GetM(f, "txt_Sifra"), Control).Text = "000001"
                     CType(GetM(f, "txt_naziv"), Control).Text = "Леб"
                     CType(GetM(f, "txt_EdMera"), Control).Text = "парче"
                     CType(GetM(f, "Pic_Box"), PictureBox).Image = New Drawing.Bitmap(300, 200)
                     CType(GetM(f, "PictureBox3"), PictureBox).Image = New Drawing.Bitmap(100, 100)
                     CType(GetM(f, "BTN_PRODOLZI"), Button).PerformClick()
                 End Sub, New List(Of String))
        Finally
            startup.SetValue(Nothing, oldStartup)
        End Try
        For Each column In {"Art_Foto", "Art_DekFoto3"}
            Dim png = CType(Scalar(conn, "SELECT " & column & " FROM art WHERE Art_ID = '5310001'"), Byte())
            Assert.Equal("IEND", Text.Encoding.ASCII.GetString(png, png.Length - 8, 4))
        Next
    End Sub

    ' Articles, boutique edition (Mat_Kat_art, Измени -> Mat_Kat_Art_NewPar_Butik "Update"): an article without a picture
    ' path (NULL) is loaded whole and saved back with its description and weight. Under RES the same form's insert
    ' (incizo_ART) stores a new article with its purchase price in the Extra columns.
    <Fact>
    Public Sub A_boutique_article_without_a_picture_is_saved_back_and_one_inserted_under_RES_is_stored()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, 'ДДВ 18', 18); INSERT INTO artgrup (ArtGrup_ID, ArtGrup_Emri, ArtGrup_Od, ArtGrup_Do) VALUES (1, 'Кошули', 36, 40); INSERT INTO kat_boja VALUES ('05', 'Бела');" &
                   "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Tatim_ID, Art_Grup_ID, Art_Njesia, Art_Foto_ID, Art_Pershkrim, Art_BrutoTezina) VALUES ('1234510503801', '100000', 'Кошула', 1, 1, 'парче', NULL, 'Памук!@#$долги ракави', 0.3)")
        Dim edition = Settings()("Prg_llojProgrami")
        Settings()("Prg_llojProgrami") = "BUTIK"
        Dim boxes As New List(Of String)
        Try
            OnUi(Sub()
                     Dim f = Make("Mat_Kat_Art_NewPar_Butik")
                     SetM(f, "Lloj_Forme", "Update")
                     SetM(f, "Art_ID", "1234510503801")
                     f.Show()
                     CType(GetM(f, "BTN_PRODOLZI"), Button).PerformClick()
                     Settings()("Prg_llojProgrami") = "RES"
                     Dim n = Make("Mat_Kat_Art_NewPar_Butik")
                     SetM(n, "Lloj_Forme", "Insert")
                     SetM(n, "Art_ID", "")
                     n.Show()
                     CType(GetM(n, "txt_Sifra"), Control).Text = "100001"
                     CType(GetM(n, "txt_naziv"), Control).Text = "Блуза"
                     SetM(GetM(n, "txt_Tarifa"), "Value", 1)
                     SetM(GetM(n, "txt_nabCena"), "Value", 50)
                     CallM(n, "incizo_ART", 0, 0, CByte(0), "", "1234510503901")
                 End Sub, boxes)
        Finally
            Settings()("Prg_llojProgrami") = edition
        End Try
        Assert.Equal("Памук!@#$долги ракави|0.3", CStr(Scalar(conn, "SELECT CONCAT_WS('|', Art_Pershkrim, Art_BrutoTezina) FROM art WHERE Art_ID = '1234510503801'")))
        Assert.Equal("100001|Блуза|0|50", CStr(Scalar(conn, "SELECT CONCAT_WS('|', Art_NrIntern, Art_Emri, Art_Cmimi_Furnizues, Art_Cmimi_Extra) FROM art WHERE Art_ID = '1234510503901'")))
        Assert.Empty(boxes)
    End Sub

    ''' <summary>
    ''' An order's lines on MatEX_Poracka_Stavki, as they are typed: 10 of 000011 and 4 of 000012; then it is saved by
    ''' <paramref name="finish"/> (_Snimi, or a print, which saves first).
    ''' </summary>
    Private Shared Sub EnterOrder(f As Form, tipDok As String, Optional finish As String = "_Snimi")
        Dim dg = CType(GetM(f, "DG"), DataGridView)
        Dim r = 0
        For Each a In {({"000011", "10"}), ({"000012", "4"})}
            dg.Rows.Insert(r)
            dg.Item(0, r).Value = r + 1
            dg.Item(1, r).Value = a(0)
            dg.CurrentCell = dg.Item(1, r)
            CallM(f, "ArtID_Kerko", a(0), "S", "310010", tipDok)
            dg.Item(6, r).Value = CDbl(a(1))
            CallM(f, "Matematika_DDVMK_6", r)
            r += 1
        Next
        CallM(f, finish)
    End Sub

    ' The price list (RB74 -> Mat_Kat_art, Штампај -> MatEX_Prodazba_Print "Katalog_Artikli"): the articles the
    ' catalogue lists are printed with their prices; the list's toolbar is not covered by its grids.
    <Fact>
    Public Sub The_price_list_prints_the_listed_articles_with_their_prices()
        Dim conn = NewDatabase()
        Logo()
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, 'ДДВ 18', 18); INSERT INTO artgrup (ArtGrup_ID, ArtGrup_Emri) VALUES (1, 'Пекара');" &
                   "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, Art_Tatim_ID, Art_Grup_ID) VALUES ('5310001', '000001', 'Леб', 'парче', 25.42, 30, 1, 1), ('5310002', '000002', 'Кифла', 'парче', 12.71, 15, 1, 1)")
        Dim rows As DataTable = Nothing
        OnUi(Sub()
                 Dim f = Make("Mat_Kat_art")
                 f.Show()
                 ' the toolbar's buttons are on top, where a click reaches them
                 Dim bar = CType(GetM(f, "_Mat_Kat_art_Toolbars_Dock_Area_Top"), Control)
                 Dim first = bar.Controls(0)
                 Assert.Same(bar, f.GetChildAtPoint(New Drawing.Point(bar.Left + first.Left + first.Width \ 2, bar.Top + first.Top + first.Height \ 2)))
                 CallM(f, "_print")
             End Sub, New List(Of String), "mk-MK", New Dictionary(Of String, Action(Of Form)) From {{"MatEX_Prodazba_Print", Sub(p) rows = Printed(p)}})
        Assert.Equal({"000001|Леб|30", "000002|Кифла|15"}, rows.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("art_kat_print_art_nrintern")) & "|" & CStr(r("Art_Emri")) & "|" & CDbl(r("art_kat_print_art_ProcenaDDV"))).OrderBy(Function(x) x).ToArray())
    End Sub

    ' Barcodes (Mat_Kat_art, Bar Code -> Mat_Kat_Art_Barcode): articles are added by code or barcode, an unknown
    ' code is refused with the message, and each article prints as many labels as asked.
    <Fact>
    Public Sub Barcode_labels_are_printed_as_many_as_asked_and_an_unknown_code_is_refused()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, 'ДДВ 18', 18);" &
                   "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Cmimi_Pakic_DDV, Art_Tatim_ID) VALUES ('5310001', '000001', 'Леб', 'парче', 30, 1), ('5310002', '000002', 'Кифла', 'парче', 15, 1)")
        Dim boxes As New List(Of String)
        Dim labels As Integer
        OnUi(Sub()
                 Dim f = Make("Mat_Kat_Art_Barcode")
                 f.Show()
                 For Each code In {"000001", "5310002", "999999"}
                     CType(GetM(f, "t_Sifra"), Control).Text = code
                     CType(GetM(f, "btn_Dodaj"), Button).PerformClick()
                 Next
                 Table(f, "DG").Rows(0)("Art_Sasia") = 2
                 ' there is no printer here: the pages are drawn on a picture by the handler that prints them
                 Using bmp As New Drawing.Bitmap(400, 200), g = Drawing.Graphics.FromImage(bmp)
                     Dim page As New Drawing.Printing.PrintPageEventArgs(g, New Drawing.Rectangle(0, 0, 400, 200), New Drawing.Rectangle(0, 0, 400, 200), Nothing)
                     Do
                         CallM(f, "Print_Label_PrintPage", f, page)
                         labels += 1
                     Loop While page.HasMorePages AndAlso labels < 10
                 End Using
             End Sub, boxes)
        Assert.Equal(3, labels)
        Assert.Single(boxes.Where(Function(b) b.Contains("999999 не постои")))
    End Sub

    ' The articles' list (Mat_Kat_art): a model typed in the list's model column keeps the articles of that
    ' model; the down arrow moves an article down one place, and leaves the last article and the grid's new row below
    ' it where they are.
    <Fact>
    Public Sub The_article_list_is_searched_by_model_and_the_last_row_stays_last()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, 'ДДВ 18', 18); INSERT INTO artgrup (ArtGrup_ID, ArtGrup_Emri) VALUES (1, 'Обувки');" &
                   "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Model, Art_Rest_Poz, Art_Tatim_ID, Art_Grup_ID) VALUES ('5310001', '000001', 'Чевли', 'Зима', 0, 1, 1), ('5310002', '000002', 'Патики', 'Лето', 1, 1, 1)")
        Dim boxes As New List(Of String)
        Dim listed As String() = Nothing
        OnUi(Sub()
                 Dim f = Make("Mat_Kat_art")
                 f.Show()
                 Dim dg = CType(GetM(f, "DG"), DataGridView)
                 dg.CurrentCell = dg.Item(3, 0)
                 dg.Item(3, 0).Value = "Лето"
                 CallM(f, "DG_CellEndEdit", dg, New DataGridViewCellEventArgs(3, 0))
                 listed = dg.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(1).Value)).ToArray()
                 SetM(GetM(f, "cmb_Grupa"), "Value", 1)
                 CallM(f, "mbush_Fillim", "1", 0, Nothing)
                 For Each row In {0, 1, 2}
                     dg.CurrentCell = dg.Item(1, row)
                     CallM(f, "img_down_Click", f, EventArgs.Empty)
                 Next
                 f.Close()
             End Sub, boxes, "mk-MK")
        Assert.Equal({"000002"}, listed)
        Assert.Equal("000002|0,000001|1", CStr(Scalar(conn, "SELECT GROUP_CONCAT(CONCAT_WS('|', Art_NrIntern, Art_Rest_Poz) ORDER BY Art_Rest_Poz) FROM art")))
        Assert.Empty(boxes)
    End Sub

    ' The articles' list of one group (Mat_Kat_art): group 1 lists its own articles and not those of group 10, in the
    ' list of articles without a normative and in the KON edition's list.
    <Fact>
    Public Sub The_article_list_of_a_group_leaves_out_groups_whose_number_begins_alike()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, 'ДДВ 18', 18); INSERT INTO artgrup (ArtGrup_ID, ArtGrup_Emri) VALUES (1, 'Обувки'), (10, 'Чанти');" &
                   "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Tatim_ID, Art_Grup_ID) VALUES ('5310001101001', '000001', 'Чевли', 1, 1), ('5310002101001', '000002', 'Чанта', 1, 10)")
        Dim withoutNorm As String() = Nothing, kon As String() = Nothing
        OnUi(Sub()
                 Dim f = Make("Mat_Kat_art")
                 f.Show()
                 SetM(GetM(f, "cmb_Grupa"), "Value", 1)
                 CallM(f, "mbush_Fillim_ProzivodBeznorm", "1", 0)
                 withoutNorm = CType(GetM(f, "DG"), DataGridView).Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(1).Value)).ToArray()
                 CallM(f, "mbush_Fillim_Kon_Komplet", "1")
                 kon = CType(GetM(f, "DG2"), DataGridView).Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(8).Value)).ToArray()
                 f.Close()
             End Sub, New List(Of String), "mk-MK")
        Assert.Equal({"000001"}, withoutNorm)
        Assert.Equal({"000001"}, kon)
    End Sub

    ' Deleting from the articles' list (Mat_Kat_art, Бриши): an article that no document uses goes; one that a
    ' receipt uses stays.
    <Fact>
    Public Sub An_unused_article_is_deleted_and_one_in_a_receipt_is_kept()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, 'ДДВ 18', 18); INSERT INTO artgrup (ArtGrup_ID, ArtGrup_Emri) VALUES (1, 'Пекара');" &
                   "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Tatim_ID, Art_Grup_ID) VALUES ('5310001', '000001', 'Леб', 1, 1), ('5310002', '000002', 'Кифла', 1, 1);" &
                   "INSERT INTO mat_stavki_in (Mat_ST_IN_TipDok, Mat_ST_IN_BrDok, Mat_ST_IN_Sifra, Mat_ST_IN_Kol) VALUES ('663001', 1, '000002', 5)")
        OnUi(Sub()
                 Dim f = Make("Mat_Kat_art")
                 f.Show()
                 Dim dg = CType(GetM(f, "DG"), DataGridView)
                 For Each code In {"000001", "000002"}
                     dg.CurrentCell = dg.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = code).Cells(1)
                     CallM(f, "_Brisi")
                 Next
                 f.Close()
             End Sub, New List(Of String), "mk-MK")
        Assert.Equal("000002", CStr(Scalar(conn, "SELECT GROUP_CONCAT(Art_NrIntern) FROM art")))
    End Sub

    ' The articles sent to the fiscal register (Mat_Kat_art, -> Fiscal, register type 7): each price goes with a
    ' decimal point and no thousands separator, whatever the regional settings, as the commas part the command's fields.
    <Fact>
    Public Sub Articles_go_to_the_fiscal_register_with_their_prices_in_its_format()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, 'ДДВ 18', 18); INSERT INTO artgrup (ArtGrup_ID, ArtGrup_Emri) VALUES (1, 'Техника');" &
                   "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, Art_Tatim_ID, Art_Grup_ID) VALUES ('5310001', '000001', 'Пегла', 1046.19, 1234.5, 1, 1)")
        Dim log = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "fiscal.log")
        File.Delete(log)
        Dim tip = Settings()("Fiskalna_tip")
        Settings()("Fiskalna_tip") = CByte(7)
        Try
            OnUi(Sub()
                     Dim f = Make("Mat_Kat_art")
                     f.Show()
                     CallM(f, "sendtoFiscal")
                     f.Close()
                 End Sub, New List(Of String), "mk-MK")
        Finally
            Settings()("Fiskalna_tip") = tip
        End Try
        Dim lg = File.ReadAllText(log)
        Assert.Contains("000000001,1,1234.50,10000,Пегла", lg)
        Assert.Contains("data=C000000001,1234.50" & Environment.NewLine, lg)
    End Sub

    ' An order from a customer (MatEX_Naracka, Нов -> MatEX_Poracka_Stavki, kind 000222) is saved line by line
    ' with quantity times price with VAT, and the orders' list shows it with its total.
    <Fact>
    Public Sub A_customer_order_is_saved_and_listed_with_its_total()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, 'ДДВ 18', 18); INSERT INTO njesia_pune (NjesiaPune_Konto, NjesiaPune_Emri) VALUES ('310010', 'Магацин');" &
                   "INSERT INTO klient (Klient_ID, Klient_Emri, Klient_KD, Klient_Konto, Klient_Konto_Sub) VALUES (5, 'Купувач АД', 'K', '120', '0005');" &
                   "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, Art_Tatim_ID) VALUES ('1', '000011', 'Брашно', 'кг', 50, 59, 1), ('2', '000012', 'Шеќер', 'кг', 40, 47.2, 1)")
        Dim listed As DataTable = Nothing
        OnUi(Sub()
                 Dim f = Make("MatEX_Poracka_Stavki")
                 SetM(f, "Par_llojForme", "insert")
                 SetM(f, "Par_TipDok", "000222")
                 SetM(f, "Par_ProdaznoMesto", "310010")
                 SetM(f, "Par_Kupuvac", "5")
                 SetM(f, "Par_DatumOD", Date.Today)
                 SetM(f, "Par_DatumOD_Porosia", Date.Today)
                 SetM(f, "Par_BrDok", 1)
                 SetM(f, "Par_komercialist", "")
                 SetM(f, "Par_Opis", "")
                 SetM(f, "Par_PorackaBR", "")
                 f.Show()
                 EnterOrder(f, "000222")
                 Dim list = Make("MatEX_Naracka")
                 list.Show()
                 listed = Table(list, "DG")
             End Sub, New List(Of String), "mk-MK")
        Assert.Equal("000011|10|590,000012|4|188.8", CStr(Scalar(conn, "SELECT GROUP_CONCAT(CONCAT_WS('|', Mat_Isprat_Out_Sifra, Mat_Isprat_Out_Kolicina, Mat_Isprat_Out_ProdIznosSoDDV) ORDER BY Mat_Isprat_Out_Rbr) FROM mat_stavki_isprat_out WHERE Mat_Isprat_Out_TipDok = '000222' AND Mat_Isprat_Out_Kupuvac_ID = 5")))
        Assert.Equal(1, listed.Rows.Count)
        Assert.Equal(778.8, CDbl(listed.Rows(0)("Износ")), 2)
        Assert.Equal(2L, CLng(listed.Rows(0)("Ставки")))
        ' Opened to change with the database refusing the first line: its error is shown once, the save stops there (the
        ' second line is not written either) and the form stays open.
        Exec(conn, "CREATE TRIGGER isprat_refused BEFORE INSERT ON mat_stavki_isprat_out FOR EACH ROW IF NEW.Mat_Isprat_Out_Sifra = '000011' THEN SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'refused line'; END IF")
        Dim fid = CStr(Scalar(conn, "SELECT Mat_Isprat_Out_FID FROM mat_stavki_isprat_out LIMIT 1"))
        Dim boxes As New List(Of String)
        Dim open = False
        OnUi(Sub()
                 Dim f = Make("MatEX_Poracka_Stavki")
                 For Each kv In {({"Par_llojForme", "update"}), ({"Par_TipDok", "000222"}), ({"Par_ProdaznoMesto", "310010"}), ({"Par_Kupuvac", "5"}), ({"Par_OldFID", fid}), ({"Par_komercialist", ""}), ({"Par_Opis", ""}), ({"Par_PorackaBR", ""})}
                     SetM(f, kv(0), kv(1))
                 Next
                 SetM(f, "Par_DatumOD", Date.Today)
                 SetM(f, "Par_DatumOD_Porosia", Date.Today)
                 SetM(f, "Par_BrDok", 1)
                 f.Show()
                 CallM(f, "_Snimi")
                 open = f.Visible
                 f.Close()
             End Sub, boxes, "mk-MK")
        Assert.True(open)
        Assert.Equal(0L, CLng(Scalar(conn, "SELECT COUNT(*) FROM mat_stavki_isprat_out")))
        Assert.True(boxes.Count = 1 AndAlso boxes(0).Contains("refused line"), String.Join(" // ", boxes))
    End Sub

    ' An order dated in an earlier year (28 December of last year) is numbered with that year, as its number
    ' counts within the year of its date; a line whose quantity is still 0 gets its unit prices, the customer's discount
    ' taken off.
    <Fact>
    Public Sub An_order_of_last_year_is_numbered_with_its_year_and_a_line_of_quantity_0_is_priced()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, 'ДДВ 18', 18); INSERT INTO njesia_pune (NjesiaPune_Konto, NjesiaPune_Emri) VALUES ('310010', 'Магацин');" &
                   "INSERT INTO klient (Klient_ID, Klient_Emri, Klient_KD, Klient_Konto, Klient_Konto_Sub, Klient_perqindja) VALUES (5, 'Купувач АД', 'K', '120', '0005', 10);" &
                   "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, Art_Tatim_ID) VALUES ('1', '000011', 'Брашно', 'кг', 50, 59, 1)")
        Dim day As New Date(Date.Today.Year - 1, 12, 28)
        Dim prices As Object() = Nothing
        OnUi(Sub()
                 Dim f = Make("MatEX_Poracka_Stavki")
                 For Each kv In {({"Par_llojForme", "insert"}), ({"Par_TipDok", "000222"}), ({"Par_ProdaznoMesto", "310010"}), ({"Par_Kupuvac", "5"}), ({"Par_komercialist", ""}), ({"Par_Opis", ""}), ({"Par_PorackaBR", ""})}
                     SetM(f, kv(0), kv(1))
                 Next
                 SetM(f, "Par_DatumOD", day)
                 SetM(f, "Par_DatumOD_Porosia", day)
                 SetM(f, "Par_BrDok", 1)
                 f.Show()
                 Dim dg = CType(GetM(f, "DG"), DataGridView)
                 dg.Rows.Insert(0)
                 dg.Item(0, 0).Value = 1
                 dg.Item(1, 0).Value = "000011"
                 dg.CurrentCell = dg.Item(1, 0)
                 CallM(f, "ArtID_Kerko", "000011", "S", "310010", "000222")
                 dg.Item(6, 0).Value = 0.0
                 CallM(f, "Matematika_DDVMK_6", 0)
                 prices = {dg.Item(11, 0).Value, dg.Item(12, 0).Value, dg.Item(14, 0).Value}
                 dg.Item(6, 0).Value = 10.0
                 CallM(f, "Matematika_DDVMK_6", 0)
                 CallM(f, "_Snimi")
             End Sub, New List(Of String), "mk-MK")
        Assert.Equal({53.1, 53.1, 0.0}, prices.Select(Function(p) CDbl(p)).ToArray())
        Assert.Equal("112/" & day.Year & "POR", CStr(Scalar(conn, "SELECT Mat_Isprat_Out_IspBr FROM mat_stavki_isprat_out WHERE Mat_Isprat_Out_TipDok = '000222'")))
    End Sub

    ' An order to a supplier (RB7 -> MatEX_Poracka, Нов -> MatEX_Poracka_Stavki, kind 000333) is priced at the
    ' supplier's prices, saved line by line by its short print (Rpt_Poracka_Od_Klienti), which lists its lines, and the
    ' orders' list shows it; Нов without unit and supplier is refused.
    <Fact>
    Public Sub A_supplier_order_is_saved_at_supplier_prices_and_listed()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, 'ДДВ 18', 18); INSERT INTO njesia_pune (NjesiaPune_Konto, NjesiaPune_Emri) VALUES ('310010', 'Магацин');" &
                   "INSERT INTO klient (Klient_ID, Klient_Emri, Klient_KD, Klient_Konto, Klient_Konto_Sub) VALUES (6, 'Мелница ДООЕЛ', 'D', '220', '0006');" &
                   "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV, Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, Art_Tatim_ID) VALUES ('1', '000011', 'Брашно', 'кг', 30, 35.4, 50, 59, 1), ('2', '000012', 'Шеќер', 'кг', 25, 29.5, 40, 47.2, 1)")
        Logo()
        Dim boxes As New List(Of String)
        Dim list As Form = Nothing
        Dim listed As DataTable = Nothing
        Dim rows As DataTable = Nothing
        OnDialog(Sub()
                     list = Make("MatEX_Poracka")
                     list.Show()
                     CType(GetM(list, "btn_Nov"), Button).PerformClick()
                     CType(GetM(list, "cmb_OrgEd"), ComboBox).SelectedValue = "310010"
                     CType(GetM(list, "cmb_Partner"), ComboBox).SelectedValue = 6
                     CType(GetM(list, "btn_Nov"), Button).PerformClick()
                     listed = Table(list, "DG")
                 End Sub, "MatEX_Poracka_Stavki",
                 Sub(f) EnterOrder(f, "000333", "_Print_Kratko"), boxes, New Dictionary(Of String, Action(Of Form)) From {{"MatEX_Prodazba_Print", Sub(p) rows = Printed(p)}})
        Assert.Equal({"000011|Брашно|10", "000012|Шеќер|4"}, rows.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Mat_Isprat_Out_Sifra")) & "|" & CStr(r("Art_Emri")) & "|" & CDbl(r("Kolicina"))).ToArray())
        Assert.Equal("000011|10|354,000012|4|118", CStr(Scalar(conn, "SELECT GROUP_CONCAT(CONCAT_WS('|', Mat_Isprat_Out_Sifra, Mat_Isprat_Out_Kolicina, Mat_Isprat_Out_ProdIznosSoDDV) ORDER BY Mat_Isprat_Out_Rbr) FROM mat_stavki_isprat_out WHERE Mat_Isprat_Out_TipDok = '000333' AND Mat_Isprat_Out_Kupuvac_ID = 6")))
        Assert.Equal(1, listed.Rows.Count)
        Assert.Equal("Мелница ДООЕЛ", CStr(listed.Rows(0)("Назив")))
        Assert.Equal(472.0, CDbl(listed.Rows(0)("Износ")), 2)
        Assert.Single(boxes.Where(Function(b) b.Contains("организациона единица и партнер")))
    End Sub

    ' Requisitions: a requisition (Mat_trebuvanje_Browse, Нов -> Mat_Trebuvanje_Stavki, kind 000150) is saved
    ' line by line and the requisitions' list shows it with its lines; articles out of stock are warned of.
    <Fact>
    Public Sub A_requisition_is_saved_and_listed()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, 'ДДВ 18', 18); INSERT INTO njesia_pune (NjesiaPune_Konto, NjesiaPune_Emri) VALUES ('310010', 'Магацин');" &
                   "INSERT INTO klient (Klient_ID, Klient_Emri, Klient_KD, Klient_Konto, Klient_Konto_Sub) VALUES (5, 'Купувач АД', 'K', '120', '0005');" &
                   "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, Art_Tatim_ID) VALUES ('1', '000011', 'Брашно', 'кг', 50, 59, 1), ('2', '000012', 'Шеќер', 'кг', 40, 47.2, 1)")
        Dim listed As DataTable = Nothing
        Dim boxes As New List(Of String)
        OnUi(Sub()
                 Dim f = Make("Mat_Trebuvanje_Stavki")
                 SetM(f, "Par_llojForme", "insert")
                 SetM(f, "Par_TipDok", "000150")
                 SetM(f, "Par_ProdaznoMesto", "310010")
                 SetM(f, "Par_Kupuvac", "5")
                 SetM(f, "Par_DatumOD", Date.Today)
                 SetM(f, "Par_BrDok", 1)
                 SetM(f, "Par_FakturaBr", "")
                 SetM(f, "Par_vIDCeni", "P")
                 f.Show()
                 Dim dg = CType(GetM(f, "DG"), DataGridView)
                 Dim r = 0
                 For Each a In {({"000011", "10"}), ({"000012", "4"})}
                     If dg.Rows.Count <= r + 1 Then dg.Rows.Insert(r)
                     dg.Item(0, r).Value = r + 1
                     dg.Item(1, r).Value = a(0)
                     dg.CurrentCell = dg.Item(1, r)
                     CallM(f, "ArtID_Kerko", a(0))
                     dg.Item(4, r).Value = CDbl(a(1))
                     CallM(f, "Matematika_DDVMK_4", r)
                     r += 1
                 Next
                 CType(GetM(f, "Btn_Snimi"), Button).PerformClick()
                 Dim list = Make("Mat_trebuvanje_Browse")
                 list.Show()
                 listed = Table(list, "DG")
             End Sub, boxes, "mk-MK")
        Assert.Equal(1, listed.Rows.Count)
        Assert.Equal(2L, CLng(listed.Rows(0)("Ставки")))
        Assert.Equal("000011|10,000012|4", CStr(Scalar(conn, "SELECT GROUP_CONCAT(CONCAT_WS('|', Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Kolicina) ORDER BY Mat_Stavki_Out_Rbr) FROM mat_stavki_out WHERE Mat_Stavki_Out_TipDok = '000150'")))
        ' nothing is in stock: each article is warned of as it is chosen, and the requisition is still taken
        Assert.Equal(2, boxes.Where(Function(b) b.Contains("За овој Артикал нема Доволна Залиха")).Count())
        ' Opened to change with the database refusing the first line: its error is shown once, the save stops there (the
        ' second line is not written either) and the form stays open.
        Exec(conn, "CREATE TRIGGER out_refused BEFORE INSERT ON mat_stavki_out FOR EACH ROW IF NEW.Mat_Stavki_Out_Sifra = '000011' THEN SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'refused line'; END IF")
        Dim fid = CStr(Scalar(conn, "SELECT Mat_Isprat_Out_FID FROM mat_stavki_isprat_out LIMIT 1"))
        boxes.Clear()
        Dim open = False
        OnUi(Sub()
                 Dim f = Make("Mat_Trebuvanje_Stavki")
                 For Each kv In {({"Par_llojForme", "update"}), ({"Par_TipDok", "000150"}), ({"Par_ProdaznoMesto", "310010"}), ({"Par_Kupuvac", "5"}), ({"Par_OldFID", fid}), ({"Par_FakturaBr", ""}), ({"Par_vIDCeni", "P"})}
                     SetM(f, kv(0), kv(1))
                 Next
                 SetM(f, "Par_DatumOD", Date.Today)
                 SetM(f, "Par_BrDok", 1)
                 f.Show()
                 CType(GetM(f, "Btn_Snimi"), Button).PerformClick()
                 open = f.Visible
                 f.Close()
             End Sub, boxes, "mk-MK")
        Assert.True(open)
        Assert.Equal(0L, CLng(Scalar(conn, "SELECT COUNT(*) FROM mat_stavki_isprat_out")))
        Assert.True(boxes.Count = 1 AndAlso boxes(0).Contains("refused line"), String.Join(" // ", boxes))
    End Sub

    ' Requisitions with VAT (Firma_EdbMK 1): an article typed by its name gets its purchase price and the price
    ' with VAT at its rate; a code not in the catalogue whose browse is cancelled leaves its line without an article.
    <Fact>
    Public Sub A_requisition_line_takes_the_vat_rate_and_a_cancelled_browse_picks_no_article()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, 'ДДВ 18', 18), (2, 'ДДВ 5', 5); INSERT INTO njesia_pune (NjesiaPune_Konto, NjesiaPune_Emri) VALUES ('310010', 'Магацин');" &
                   "INSERT INTO klient (Klient_ID, Klient_Emri, Klient_KD, Klient_Konto, Klient_Konto_Sub) VALUES (5, 'Купувач АД', 'K', '120', '0005');" &
                   "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, Art_Tatim_ID) VALUES ('1', '000011', 'Брашно', 'кг', 60, 70.8, 1);" &
                   "INSERT INTO mat_stavki_in (Mat_ST_IN_TipDok, Mat_ST_IN_BrDok, Mat_ST_IN_Datum, Mat_ST_IN_Pr1, Mat_ST_IN_Sifra, Mat_ST_IN_Kol, Mat_ST_IN_KEdinCenBezDDV, Mat_St_In_Usluga) VALUES ('310001', 1, '2026-03-01', '310010', '000011', 10, 50, 0)")
        Dim lines As String() = Nothing
        Dim boxes As New List(Of String)
        Dim browse As New Dictionary(Of String, Action(Of Form)) From {{"Mat_VlezniFakturi_Art_Browse", Sub(b) CType(GetM(b, "btn_otkazi"), Button).PerformClick()}}
        Dim was = Settings()("Firma_EdbMK")
        Settings()("Firma_EdbMK") = "1"
        Try
            OnUi(Sub()
                     Dim f = Make("Mat_Trebuvanje_Stavki")
                     SetM(f, "Par_llojForme", "insert")
                     SetM(f, "Par_TipDok", "000150")
                     SetM(f, "Par_ProdaznoMesto", "310010")
                     SetM(f, "Par_Kupuvac", "5")
                     SetM(f, "Par_DatumOD", New Date(2026, 3, 15))
                     SetM(f, "Par_BrDok", 1)
                     SetM(f, "Par_FakturaBr", "")
                     SetM(f, "Par_vIDCeni", "P")
                     f.Show()
                     Dim dg = CType(GetM(f, "DG"), DataGridView)
                     For Each c In {({"2", "Браш"}), ({"1", "999"})}
                         Dim r = dg.Rows.Count - 1
                         dg.Rows.Insert(r)
                         dg.Item(CInt(c(0)), r).Value = c(1)
                         dg.CurrentCell = dg.Item(CInt(c(0)), r)
                         CallM(f, "DG_CellEndEdit", dg, New DataGridViewCellEventArgs(CInt(c(0)), r))
                     Next
                     lines = dg.Rows.Cast(Of DataGridViewRow).Where(Function(x) Not x.IsNewRow).Select(Function(x) String.Join("|", {1, 2, 5, 6, 12, 13, 15}.Select(Function(i) If(IsNumeric(x.Cells(i).Value) AndAlso i > 2, Math.Round(CDbl(x.Cells(i).Value), 2).ToString(), CStr(x.Cells(i).Value))))).ToArray()
                 End Sub, boxes, "mk-MK", browse)
        Finally
            Settings()("Firma_EdbMK") = was
        End Try
        Assert.Equal({"000011|Брашно |50|59|59|9|18", "||0|0|0|0|"}, lines)
        Assert.True(Not boxes.Any(Function(b) b.Contains("Exception")), String.Join(" // ", boxes))
    End Sub

    ' Cooperants (RB105 -> Mat_Kat_KooperantKat): two cooperants entered in the list are saved and the purchases
    ' window it opens (Откуп -> Kooperant_main) lists them; one without a name is refused with the message.
    <Fact>
    Public Sub Cooperants_are_saved_and_the_purchases_window_lists_them()
        Dim conn = NewDatabase()
        Dim boxes As New List(Of String)
        Dim listed As String() = Nothing
        OnUi(Sub()
                 Dim f = Make("Mat_Kat_KooperantKat")
                 f.Show()
                 For Each c In {({"Петре", "Петров", "Велес"}), ({"Јана", "Јанева", "Штип"}), ({"", "Без име", "Велес"})}
                     NewRow(f, "Klient_Emri=" & c(0), "Klient_Mbiemri=" & c(1), "Klient_Vendi=" & c(2))
                     Assert.Equal(c(0) <> "", CBool(CallM(f, "Snimi")))
                 Next
                 f.Close()
             End Sub, boxes)
        OnPurchases(Sub(f) listed = CType(GetM(f, "DG"), DataGridView).Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(1).Value) & "|" & CStr(r.Cells(2).Value)).ToArray(), boxes)
        Assert.Equal({"Петре Петров|Велес", "Јана Јанева|Штип"}, listed)
        Assert.Equal(2L, CLng(Scalar(conn, "SELECT COUNT(*) FROM kat_koop")))
        Assert.Single(boxes.Where(Function(b) b.Contains("име на кооперантот")))
    End Sub

    ' Cooperant purchases (RB105 -> Mat_Kat_KooperantKat, Откуп -> Kooperant_main): a cooperant's daily litres for a
    ' month and article are saved with their total and value, and a click on the payouts tab lists them per cooperant;
    ' the unit's total to pay is the payouts tab's, its article's value less its cooperants' compensation, leaving
    ' another article's litres at the unit and another unit's cooperant's compensation aside;
    ' a month with litres and no price is refused with the message.
    <Fact>
    Public Sub Cooperant_purchases_of_a_month_are_saved_with_their_total()
        Dim conn = Cooperants()
        Exec(conn, "INSERT INTO mat_koop (Koop_Koop_ID, Koop_OrgEd, Koop_Godina, Koop_Mesec, Koop_Artikal, Koop_VkupnoLitri, Koop_Cena) VALUES (8, '310010', 2024, 3, '000032', 5, 10), (8, '310020', 2024, 3, '000031', 4, 30);" &
                   "INSERT INTO kat_kompenzim (Kompenzim_KlientID, Kompenzim_Viti, Kompenzim_Muaji, Kompenzim_Art, Kompenzim_Vlera) VALUES (7, 2024, 3, '000031', 100), (8, 2024, 3, '000031', 40)")
        Dim boxes As New List(Of String)
        Dim payouts As String() = Nothing
        Dim totals As Double() = Nothing
        OnPurchases(Sub(f)
                        ChooseMonth(f)
                        SetM(GetM(f, "d1"), "Value", 10)
                        SetM(GetM(f, "d2"), "Value", 12)
                        CallM(f, "matematika")
                        CType(GetM(f, "B_Snimi"), Button).PerformClick()
                        SetM(GetM(f, "t_v_Cmimi"), "Value", 30)
                        CallM(f, "matematika")
                        CType(GetM(f, "B_Snimi"), Button).PerformClick()
                        Dim total = CDbl(GetM(GetM(f, "t_gjith_pagesa"), "Value"))
                        ' a click on the header of the payouts tab: the tab is chosen, then the control's MouseClick
                        Dim header = CType(GetM(CType(GetM(GetM(f, "UltraTabControl1"), "Tabs"), IList)(1), "Header"), RadioButton)
                        CallM(header, "OnClick", EventArgs.Empty)
                        CallM(header, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))
                        payouts = CType(GetM(f, "DG2"), DataGridView).Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(0).Value) & "|" & CStr(r.Cells(1).Value) & "|" & CStr(r.Cells(2).Value)).ToArray()
                        totals = {total, CDbl(GetM(GetM(f, "_M_Isplata"), "Value"))}
                    End Sub, boxes)
        Assert.Equal("7|3|2024|000031|10|12|22|30|660", CStr(Scalar(conn, "SELECT CONCAT_WS('|', Koop_Koop_ID, Koop_Mesec, Koop_Godina, Koop_Artikal, Koop_d1, Koop_d2, Koop_VkupnoLitri, Koop_Cena, Koop_VkupnoVlera) FROM mat_koop WHERE Koop_Koop_ID = 7")))
        Assert.Equal({"Петре Петров-Велес|22|660"}, payouts)
        Assert.Equal({560.0, 560.0}, totals)
        Assert.Single(boxes.Where(Function(b) b.Contains("Проверете ги Податоците")))
    End Sub

    ' Production by quantity (MatEX__Proizvod_Presm_Browse "Kolicina" -> MatEX__Proizvod_Presm_Stavki_Kolicina):
    ' the materials used leave their organisational unit at their purchase price, the product comes in with their
    ' value spread over its quantity; a document without materials is refused with the message.
    <Fact>
    Public Sub Production_by_quantity_moves_the_materials_value_into_the_product()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, 'ДДВ 18', 18); INSERT INTO njesia_pune (NjesiaPune_Konto, NjesiaPune_Emri) VALUES ('310010', 'Магацин'), ('633010', 'Производство');" &
                   "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('310010', 'Магацин'), ('633010', 'Производство');" &
                   "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Cmimi_Furnizues, Art_Cmimi_Pakic, Art_Tatim_ID) VALUES ('11', '000011', 'Брашно', 'кг', 20, 25, 1), ('41', '000041', 'Леб', 'парче', 0, 30, 1)")
        Dim boxes As New List(Of String)
        OnUi(Sub()
                 For Each withMaterial In {False, True}
                     Dim f = Make("MatEX__Proizvod_Presm_Stavki_Kolicina")
                     SetM(f, "llojforme", "Insert")
                     SetM(f, "TipDok", "633010")
                     SetM(f, "Pr1", "633010")
                     SetM(f, "Datanal", Date.Today)
                     SetM(f, "BrDok", 1)
                     f.Show()
                     Dim dg2 = CType(GetM(f, "DG2"), DataGridView)
                     If withMaterial Then
                         dg2.Rows.Insert(0)
                         dg2.CurrentCell = dg2.Item(2, 0)
                         dg2.Item(0, 0).Value = "310010"
                         CallM(f, "ArtID_Kerko", "000011")
                         dg2.Item(6, 0).Value = 10
                         dg2.Item(8, 0).Value = 10 * CDbl(dg2.Item(7, 0).Value)
                         SetM(f, "Nab_Cena_Iznos", CallM(f, "Kthe_nab_Cena_Iznos"))
                     End If
                     Dim dg = CType(GetM(f, "DG"), DataGridView)
                     dg.Rows.Insert(0)
                     dg.CurrentCell = dg.Item(0, 0)
                     CallM(f, "ArtID_Kerko_Proizvod", "000041")
                     dg.Item(3, 0).Value = 40
                     CallM(f, "Matematika_DG_3")
                     CType(GetM(f, "Btn_Snimi"), Button).PerformClick()
                     f.Close()
                 Next
             End Sub, boxes, "mk-MK")
        Assert.Equal("000011|10|200|310010", CStr(Scalar(conn, "SELECT CONCAT_WS('|', Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_IznosBezDDV, Mat_Stavki_Out_ProdMesto) FROM mat_stavki_out WHERE Mat_Stavki_Out_TipDok = '633010'")))
        Assert.Equal("000041|40|5|200", CStr(Scalar(conn, "SELECT CONCAT_WS('|', Mat_ST_IN_Sifra, Mat_ST_IN_Kol, Mat_ST_IN_KCenaBezDDV, Mat_ST_IN_KIznosBezDDV) FROM mat_stavki_in WHERE Mat_ST_IN_TipDok = '633010'")))
        Assert.Single(boxes.Where(Function(b) b.Contains("Проверете ги внесените податоци")))
        ' Opened to change with the database refusing to delete its old lines, then to write its product line: the
        ' error is shown once, the save stops there (nothing written twice, no material after the refused product)
        ' and the form stays open.
        Dim fid = CStr(Scalar(conn, "SELECT Mat_ST_IN_FID FROM mat_stavki_in WHERE Mat_ST_IN_TipDok = '633010'"))
        For Each refused In {({"DELETE", "1"}), ({"INSERT", "0"})}
            Exec(conn, "DROP TRIGGER IF EXISTS refused; CREATE TRIGGER refused BEFORE " & refused(0) & " ON mat_stavki_in FOR EACH ROW SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'refused line'")
            boxes.Clear()
            Dim open = False
            OnUi(Sub()
                     Dim f = Make("MatEX__Proizvod_Presm_Stavki_Kolicina")
                     For Each kv In {({"llojforme", "Update"}), ({"TipDok", "633010"}), ({"Pr1", "633010"}), ({"Par_Old_FID", fid})}
                         SetM(f, kv(0), kv(1))
                     Next
                     SetM(f, "Datanal", Date.Today)
                     SetM(f, "BrDok", 1)
                     f.Show()
                     CType(GetM(f, "Btn_Snimi"), Button).PerformClick()
                     open = f.Visible
                     f.Close()
                 End Sub, boxes, "mk-MK")
            Assert.True(open)
            Assert.Equal(refused(1) & "|" & refused(1), CStr(Scalar(conn, "SELECT CONCAT((SELECT COUNT(*) FROM mat_stavki_in WHERE Mat_ST_IN_TipDok = '633010'), '|', (SELECT COUNT(*) FROM mat_stavki_out WHERE Mat_Stavki_Out_TipDok = '633010'))")))
            Assert.True(boxes.Count = 1 AndAlso boxes(0).Contains("refused line"), String.Join(" // ", boxes))
        Next
    End Sub

    ' Production by quantity: a product line deleted with the Delete key gives its share of the materials'
    ' value back to the lines that stay, though the grid's empty new line is then the current one.
    <Fact>
    Public Sub Production_by_quantity_reprices_the_products_left_after_a_delete()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, 'ДДВ 18', 18); INSERT INTO njesia_pune (NjesiaPune_Konto, NjesiaPune_Emri) VALUES ('310010', 'Магацин'), ('633010', 'Производство');" &
                   "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('310010', 'Магацин'), ('633010', 'Производство');" &
                   "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Cmimi_Furnizues, Art_Cmimi_Pakic, Art_Tatim_ID) VALUES ('11', '000011', 'Брашно', 'кг', 20, 25, 1), ('41', '000041', 'Леб', 'парче', 0, 30, 1), ('42', '000042', 'Кифла', 'парче', 0, 15, 1)")
        OnUi(Sub()
                 Dim f = Make("MatEX__Proizvod_Presm_Stavki_Kolicina")
                 SetM(f, "llojforme", "Insert")
                 SetM(f, "TipDok", "633010")
                 SetM(f, "Pr1", "633010")
                 SetM(f, "Datanal", Date.Today)
                 SetM(f, "BrDok", 1)
                 f.Show()
                 Dim dg2 = CType(GetM(f, "DG2"), DataGridView)
                 dg2.Rows.Insert(0)
                 dg2.CurrentCell = dg2.Item(2, 0)
                 dg2.Item(0, 0).Value = "310010"
                 CallM(f, "ArtID_Kerko", "000011")
                 dg2.Item(6, 0).Value = 10
                 dg2.Item(8, 0).Value = 10 * CDbl(dg2.Item(7, 0).Value)
                 SetM(f, "Nab_Cena_Iznos", CallM(f, "Kthe_nab_Cena_Iznos"))
                 Dim dg = CType(GetM(f, "DG"), DataGridView)
                 For Each p In {(0, "000041", 40), (1, "000042", 60)}
                     dg.Rows.Insert(p.Item1)
                     dg.CurrentCell = dg.Item(0, p.Item1)
                     CallM(f, "ArtID_Kerko_Proizvod", p.Item2)
                     dg.Item(3, p.Item1).Value = p.Item3
                     CallM(f, "Matematika_DG_3")
                 Next
                 dg.CurrentCell = dg.Item(0, 1)
                 CallM(f, "DG_KeyDown", dg, New KeyEventArgs(Keys.Delete))
                 CType(GetM(f, "Btn_Snimi"), Button).PerformClick()
                 f.Close()
             End Sub, New List(Of String), "mk-MK")
        Assert.Equal("000041|40|5|200", CStr(Scalar(conn, "SELECT GROUP_CONCAT(CONCAT_WS('|', Mat_ST_IN_Sifra, Mat_ST_IN_Kol, Mat_ST_IN_KCenaBezDDV, Mat_ST_IN_KIznosBezDDV)) FROM mat_stavki_in WHERE Mat_ST_IN_TipDok = '633010'")))
    End Sub

    ' Production by quantity: an organisational unit that does not exist, typed into the materials grid and
    ' ended with Enter (which the grid, EnterAsTabDataGridView, turns into a move to the next cell), is refused with the message
    ' and its row removed; the form goes on.
    <Fact>
    Public Sub Production_by_quantity_refuses_an_unknown_unit_and_removes_its_row()
        NewDatabase()
        Dim boxes As New List(Of String)
        Dim left As String() = Nothing
        OnUi(Sub()
                 Dim f = Make("MatEX__Proizvod_Presm_Stavki_Kolicina")
                 SetM(f, "llojforme", "Insert")
                 SetM(f, "Pr1", "633010")
                 SetM(f, "Datanal", Date.Today)
                 f.Show()
                 Dim dg2 = CType(GetM(f, "DG2"), DataGridView)
                 dg2.Rows.Insert(0)
                 dg2.CurrentCell = dg2.Item(0, 0)
                 dg2.BeginEdit(False)
                 dg2.EditingControl.Text = "999999"
                 CallM(dg2.EditingControl, "ProcessDialogKey", Keys.Enter)
                 Application.DoEvents()
                 left = dg2.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.IsNewRow & "|" & CStr(r.Cells(0).Value)).ToArray()
                 f.Close()
             End Sub, boxes, "mk-MK")
        Assert.Single(boxes.Where(Function(b) b.Contains("НЕПОСТОИ Орг. Единица 999999")))
        Assert.Equal({"True|"}, left)
    End Sub

    ' A customer entered on its card (Mat_Kat_Kupuvac, Нов -> Mat_Kat_Kupuvac_Par "Insert") is saved as a
    ' customer and the customers' list shows it, not the suppliers'; a card without a name is refused with the message.
    ' Its two article lines go to its own id, also when another client inserts a partner (a trigger here) meanwhile.
    <Fact>
    Public Sub A_customer_is_saved_and_listed_and_a_nameless_one_is_refused()
        Dim conn = NewDatabase()
        Exec(conn, "CREATE TRIGGER other_client AFTER INSERT ON klient_art FOR EACH ROW INSERT INTO klient (Klient_Emri, Klient_KD) VALUES ('Друг', 'X')")
        Dim dbBefore = Settings()("Prg_Database")
        Settings()("Prg_Database") = conn.Substring(conn.LastIndexOf("=") + 1)
        Dim boxes As New List(Of String)
        Dim customers As DataTable = Nothing, suppliers As DataTable = Nothing
        OnUi(Sub()
                 For Each name In {"Маркет ДООЕЛ", ""}
                     Dim f = Make("Mat_Kat_Kupuvac_Par")
                     SetM(f, "Lloj_Forme", "Insert")
                     SetM(f, "Par_KupDob", "K")
                     SetM(GetM(f, "t_zemja"), "Value", "D")
                     f.Show()
                     CType(GetM(f, "t_emri"), Control).Text = name
                     CType(GetM(f, "t_Vendi"), Control).Text = "Скопје"
                     For Each sifra In {"000011", "000012"}
                         CType(GetM(f, "DG"), DataGridView).Rows.Add(sifra, "Артикл", 1, 10, 18, 10)
                     Next
                     CType(GetM(f, "BTN_PRODOLZI"), Button).PerformClick()
                     f.Close()
                 Next
                 Dim k = Make("Mat_Kat_Kupuvac")
                 k.Show()
                 customers = Table(k, "DG")
                 Dim d = Make("Mat_Kat_Dobavuvac")
                 d.Show()
                 suppliers = Table(d, "DG")
             End Sub, boxes, "mk-MK")
        Settings()("Prg_Database") = dbBefore
        Assert.Equal("1,1", CStr(Scalar(conn, "SELECT GROUP_CONCAT(Klient_Art_Klient_ID ORDER BY Klient_Art_ID) FROM klient_art")))
        Assert.Equal("Маркет ДООЕЛ|Скопје|K", CStr(Scalar(conn, "SELECT CONCAT_WS('|', Klient_Emri, Klient_Vendi, Klient_KD) FROM klient")))
        Assert.Equal({"Маркет ДООЕЛ"}, customers.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Назив"))).ToArray())
        Assert.Equal(0, suppliers.Rows.Count)
        Assert.Single(boxes.Where(Function(b) b.Contains("Проверете ги полињата")))
    End Sub

    ' A customer's card changed under sub-analytics (Prg_Fin_Subanalitika 1) keeps its account in the chart: the card
    ' writes the account again only with the setting 0, so it must not delete it under 1 either.
    <Fact>
    Public Sub A_customer_changed_under_sub_analytics_keeps_its_account()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO klient (Klient_ID, Klient_Emri, Klient_Konto, Klient_Konto_Sub, Klient_Konto_Zemja, Klient_KD) VALUES (1, 'Маркет', '120001', '000001', 'D', 'K');" &
                   "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('120001', 'Маркет')")
        Dim before = Settings()("Prg_Fin_Subanalitika")
        Settings()("Prg_Fin_Subanalitika") = CByte(1)
        Dim boxes As New List(Of String)
        Try
            OnUi(Sub()
                     Dim f = Make("Mat_Kat_Kupuvac_Par")
                     SetM(f, "Lloj_Forme", "Update")
                     SetM(f, "Klient_ID", "1")
                     f.Show()
                     CType(GetM(f, "t_emri"), Control).Text = "Маркет ДООЕЛ"
                     CType(GetM(f, "BTN_PRODOLZI"), Button).PerformClick()
                 End Sub, boxes, "mk-MK")
        Finally
            Settings()("Prg_Fin_Subanalitika") = before
        End Try
        Assert.True(boxes.Count = 0, String.Join(vbLf, boxes))
        Assert.Equal("Маркет ДООЕЛ", CStr(Scalar(conn, "SELECT Klient_Emri FROM klient WHERE Klient_ID = 1")))
        Assert.Equal("Маркет", CStr(Scalar(conn, "SELECT Anal_Emri FROM konplan_anal WHERE Anal_konto = '120001'")))
    End Sub

    ' Production by normative (MatEX__Proizvod_Presm_Browse "Normativ" -> MatEX__Proizvod_Presm_Stavki, kind
    ' 633001): the product comes in and the components of its normative go out of their unit in proportion to it.
    <Fact>
    Public Sub Production_by_normative_takes_the_components_out()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, 'ДДВ 18', 18); INSERT INTO njesia_pune (NjesiaPune_Konto, NjesiaPune_Emri) VALUES ('310010', 'Магацин'), ('633010', 'Производство');" &
                   "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('310010', 'Магацин'), ('633010', 'Производство');" &
                   "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Cmimi_Furnizues, Art_Cmimi_Pakic, Art_Tatim_ID, Art_Prodhim) VALUES ('11', '000011', 'Брашно', 'кг', 20, 25, 1, 0), ('12', '000012', 'Квасец', 'кг', 100, 120, 1, 0), ('41', '000041', 'Леб', 'парче', 0, 30, 1, 1);" &
                   "INSERT INTO mat_normativ (normativ_nrintern, normativ_rbr, normativ_sifra, normativ_naziv, normativ_edmera, normativ_kolicina, normativ_cena, normativ_OrgEd) VALUES ('000041', 1, '000011', 'Брашно', 'кг', 0.5, 20, '310010'), ('000041', 2, '000012', 'Квасец', 'кг', 0.01, 100, '310010');" &
                   "INSERT INTO mat_stavki_in (Mat_ST_IN_TipDok, Mat_ST_IN_Pr1, Mat_ST_IN_BrDok, Mat_ST_IN_Sifra, Mat_ST_IN_Kol, Mat_ST_IN_KEdinCenBezDDV, Mat_ST_IN_PCenaBezDDV, Mat_ST_IN_Datum) VALUES ('000001', '310010', 5, '000011', 100, 20, 25, NOW()), ('000001', '310010', 5, '000012', 10, 100, 120, NOW())," &
                   " ('633001', '633010', 7, '000041', 1, 0, 35, NOW() - INTERVAL 2 DAY), ('633001', '633010', 8, '000041', 1, 0, 32, NOW() - INTERVAL 1 DAY)")
        Dim boxes As New List(Of String)
        OnUi(Sub()
                 Dim f = Make("MatEX__Proizvod_Presm_Stavki")
                 SetM(f, "llojforme", "Insert")
                 SetM(f, "TipDok", "633001")
                 SetM(f, "Pr1", "633010")
                 SetM(f, "dobavuvac", "633010")
                 SetM(f, "Datanal", Date.Today)
                 SetM(f, "BrDok", 1)
                 SetM(f, "FakturaBr", "")
                 SetM(f, "Usluga", "")
                 f.Show()
                 Dim dg = CType(GetM(f, "DG"), DataGridView)
                 If dg.Rows.Count = 0 OrElse dg.AllowUserToAddRows Then dg.Rows.Insert(0)
                 dg.Item(0, 0).Value = 1
                 dg.Item(1, 0).Value = "000041"
                 dg.CurrentCell = dg.Item(1, 0)
                 CallM(f, "ArtID_Kerko", "000041")
                 dg.Item(4, 0).Value = 40
                 CallM(f, "Matematika_DDVMK_4")
                 CType(GetM(f, "Btn_Snimi"), Button).PerformClick()
             End Sub, boxes, "mk-MK")
        ' priced at the product's latest sale (32), not its highest (35)
        Assert.Equal("000041|40|32", CStr(Scalar(conn, "SELECT CONCAT_WS('|', Mat_ST_IN_Sifra, Mat_ST_IN_Kol, Mat_ST_IN_PCenaBezDDV) FROM mat_stavki_in WHERE Mat_ST_IN_TipDok = '633001' AND Mat_ST_IN_BrDok = 1")))
        Assert.Equal("000011|20|310010,000012|0.4|310010", CStr(Scalar(conn, "SELECT GROUP_CONCAT(CONCAT_WS('|', Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_ProdMesto) ORDER BY Mat_Stavki_Out_Sifra) FROM mat_stavki_out WHERE Mat_Stavki_Out_TipDok = '633001'")))
        ' Opened to change with the database refusing the product's line: its error is shown once, the save stops there
        ' (no material goes out for it) and the form stays open.
        Exec(conn, "CREATE TRIGGER in_refused BEFORE INSERT ON mat_stavki_in FOR EACH ROW IF NEW.Mat_ST_IN_Sifra = '000041' THEN SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'refused line'; END IF")
        Dim fid = CStr(Scalar(conn, "SELECT Mat_ST_IN_FID FROM mat_stavki_in WHERE Mat_ST_IN_TipDok = '633001' AND Mat_ST_IN_BrDok = 1"))
        boxes.Clear()
        Dim open = False
        OnUi(Sub()
                 Dim f = Make("MatEX__Proizvod_Presm_Stavki")
                 For Each kv In {({"llojforme", "Update"}), ({"TipDok", "633001"}), ({"Pr1", "633010"}), ({"dobavuvac", "633010"}), ({"Par_Old_FID", fid}), ({"FakturaBr", ""}), ({"Usluga", ""})}
                     SetM(f, kv(0), kv(1))
                 Next
                 SetM(f, "Datanal", Date.Today)
                 SetM(f, "BrDok", 1)
                 f.Show()
                 CType(GetM(f, "Btn_Snimi"), Button).PerformClick()
                 open = f.Visible
                 f.Close()
             End Sub, boxes, "mk-MK")
        Assert.True(open)
        Assert.Equal(0L, CLng(Scalar(conn, "SELECT COUNT(*) FROM mat_stavki_out WHERE Mat_Stavki_Out_TipDok = '633001'")))
        Assert.True(boxes.Count = 1 AndAlso boxes(0).Contains("refused line"), String.Join(" // ", boxes))
    End Sub

    ' Production by normative at plan prices (Prg_Odluka_NabCeni 3): its save gives the product the plan
    ' prices, with VAT at the product's rate.
    <Fact>
    Public Sub Production_by_normative_prices_the_product_at_its_vat_rate()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, 'ДДВ 18', 18); INSERT INTO njesia_pune (NjesiaPune_Konto, NjesiaPune_Emri) VALUES ('310010', 'Магацин'), ('633010', 'Производство');" &
                   "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('310010', 'Магацин'), ('633010', 'Производство');" &
                   "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Cmimi_Furnizues, Art_Cmimi_Pakic, Art_Tatim_ID, Art_Prodhim, Art_Cmimi_Plan_Furn, Art_Cmimi_Plan_Shit) VALUES ('11', '000011', 'Брашно', 'кг', 20, 25, 1, 0, 0, 0), ('41', '000041', 'Леб', 'парче', 0, 30, 1, 1, 10, 30);" &
                   "INSERT INTO mat_normativ (normativ_nrintern, normativ_rbr, normativ_sifra, normativ_naziv, normativ_edmera, normativ_kolicina, normativ_cena, normativ_OrgEd) VALUES ('000041', 1, '000011', 'Брашно', 'кг', 0.5, 20, '310010')")
        Dim was = {Settings()("Prg_Odluka_NabCeni"), Settings()("Firma_EdbMK")}
        Settings()("Prg_Odluka_NabCeni") = CByte(3)
        Settings()("Firma_EdbMK") = "1"
        Try
            OnUi(Sub()
                     Dim f = Make("MatEX__Proizvod_Presm_Stavki")
                     SetM(f, "llojforme", "Insert")
                     SetM(f, "TipDok", "633001")
                     SetM(f, "Pr1", "633010")
                     SetM(f, "dobavuvac", "633010")
                     SetM(f, "Datanal", Date.Today)
                     SetM(f, "BrDok", 1)
                     SetM(f, "FakturaBr", "")
                     SetM(f, "Usluga", "")
                     f.Show()
                     Dim dg = CType(GetM(f, "DG"), DataGridView)
                     If dg.Rows.Count = 0 OrElse dg.AllowUserToAddRows Then dg.Rows.Insert(0)
                     dg.Item(0, 0).Value = 1
                     dg.Item(1, 0).Value = "000041"
                     dg.CurrentCell = dg.Item(1, 0)
                     CallM(f, "ArtID_Kerko", "000041")
                     dg.Item(4, 0).Value = 40
                     CallM(f, "Matematika_DDVMK_4")
                     CType(GetM(f, "Btn_Snimi"), Button).PerformClick()
                 End Sub, New List(Of String), "mk-MK")
        Finally
            Settings()("Prg_Odluka_NabCeni") = was(0)
            Settings()("Firma_EdbMK") = was(1)
        End Try
        ' in cents
        Assert.Equal("1000|1180|3000|3540|3000|3540", CStr(Scalar(conn, "SELECT CONCAT_WS('|', ROUND(Art_Cmimi_Furnizues * 100), ROUND(Art_Cmimi_Furnizues_DDV * 100), ROUND(Art_Cmimi_Shumic * 100), ROUND(Art_Cmimi_Shumic_DDV * 100), ROUND(Art_Cmimi_Pakic * 100), ROUND(Art_Cmimi_Pakic_DDV * 100)) FROM art WHERE Art_NrIntern = '000041'")))
    End Sub

    ' Cooperant prints (RB105 -> Mat_Kat_KooperantKat, Откуп -> Kooperant_main -> MatEX_Prodazba_Print): the month's
    ' report lists each cooperant's litres, the deductions report each cooperant's deductions, the single cooperant's
    ' print his month with its deductions.
    <Fact>
    Public Sub Cooperant_prints_list_the_month_and_the_deductions()
        Dim conn = NewDatabase()
        Logo()
        Exec(conn, "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia) VALUES ('31', '000031', 'Млеко', 'лит');" &
                   "INSERT INTO kat_koop (Klient_ID, Klient_Emri, Klient_Mbiemri, Klient_Vendi, Klient_delete) VALUES (7, 'Петре', 'Петров', 'Велес', 0), (8, 'Јана', 'Јанева', 'Велес', 0);" &
                   "INSERT INTO mat_koop (Koop_Koop_ID, Koop_OrgEd, Koop_Godina, Koop_Mesec, Koop_Artikal, Koop_d1, Koop_VkupnoLitri, Koop_Cena) VALUES (7, '310010', 2024, 3, '000031', 22, 22, 30), (8, '310010', 2024, 3, '000031', 10, 10, 30);" &
                   "INSERT INTO kat_kompenzim (Kompenzim_KlientID, Kompenzim_Viti, Kompenzim_Muaji, Kompenzim_Art, Kompenzim_Vlera, Kompenzim_Shkaku, Kompenzim_Data) VALUES (7, 2024, 3, '000031', 100, 'Сточна храна', '2024-03-10'), (7, 2024, 3, '000031', 50, 'Превоз', '2024-03-20'), (8, 2024, 3, '000031', 40, 'Превоз', '2024-03-20')")
        Dim prints As New List(Of DataTable)
        OnPurchases(Sub(f)
                        ChooseMonth(f)
                        SetM(GetM(f, "t_v_kompenzim"), "Value", 150)
                        ' the buttons sit on tabs that are not shown, so their handlers are called as their clicks call them
                        For Each b In {"UltraButton2_Click_1", "UltraButton4_Click", "UltraButton6_Click"}
                            CallM(f, b, f, EventArgs.Empty)
                        Next
                    End Sub, New List(Of String), New Dictionary(Of String, Action(Of Form)) From {{"MatEX_Prodazba_Print", Sub(p)
                                                                                                                                 prints.Add(Printed(p))
                                                                                                                                 If prints.Count = 3 Then prints.Add(SubPrinted(p, "Koop_Detal_Odbitoci1", "RPT_SQL"))
                                                                                                                             End Sub}})
        Assert.Equal(4, prints.Count)
        Assert.Equal({"22|660|150", "10|300|40"}, prints(0).Rows.Cast(Of DataRow).Select(Function(r) CDbl(r("KOL")) & "|" & CDbl(r("VRED")) & "|" & CDbl(r("ODB"))).ToArray())
        Assert.Equal({"7|150", "8|40"}, prints(1).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Kompenzim_KlientID")) & "|" & CDbl(r("VLERA"))).ToArray())
        Assert.Equal({"(7) Петре Петров|22|150"}, prints(2).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("EMRI")) & "|" & CDbl(r("Koop_VkupnoLitri")) & "|" & CDbl(r("ODB"))).ToArray())
        Assert.Equal({"Сточна храна|100", "Превоз|50"}, prints(3).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Kompenzim_Shkaku")) & "|" & CDbl(r("Kompenzim_Vlera"))).ToArray())
    End Sub

    ' Cooperant tax exports (Kooperant_main, UltraButton3 for the month's cooperants, UltraButton8 for the chosen one):
    ' each writes its E-PDD XML into the folder picked, with the cooperants and their payouts, for the whole month.
    <Fact>
    Public Sub Cooperant_tax_exports_write_the_whole_month()
        Dim conn = Cooperants()
        Exec(conn, "UPDATE kat_koop SET Klient_NrTatimor = CONCAT('010', Klient_ID);" &
                   "INSERT INTO mat_koop (Koop_Koop_ID, Koop_OrgEd, Koop_Godina, Koop_Mesec, Koop_Artikal, Koop_d1, Koop_VkupnoLitri, Koop_Cena) VALUES (7, '310010', 2024, 3, '000031', 22, 22, 30), (8, '310010', 2024, 3, '000031', 10, 10, 30)")
        Dim folder = Path.Combine(Path.GetTempPath(), "epdd-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        Directory.CreateDirectory(folder)
        Dim boxes As New List(Of String)
        OnPurchases(Sub(f)
                        ChooseMonth(f)
                        CallM(f, "UltraButton3_Click", f, EventArgs.Empty)
                        CallM(f, "UltraButton8_Click", f, EventArgs.Empty)
                    End Sub, boxes, New Dictionary(Of String, Action(Of Form)) From {{"DialogForm", Sub(d)
                                                                                                     SetM(GetM(d, "owner"), "SelectedPath", folder)
                                                                                                     CType(GetM(GetM(d, "owner"), "okButton"), Button).PerformClick()
                                                                                                 End Sub}})
        ' the program joins the folder and the name with a backslash
        Dim read = Function(name As String) File.ReadAllText(If(File.Exists(Path.Combine(folder, name)), Path.Combine(folder, name), folder & "\" & name))
        Dim month = read("E-PDD_0107.xml")
        Assert.Contains("<periodfrom>01.03.2024</periodfrom>", month)
        Assert.Contains("<periodto>31.03.2024</periodto>", month)
        Assert.Contains("<embg>0107</embg>", month)
        Assert.Contains("<grossIncome>660</grossIncome>", month)
        Assert.Contains("<name>Јана</name>", month)
        Assert.Contains("<grossIncome>300</grossIncome>", month)
        Dim one = read("E-PDD_Петре.xml")
        Assert.Contains("<periodto>31.03.2024</periodto>", one)
        Assert.Contains("<embg>0107</embg>", one)
        Assert.Contains("<surname>Петров</surname>", one)
        Assert.Equal(2, boxes.Where(Function(b) b.Contains("XML EXPORT")).Count())
    End Sub

    ' The production print (MatEX__Proizvod_Presm_Stavki_Kolicina, Печати -> MatEX_Prodazba_Print
    ' "Proizvok_Kalk_RabNal"): the document is saved and its print lists the products that came in (costing
    ' sub-report, Rpt_Mat_Proizvod_Presmetka) and the materials that went out (work-order sub-report).
    <Fact>
    Public Sub The_production_print_lists_the_products_and_the_materials()
        Dim conn = NewDatabase()
        Logo()
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, 'ДДВ 18', 18); INSERT INTO njesia_pune (NjesiaPune_Konto, NjesiaPune_Emri) VALUES ('310010', 'Магацин'), ('633010', 'Производство');" &
                   "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('310010', 'Магацин'), ('633010', 'Производство');" &
                   "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Cmimi_Furnizues, Art_Cmimi_Pakic, Art_Tatim_ID) VALUES ('11', '000011', 'Брашно', 'кг', 20, 25, 1), ('12', '000012', 'Квасец', 'кг', 100, 120, 1), ('41', '000041', 'Леб', 'парче', 0, 30, 1), ('42', '000042', 'Кифла', 'парче', 0, 15, 1)")
        Dim prints As New List(Of DataTable)
        OnUi(Sub()
                 Dim f = Make("MatEX__Proizvod_Presm_Stavki_Kolicina")
                 SetM(f, "llojforme", "Insert")
                 SetM(f, "TipDok", "633010")
                 SetM(f, "Pr1", "633010")
                 SetM(f, "Datanal", Date.Today)
                 SetM(f, "BrDok", 1)
                 f.Show()
                 Dim dg2 = CType(GetM(f, "DG2"), DataGridView)
                 For Each m In {New Object() {"000011", 10}, New Object() {"000012", 1}}
                     Dim i = dg2.Rows.Count - If(dg2.AllowUserToAddRows, 1, 0)
                     dg2.Rows.Insert(i)
                     dg2.CurrentCell = dg2.Item(2, i)
                     dg2.Item(0, i).Value = "310010"
                     CallM(f, "ArtID_Kerko", m(0))
                     dg2.Item(6, i).Value = m(1)
                     dg2.Item(8, i).Value = CDbl(m(1)) * CDbl(dg2.Item(7, i).Value)
                 Next
                 SetM(f, "Nab_Cena_Iznos", CallM(f, "Kthe_nab_Cena_Iznos"))
                 Dim dg = CType(GetM(f, "DG"), DataGridView)
                 For Each p In {New Object() {"000041", 40}, New Object() {"000042", 20}}
                     Dim i = dg.Rows.Count - If(dg.AllowUserToAddRows, 1, 0)
                     dg.Rows.Insert(i)
                     dg.CurrentCell = dg.Item(0, i)
                     CallM(f, "ArtID_Kerko_Proizvod", p(0))
                     dg.Item(3, i).Value = p(1)
                     CallM(f, "Matematika_DG_3")
                 Next
                 CType(GetM(f, "Btn_Print"), Button).PerformClick()
             End Sub, New List(Of String), "mk-MK", New Dictionary(Of String, Action(Of Form)) From {{"MatEX_Prodazba_Print", Sub(p)
                                                                                                                                 prints.Add(Printed(p))
                                                                                                                                 prints.Add(SubPrinted(p, "Rpt_Mat_Proizvod_Presmetka1", "RptSQL_Presmetka"))
                                                                                                                                 prints.Add(SubPrinted(p, "Rpt_Mat_Proizvod_RabNal1", "RptSQL_Presmetka"))
                                                                                                                             End Sub}})
        Assert.Equal(3, prints.Count)
        Assert.Equal({"1|Производство"}, prints(0).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Mat_ST_IN_BrDok")) & "|" & CStr(r("Anal_Emri"))).ToArray())
        Assert.Equal({"Леб|40", "Кифла|20"}, prints(1).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Art_Emri")) & "|" & CDbl(r("Mat_ST_IN_Kol"))).ToArray())
        Assert.Equal({"000011|10|200", "000012|1|100"}, prints(2).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Mat_Stavki_Out_Sifra")) & "|" & CDbl(r("Mat_Stavki_Out_Kolicina")) & "|" & CDbl(r("Mat_Stavki_Out_IznosBezDDV"))).ToArray())
    End Sub

    ' Work orders (MatEX_Prodazba_Raboten_Nalog_Stavki opened from its list to change, Печати -> MatEX_Prodazba_Print
    ' "RabotenNalog"): the order is saved again and its print lists its articles (RPT_Raboten_Nalog_Artikli) and its
    ' works (RPT_Raboten_Nalog_Raboti).
    <Fact>
    Public Sub The_work_order_print_lists_its_articles_and_works()
        Dim conn = NewDatabase()
        Logo()
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, 'ДДВ 18', 18); INSERT INTO njesia_pune (NjesiaPune_Konto, NjesiaPune_Emri) VALUES ('663100', 'Сервис');" &
                   "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Cmimi_Pakic, Art_Tatim_ID) VALUES ('11', '000011', 'Филтер', 'парче', 300, 1), ('12', '000012', 'Масло', 'лит', 500, 1);" &
                   "INSERT INTO mat_stavki_isprat_out (Mat_Isprat_Out_FID, Mat_Isprat_Out_TipDok, Mat_Isprat_Out_BrDok, Mat_Isprat_Out_Datum, Mat_Isprat_Out_ProdMesto, Mat_Isprat_Out_Kupuvac, Mat_Isprat_Out_Rbr, Mat_Isprat_Out_Sifra, Mat_Isprat_Out_Naziv, Mat_Isprat_Out_EdMera, Mat_Isprat_Out_Kolicina, Mat_Isprat_Out_DDVStapka, Mat_Isprat_Out_Rabnal, Mat_Isprat_Out_Rabnal_DataOD, Mat_Isprat_Out_Rabnal_DataDO, Mat_Isprat_Out_Rabnal_Rabota, Mat_Isprat_Out_Rabnal_Rabotnici) VALUES " &
                   "('RN1', '000212', 1, NOW(), '663100', '', 1, '000011', 'Филтер', 'парче', 1, 18, 0, NULL, NULL, '', ''), ('RN1', '000212', 1, NOW(), '663100', '', 2, '000012', 'Масло', 'лит', 4, 18, 0, NULL, NULL, '', '')," &
                   "('RN1', '000212', 1, NOW(), '663100', '', 1, '', '', '', 0, 0, 1, CURDATE(), CURDATE(), 'Замена на филтер', 'Марко'), ('RN1', '000212', 1, NOW(), '663100', '', 2, '', '', '', 0, 0, 1, CURDATE(), CURDATE(), 'Замена на масло', 'Марко')")
        Dim prints As New List(Of DataTable)
        OnUi(Sub()
                 Dim f = Make("MatEX_Prodazba_Raboten_Nalog_Stavki")
                 SetM(f, "Par_llojforme", "update")
                 SetM(f, "Par_llojDok", "000212")
                 SetM(f, "Par_ProdMesto", "663100")
                 SetM(f, "Par_Data", Date.Today)
                 SetM(f, "Par_BrDok", 1)
                 SetM(f, "Par_Kupuvac", "")
                 SetM(f, "Par_OldFID", "RN1")
                 SetM(f, "Par_Opis", "")
                 f.Show()
                 CType(GetM(f, "Btn_Print"), Button).PerformClick()
             End Sub, New List(Of String), "mk-MK", New Dictionary(Of String, Action(Of Form)) From {{"MatEX_Prodazba_Print", Sub(p)
                                                                                                                                 prints.Add(Printed(p))
                                                                                                                                 prints.Add(SubPrinted(p, "RpT_Raboten_Nalog_Artikli1", "RPT_SQL2"))
                                                                                                                                 prints.Add(SubPrinted(p, "RpT_Raboten_Nalog_Raboti1", "RPT_SQL3"))
                                                                                                                             End Sub}})
        Assert.Equal(3, prints.Count)
        Assert.Equal({"1|Сервис"}, prints(0).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Mat_Isprat_Out_BrDok")) & "|" & CStr(r("OE_Emri"))).ToArray())
        Assert.Equal({"000011|1", "000012|4"}, prints(1).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Mat_Isprat_Out_Sifra")) & "|" & CDbl(r("Mat_Isprat_Out_Kolicina"))).ToArray())
        Assert.Equal({"Замена на филтер|Марко", "Замена на масло|Марко"}, prints(2).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Mat_Isprat_Out_Rabnal_Rabota")) & "|" & CStr(r("Mat_Isprat_Out_Rabnal_Rabotnici"))).ToArray())
    End Sub

End Class
