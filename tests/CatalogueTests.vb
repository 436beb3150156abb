Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient
Imports Xunit

' Catalogues, orders, production and cooperants: the program's own forms (Jalvelix.exe, which the test project
' references; their members are Friend, so they are reached by reflection) against a database of their own with
' the shipped schema (002_Jalvelix/db/company.sql), on the MariaDB that build.sh starts. Each window runs on a
' thread of its own; the message boxes it shows are read and closed.
Public Class CatalogueTests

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

    Private Shared Function FindRoot() As String
        Dim dir = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While dir IsNot Nothing AndAlso Not File.Exists(Path.Combine(dir.FullName, "002_Jalvelix", "db", "company.sql"))
            dir = dir.Parent
        End While
        Return dir.FullName
    End Function

    ' The tables of this area that the program creates itself at login (Mod_Ndrime_Ne_Baze), as it creates them.
    Private Const CodeTables As String =
        "CREATE TABLE `mat_normativ` ( `normativ_ID` int(11) NOT NULL AUTO_INCREMENT, `normativ_nrintern` varchar(6) DEFAULT '', `normativ_barcode` varchar(15) DEFAULT '', `normativ_nabcena` varchar(1) DEFAULT '', `normativ_rbr` int(11) DEFAULT '0', `normativ_sifra` varchar(6) DEFAULT '', `normativ_naziv` varchar(150) DEFAULT '', `normativ_edmera` varchar(10) DEFAULT '', `normativ_kolicina` double DEFAULT '0', `normativ_Kalo` double DEFAULT '0',  `normativ_fid` varchar(50) DEFAULT '', `normativ_IntMagacin` int(11) DEFAULT '0', `normativ_OrgEd` varchar(6) DEFAULT '', `normativ_cena` double DEFAULT '0', PRIMARY KEY (`normativ_ID`)  ) ENGINE=InnoDB DEFAULT CHARSET=utf8;" &
        "CREATE TABLE `kat_vaga` (`Vaga_ID` int(11) NOT NULL AUTO_INCREMENT,`Vaga_IP_Address` varchar(255) DEFAULT NULL,`Vaga_Pershkrim` varchar(255) DEFAULT NULL,PRIMARY KEY (`Vaga_ID`)) ENGINE=InnoDB DEFAULT CHARSET=utf8;"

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
            Call New MySqlScript(c, File.ReadAllText(Path.Combine(Root, "002_Jalvelix", "db", "company.sql")) & CodeTables).Execute()
        End Using
        Dim settings = CType(Program.GetType("Jalvelix.My.MySettings").GetProperty("Default", Any).GetValue(Nothing), Configuration.ApplicationSettingsBase)
        settings("DBConnStr") = conn
        Return conn
    End Function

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
        o.GetType().GetProperty(name, Any).SetValue(o, value)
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
    Private Shared Sub OnUi(steps As Action, boxes As List(Of String))
        Dim failure As Exception = Nothing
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
                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                        f.Close()
                        f.Dispose()
                    Next
                End Try
            End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        Assert.True(ui.Join(TimeSpan.FromSeconds(90)), "the window did not finish")
        If failure IsNot Nothing Then Throw New Exception("on the window thread", failure)
    End Sub

    Private Shared Function Table(f As Form, grid As String) As DataTable
        Return CType(CType(GetM(f, grid), DataGridView).DataSource, DataTable)
    End Function

    ' Job 44: article groups (RB4). Two groups are saved and read back; one without a name is refused with the message.
    <Fact>
    Public Sub Article_groups_are_saved_and_a_nameless_one_is_refused()
        Dim conn = NewDatabase()
        Dim boxes As New List(Of String)
        OnUi(Sub()
                 Dim f = Make("Mat_Kat_ArtGrupa")
                 f.Show()
                 Dim dt = Table(f, "DG")
                 dt.Rows.Add(Nothing, "Пијалоци")
                 dt.Rows.Add(Nothing, "Храна")
                 Assert.True(CBool(CallM(f, "Snimi")))
                 f.Close()
                 Dim g = Make("Mat_Kat_ArtGrupa")
                 g.Show()
                 Assert.Equal(2, Table(g, "DG").Rows.Count)
                 Table(g, "DG").Rows.Add(Nothing, "")
                 Assert.False(CBool(CallM(g, "Snimi")))
                 g.Close()
             End Sub, boxes)
        Assert.Equal(2L, CLng(Scalar(conn, "SELECT COUNT(*) FROM artgrup")))
        Assert.Equal("Храна", CStr(Scalar(conn, "SELECT ArtGrup_Emri FROM artgrup ORDER BY ArtGrup_ID DESC LIMIT 1")))
        Assert.Contains(boxes, Function(b) b.Contains("назив на групата"))
    End Sub

    ' Job 45: organisational units (RB80). Two units are entered on their card and the list shows them; a code that is
    ' taken already is refused with the message; Update changes the chosen unit.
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
        Assert.Single(boxes.Where(Function(b) b.Contains("Проверете ги полињата")))
    End Sub

    ' Cooperants (Kooperant_main, b_odbitoci): one cooperant's deductions for a month and article are saved with the
    ' cooperant, year, month and article; one without a reason is refused with the message.
    <Fact>
    Public Sub Cooperant_deductions_are_saved_for_the_month_and_a_reasonless_one_is_refused()
        Dim conn = NewDatabase()
        Dim boxes As New List(Of String)
        OnUi(Sub()
                 Dim f = Make("Kooperant_kompenzacii")
                 SetM(f, "Par_KlientID", 7)
                 SetM(f, "Par_Godina", 2024)
                 SetM(f, "Par_Mesec", 3)
                 SetM(f, "Par_Artikal", "000001")
                 f.Show()
                 Dim dt = Table(f, "DG")
                 Dim r1 = dt.NewRow() : r1("Kompenzim_Shkaku") = "Превоз" : r1("Kompenzim_Vlera") = 150.5 : dt.Rows.Add(r1)
                 Dim r2 = dt.NewRow() : r2("Kompenzim_Shkaku") = "Аванс" : r2("Kompenzim_Vlera") = 1000 : dt.Rows.Add(r2)
                 Assert.True(CBool(CallM(f, "Snimi")))
                 Dim r3 = Table(f, "DG").NewRow() : r3("Kompenzim_Vlera") = 10 : Table(f, "DG").Rows.Add(r3)
                 Assert.False(CBool(CallM(f, "Snimi")))
                 f.Close()
             End Sub, boxes)
        Assert.Equal(1150.5, CDbl(Scalar(conn, "SELECT SUM(Kompenzim_Vlera) FROM kat_kompenzim WHERE Kompenzim_KlientID = 7 AND Kompenzim_Viti = 2024 AND Kompenzim_Muaji = 3 AND Kompenzim_Art = '000001'")))
        Assert.Equal(2L, CLng(Scalar(conn, "SELECT COUNT(*) FROM kat_kompenzim")))
        Assert.Contains(boxes, Function(b) b.Contains("образложение и износ"))
    End Sub

    ' Cooperants (Kooperant_main, b_shto_ndales): the charge for every cooperant is handed back only when its reason
    ' and an amount above 0 are given.
    <Fact(Skip:="Kooperant_Shto_shpenzime_all hands the date back through Variables._Datum (Variables.2.vb), which is not in the build yet")>
    Public Sub A_charge_for_all_cooperants_is_handed_back_only_when_valid()
        NewDatabase()
        Dim boxes As New List(Of String)
        Dim bad, good As Double
        OnUi(Sub()
                 Dim f = Make("Kooperant_Shto_shpenzime_all")
                 SetM(f, "Par_Godina", 2024)
                 SetM(f, "Par_Mesec", 3)
                 SetM(f, "Par_Artikal", "000001")
                 f.Show()
                 CType(GetM(f, "t_Obrazlozenie"), Control).Text = "Анализа"
                 CType(GetM(f, "t_Iznos"), Control).Text = "-5"
                 CType(GetM(f, "BTN_PRODOLZI"), Button).PerformClick()
                 bad = CDbl(ModuleField("_Iznos"))
                 CType(GetM(f, "t_Iznos"), Control).Text = "40"
                 CType(GetM(f, "BTN_PRODOLZI"), Button).PerformClick()
                 good = CDbl(ModuleField("_Iznos"))
             End Sub, boxes)
        Assert.Equal(0.0, bad)
        Assert.Equal(40.0, good)
        Assert.Equal("Анализа", CStr(ModuleField("_Obrazlozenie")))
        Assert.Single(boxes.Where(Function(b) b.Contains("Проверете ги полињата")))
    End Sub

    ' Normatives (Mat_Kat_Art_NewPar, btn_normativ): the components are saved under the product's code and the cost of
    ' one unit, quantity times purchase price summed, is handed back; a component without a quantity is refused.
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
                 Dim dt = Table(f, "DG")
                 For Each c In {({"000011", "2"}), ({"000012", "4"})}
                     Dim r = dt.NewRow()
                     r("normativ_sifra") = c(0)
                     r("normativ_kolicina") = CDbl(c(1))
                     r("normativ_cena") = If(c(0) = "000011", 10.0, 2.5)
                     dt.Rows.Add(r)
                 Next
                 Assert.True(CBool(CallM(f, "Snimi")))
                 cost = CDbl(ModuleField("_Iznos"))
                 Dim g = Make("Mat_Kat_Art_Normativ")
                 SetM(g, "Art_Sifra", "000099")
                 g.Show()
                 Assert.Equal(2, Table(g, "DG").Rows.Count)
                 Dim z = Table(g, "DG").NewRow() : z("normativ_sifra") = "000011" : z("normativ_kolicina") = 0 : Table(g, "DG").Rows.Add(z)
                 Assert.False(CBool(CallM(g, "Snimi")))
             End Sub, boxes)
        Assert.Equal(30.0, cost)
        Assert.Equal(2L, CLng(Scalar(conn, "SELECT COUNT(*) FROM mat_normativ WHERE normativ_nrintern = '000099'")))
        Assert.Equal("1,2", CStr(Scalar(conn, "SELECT GROUP_CONCAT(normativ_rbr ORDER BY normativ_rbr) FROM mat_normativ")))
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

    ' Scales (Mat_Kat_art, Вага): the scale articles go to the chosen scale by position; a scale without an address is
    ' refused with the message.
    <Fact>
    Public Sub Scale_articles_are_sent_to_the_chosen_scale()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Cmimi_Pakic_DDV, Art_Vaga, Art_Rest_Poz, Art_Tatim_ID) VALUES ('1', '000021', 'Сирење', 350, 1, 2, 1), ('2', '000022', 'Кашкавал', 620.5, 1, 1, 1), ('3', '000023', 'Сок', 80, 0, 0, 1)")
        Exec(conn, "INSERT INTO kat_vaga (Vaga_IP_Address, Vaga_Pershkrim) VALUES ('127.0.0.1', 'Вага 1'), ('', 'Вага без адреса')")
        Dim dir = Path.Combine(Path.GetTempPath(), "vaga-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Program.GetType("Jalvelix.Variables").GetField("AppStartup", Any).SetValue(Nothing, dir)
        Dim boxes As New List(Of String)
        Dim sent, refused As Boolean
        OnUi(Sub()
                 Dim f = Make("Mat_Kat_Vaga")
                 f.Show()
                 Dim dg = CType(GetM(f, "DG"), DataGridView)
                 dg.CurrentCell = dg.Item(1, 0)
                 sent = CBool(CallM(f, "Isprati"))
                 dg.CurrentCell = dg.Item(1, 1)
                 refused = Not CBool(CallM(f, "Isprati"))
                 f.Close()
             End Sub, boxes)
        Assert.True(sent)
        Assert.True(refused)
        Dim id = CStr(Scalar(conn, "SELECT Vaga_ID FROM kat_vaga WHERE Vaga_IP_Address = '127.0.0.1'"))
        Assert.Equal({"1;000022;Кашкавал;620.50", "2;000021;Сирење;350.00"}, File.ReadAllLines(Path.Combine(dir, "vaga_" & id & ".plu")))
        Assert.Contains(boxes, Function(b) b.Contains("нема IP адреса"))
    End Sub

End Class
