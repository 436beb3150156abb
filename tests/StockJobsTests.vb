Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient
Imports Xunit

' Purchases and stock, the jobs' forms: the program's own forms (Jalvelix.exe, loaded from its build folder) against a database of
' their own with the shipped schema (Jalvelix/db/company.sql), on the MariaDB that build.sh starts. Each window
' runs on a thread of its own; the message boxes it shows are read and closed.
Public Class StockJobsTests

    Private Const Server As String = "server=127.0.0.1;Port=3306;User Id=appuser;password=jalvelix;respect binary flags=false;Persist Security Info=True;SslMode=none;Connection Timeout=5"
    Private Const Any As BindingFlags = BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic

    Private Shared ReadOnly Root As String = FindRoot()
    Private Shared ReadOnly Program As Assembly = Assembly.LoadFrom(Path.Combine(Root, "Jalvelix", "src", "bin", "Debug", "Jalvelix.exe"))

    ' The program registers MySql.Data for the report data sources in its app.config, which this test run does not
    ' read; the same entry goes into the provider table that Mono's DbProviderFactories keeps.
    Shared Sub New()
        Dim table = TryCast(GetType(Common.DbProviderFactories).GetMethod("GetProviderTable", Any).Invoke(Nothing, Nothing), DataTable)
        If table IsNot Nothing AndAlso table.Select("InvariantName = 'MySql.Data.MySqlClient'").Length = 0 Then
            table.Rows.Add("MySQL Data Provider", ".Net Framework Data Provider for MySQL", "MySql.Data.MySqlClient", GetType(MySqlClientFactory).AssemblyQualifiedName)
        End If
    End Sub

    ''' <summary>A company database of its own with the schema; the program's settings point at it.</summary>
    Private Shared Function NewDatabase() As String
        Dim db = "stock_" & Guid.NewGuid().ToString("N").Substring(0, 12)
        Using admin As New MySqlConnection(Server)
            admin.Open()
            Call New MySqlCommand("CREATE DATABASE `" & db & "` CHARACTER SET utf8", admin).ExecuteNonQuery()
        End Using
        Dim conn = Server & ";database=" & db
        Using c As New MySqlConnection(conn)
            c.Open()
            Call New MySqlScript(c, File.ReadAllText(Path.Combine(Root, "Jalvelix", "db", "company.sql"))).Execute()
        End Using
        Dim settings = CType(Program.GetType("Jalvelix.My.MySettings").GetProperty("Default", Any).GetValue(Nothing), Configuration.ApplicationSettingsBase)
        settings("DBConnStr") = conn
        settings("Prg_Database") = db
        Return conn
    End Function

    ''' <summary>The schema upgrade that the program runs at login (Mod_Ndrime_Ne_Baze.Ndro_Databazat): the tables it creates itself.</summary>
    Private Shared Sub Upgrade()
        Program.GetType("Jalvelix.Mod_Ndrime_Ne_Baze").GetMethod("Ndro_Databazat", Any).Invoke(Nothing, Nothing)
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
        o.GetType().GetProperty(name, Any).SetValue(o, value)
    End Sub

    Private Shared Sub SetValue(f As Form, control As String, value As Object)
        Dim c = GetM(f, control)
        c.GetType().GetProperty("Value").SetValue(c, value)
    End Sub

    Private Shared Sub Click(f As Form, button As String)
        CType(GetM(f, button), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Runs the steps on a window thread; every message box shown meanwhile is closed and its texts are kept in
    ''' <paramref name="boxes"/>; a window the steps open modally whose class <paramref name="dialogs"/> names is
    ''' handed, once, to its action (which closes it).
    ''' </summary>
    Private Shared Sub OnUi(steps As Action, boxes As List(Of String), Optional dialogs As Dictionary(Of String, Action(Of Form)) = Nothing)
        Dim failure As Exception = Nothing
        Dim seen As New Dictionary(Of Form, Date)
        Dim ui As New Thread(
            Sub()
                Dim watch As New System.Windows.Forms.Timer With {.Interval = 100}
                AddHandler watch.Tick,
                    Sub()
                        Dim open = Application.OpenForms.Cast(Of Form).ToList()
                        Dim boxOpen = open.Any(Function(x) x.GetType().FullName.Contains("MessageBox"))
                        For Each f As Form In open
                            If f.GetType().FullName.Contains("MessageBox") Then
                                Dim texts = f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).
                                    Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) CStr(x.GetValue(f)))
                                SyncLock boxes
                                    boxes.Add(f.Text & " | " & String.Join(" | ", texts))
                                End SyncLock
                                f.Close()
                            ElseIf dialogs IsNot Nothing AndAlso dialogs.ContainsKey(f.GetType().Name) AndAlso f.Visible Then
                                ' a window is handed on once it has loaded: seen for a while with no message box over it
                                If Not seen.ContainsKey(f) Then seen(f) = Now
                                If boxOpen OrElse seen(f) = Date.MinValue OrElse Now - seen(f) < TimeSpan.FromMilliseconds(300) Then Continue For
                                seen(f) = Date.MinValue
                                Try
                                    dialogs(f.GetType().Name)(f)
                                Catch ex As Exception
                                    failure = ex
                                    f.Close()
                                End Try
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
                End Try
            End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        Assert.True(ui.Join(TimeSpan.FromSeconds(90)), "the window did not finish")
        If failure IsNot Nothing Then Throw New Exception("on the window thread", failure)
    End Sub

    Private Shared Function Grid(f As Form) As DataGridView
        Return CType(GetM(f, "DG"), DataGridView)
    End Function


    ''' <summary>The rows that a print window's report viewer shows.</summary>
    Private Shared Function Printed(f As Form) As DataTable
        Dim viewer = CType(GetM(f, "ReportViewer1"), Control)
        Dim t = CType(GetM(viewer, "Rows"), DataTable)
        Assert.True(t IsNot Nothing, String.Join(" ", viewer.Controls.Cast(Of Control).Select(Function(c) c.Text)))
        Return t.Copy()
    End Function

    ''' <summary>
    ''' The company logo that the label prints read as AppStartup & "\" & Firma_Emri & ".jpg"; Mono's GDI+ takes that
    ''' name as it is written, so the picture is put there under that literal name too.
    ''' </summary>
    Private Shared Sub Logo()
        Dim folder = Path.Combine(Path.GetTempPath(), "stock-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        Directory.CreateDirectory(folder)
        Program.GetType("Jalvelix.Variables").GetField("AppStartup", Any).SetValue(Nothing, folder)
        Dim settings = CType(Program.GetType("Jalvelix.My.MySettings").GetProperty("Default", Any).GetValue(Nothing), Configuration.ApplicationSettingsBase)
        settings("Firma_Emri") = "Demo"
        Using bmp As New Drawing.Bitmap(10, 10)
            bmp.Save(Path.Combine(folder, "Demo.jpg"), Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        Process.Start("cp", "'" & Path.Combine(folder, "Demo.jpg") & "' '" & folder & "\Demo.jpg'").WaitForExit()
    End Sub

    Private Shared Function Rows(f As Form) As List(Of Object())
        Dim l As New List(Of Object())
        For Each r As DataGridViewRow In Grid(f).Rows
            If r.IsNewRow Then Continue For
            l.Add(r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value).ToArray())
        Next
        Return l
    End Function

    ''' <summary>Types each line's article code and quantity into a new row of an items form's grid, each cell ended as the
    ''' form's CellEndEdit ends it.</summary>
    Private Shared Sub TypeLines(f As Form, lines As Object()())
        Dim g = Grid(f)
        Dim edit = If(f.GetType().GetMethod("DG_CellEndEdit", Any), f.GetType().GetMethod("DG_CellEndEdit1", Any))
        For Each line In lines
            Dim r = g.Rows.Add()
            For Each c In {1, 4}
                g.CurrentCell = g.Item(c, r)
                g.Item(c, r).Value = line(If(c = 1, 0, 1))
                edit.Invoke(f, {g, New DataGridViewCellEventArgs(c, r)})
            Next
        Next
    End Sub

    ' The stock windows start from the main window: each stock button's handler opens its window (in the
    ' KNIG edition the calculation button opens Mat_Kalkulacija and RB96 the cost invoices).
    <Fact>
    Public Sub The_main_windows_stock_buttons_open_their_jobs_windows()
        NewDatabase()
        Dim settings = CType(Program.GetType("Jalvelix.My.MySettings").GetProperty("Default", Any).GetValue(Nothing), Configuration.ApplicationSettingsBase)
        Dim buttons = {({"", "RadButtonElement20", "MatEX_PLT_Browse"}), ({"", "RadButtonElement22", "Vlezni_Devizni_Kal_Browse"}),
                       ({"", "RadButtonElement21", "MatEX_Vlezni_Priemnici_Browse"}), ({"", "RadButtonElement128", "MatEX__Priemnici_Browse"}),
                       ({"", "RadButtonElement36", "MatEX_Nivelacija_Browse"}), ({"", "RadButtonElement34", "MatEX_Popis_Stavki_Par"}),
                       ({"", "RadButtonElement35", "Mat_EX_Kontrolen_Popis_Browse"}), ({"", "RadButtonElement29", "Mat_Zal_Par"}),
                       ({"", "RadButtonElement30", "Mat_Materijalna_Kartica"}), ({"", "RadButtonElement11", "MatEX_Trgovska_Kniga_Par"}),
                       ({"KNIG", "RadButtonElement20", "Mat_Kalkulacija"}), ({"KNIG", "RadButtonElement96", "Mat_Vlezni_Trosoci_Browse"})}
        Dim opened As New List(Of Form)
        Dim dialogs As New Dictionary(Of String, Action(Of Form))
        For Each b In buttons
            dialogs(b(2)) = Sub(f)
                                opened.Add(f)
                                f.Close()
                            End Sub
        Next
        Dim boxes As New List(Of String)
        Dim edition = settings("Prg_llojProgrami")
        OnUi(Sub()
                 ' the program runs in its own language's culture (README: LANG=mk_MK.UTF-8); its windows build dates from text
                 Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("mk-MK")
                 Dim w = Make("Jalvelix_New_Start")
                 For Each b In buttons
                     settings("Prg_llojProgrami") = If(b(0) = "", "ALL", b(0))
                     Dim button = GetM(w, b(1))
                     button.GetType().GetMethod("PerformClick", Type.EmptyTypes).Invoke(button, Nothing)
                 Next
                 ' (disposed here on their own thread: a modal window is not disposed by closing it)
                 For Each f In opened
                     f.Dispose()
                 Next
                 w.Dispose()
                 settings("Prg_llojProgrami") = edition
             End Sub, boxes, dialogs)
        Assert.Equal(buttons.Select(Function(b) b(2)).ToArray(), opened.Select(Function(f) f.GetType().Name).ToArray())
        Assert.True(Not boxes.Any(Function(b) b.Contains("Exception")), String.Join(" // ", boxes))
    End Sub

    ' Material card (RB30). The article's movements at the sales point (receipts in, an invoice and a till sale
    ' out) come in date order with the quantity and value balances after each, for the article picked from the list; an
    ' article not chosen is refused.
    <Fact>
    Public Sub Material_card_lists_the_movements_with_their_balances()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Cmimi_Furnizues) VALUES ('4000000000011', '000011', 'Сок', 'ком', 5)")
        Exec(conn, "INSERT INTO mat_stavki_in (Mat_ST_IN_TipDok, Mat_ST_IN_BrDok, Mat_ST_IN_Datum, Mat_ST_IN_Pr1, Mat_ST_IN_Sifra, Mat_ST_IN_Kol, Mat_ST_IN_KEdinCenBezDDV, Mat_ST_IN_PCenaBezDDV, Mat_St_In_Usluga) VALUES " &
                   "('663001', 1, '2026-03-01', '663100', '000011', 10, 4, 7, 0), ('663001', 2, '2026-03-10', '663100', '000011', 5, 6, 7, 0), ('663001', 3, '2026-03-02', '663200', '000011', 99, 1, 1, 0)")
        Exec(conn, "INSERT INTO mat_stavki_out (Mat_Stavki_Out_TipDok, Mat_Stavki_Out_BrDok, Mat_Stavki_Out_Datum, Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_CenaBezDDV, Mat_Stavki_Out_Nab_Cena_BezDDV, Mat_Stavki_Out_Usluga) VALUES " &
                   "('663600', 7, '2026-03-05', '663100', '000011', 3, 7, 4, 0)")
        Exec(conn, "INSERT INTO mat_stavki_out_kasa (Mat_Stavki_Out_Kasa_TipDok, Mat_Stavki_Out_Kasa_BrDok, Mat_Stavki_Out_Kasa_Datum, Mat_Stavki_Out_Kasa_ProdMesto, Mat_Stavki_Out_Kasa_Sifra, Mat_Stavki_Out_Kasa_Kolicina, Mat_Stavki_Out_Kasa_ProCenaBezDDV, Mat_Stavki_Out_Kasa_Usluga) VALUES " &
                   "('663700', 1, '2026-03-12', '663100', '000011', 2, 7, 0)")
        Dim boxes As New List(Of String)
        Dim card As List(Of Object()) = Nothing
        Dim zal As Object = Nothing
        Dim dialogs As New Dictionary(Of String, Action(Of Form)) From {{"Mat_Materijalna_Kartica_Browse", Sub(f)
                                                                                                                 card = Rows(f)
                                                                                                                 zal = GetM(GetM(f, "txt_Zal"), "Value")
                                                                                                                 f.Close()
                                                                                                             End Sub}}
        OnUi(Sub()
                 Dim p = Make("Mat_Materijalna_Kartica")
                 p.Show()
                 SetValue(p, "cmb_Art", Nothing)
                 Click(p, "btn_prodolzi")
                 ' the article picked from the list (it has no model)
                 SetValue(p, "cmb_Art", "000011")
                 SetValue(p, "cmb_ProdMesto", "663100")
                 SetValue(p, "cmb_dataOD", New Date(2026, 1, 1))
                 SetValue(p, "cmb_DataDo", New Date(2026, 12, 31))
                 Click(p, "btn_prodolzi")
                 p.Close()
             End Sub, boxes, dialogs)
        Assert.Equal(4, card.Count)
        Assert.Equal({10.0, 7.0, 12.0, 10.0}, card.Select(Function(r) CDbl(r(7))).ToArray())
        Assert.Equal({40.0, 28.0, 58.0, 48.0}, card.Select(Function(r) CDbl(r(12))).ToArray())
        Assert.Equal(10.0, CDbl(zal))
        Assert.Single(boxes.Where(Function(b) b.Contains("Провберете ги полињата")))
    End Sub

    ' The material card's print in both languages (Prg_Print_Jazik MKSQ), with the value columns and without
    ' them (Prg_Fin_Nalozi 1 and 0): the output total is captioned as the output total.
    <Fact>
    Public Sub Material_cards_bilingual_print_captions_the_output_total()
        NewDatabase()
        Dim settings = CType(Program.GetType("Jalvelix.My.MySettings").GetProperty("Default", Any).GetValue(Nothing), Configuration.ApplicationSettingsBase)
        Dim was = {settings("Prg_Print_Jazik"), settings("Prg_Fin_Nalozi")}
        Dim boxes As New List(Of String)
        Dim captions As New List(Of String)
        Dim dialogs As New Dictionary(Of String, Action(Of Form)) From {{"MatEX_Prodazba_Print", Sub(p)
                                                                                                      Dim report = GetM(GetM(GetM(p, "ReportViewer1"), "ReportSource"), "ReportDocument")
                                                                                                      captions.Add(CStr(GetM(GetM(report, "t_J_Vkupno_Vlez"), "Value")) & " | " & CStr(GetM(GetM(report, "t_J_Vkupno_Izlez"), "Value")))
                                                                                                      p.Close()
                                                                                                  End Sub}}
        settings("Prg_Print_Jazik") = "MKSQ"
        Try
            OnUi(Sub()
                     For Each fin In {CByte(1), CByte(0)}
                         settings("Prg_Fin_Nalozi") = fin
                         Dim k = Make("Mat_Materijalna_Kartica_Browse")
                         For Each kv In {({"Par_Art", "000011"}), ({"Par_ProdMesto", "663100"}), ({"Par_TipDokIN", ""}), ({"Par_TipDokOUT", ""})}
                             SetM(k, kv(0), kv(1))
                         Next
                         SetM(k, "Par_DataPrej", New Date(2026, 1, 1))
                         SetM(k, "Par_DataDeri", New Date(2026, 12, 31))
                         k.Show()
                         Click(k, "btn_print")
                         k.Close()
                     Next
                 End Sub, boxes, dialogs)
        Finally
            settings("Prg_Print_Jazik") = was(0)
            settings("Prg_Fin_Nalozi") = was(1)
        End Try
        Assert.Equal(Enumerable.Repeat("Вкупно Влез / Gjith. Hyrje | Вкупно Излез / Gjith. Dalje", 2), captions)
    End Sub

    ' Foreign-currency purchase calculation (RB22). Two lines in euros are turned into denars at the rate, the
    ' customs and the costs are spread by value and the lines and the document are saved, listed and printed; a line
    ' without a quantity is refused with the message.
    <Fact>
    Public Sub Foreign_currency_calculation_spreads_customs_and_costs_and_is_saved_listed_and_printed()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('220001', 'Добавувач 1')")
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, '18', 18)")
        Exec(conn, "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Tatim_ID, Art_Cmimi_Pakic) VALUES ('4000000000011', '000011', 'Сок', 'ком', 1, 200), ('4000000000012', '000012', 'Вода', 'ком', 1, 300)")
        Dim boxes As New List(Of String)
        Dim lista As List(Of Object()) = Nothing
        Dim pecaten As DataTable = Nothing
        OnUi(Sub()
                 Dim f = Make("Vlezni_Devizni_Kal_Stavki")
                 For Each kv In {({"Par_LlojForme", "Insert"}), ({"Par_PrimenoVo1", "663100"}), ({"Par_Dobavuvac", "220001"}), ({"Par_BrFakturaDev", "INV-9"}), ({"Par_Valuta", "EUR"}), ({"Par_FID", ""})}
                     SetM(f, kv(0), kv(1))
                 Next
                 SetM(f, "Par_Datum", New Date(2026, 5, 4))
                 SetM(f, "Par_Kurs", 61.5)
                 SetM(f, "Par_Iznoscarina232", 123.0)
                 SetM(f, "Par_TransportIznos", 100.0)
                 SetM(f, "Par_OsigIznos", 50.0)
                 f.Show()
                 Dim g = Grid(f)
                 g.Rows.Add("000011", Nothing, Nothing, 10, 2)
                 g.Rows.Add("000012", Nothing, Nothing, 0, 4)
                 Assert.False(CBool(f.GetType().GetMethod("Snimi").Invoke(f, Nothing)))
                 g.Item(3, 1).Value = 5
                 f.GetType().GetMethod("Artikal_Vo_Red", Any).Invoke(f, {0})
                 f.GetType().GetMethod("Artikal_Vo_Red", Any).Invoke(f, {1})
                 Assert.True(CBool(f.GetType().GetMethod("Snimi").Invoke(f, Nothing)))
                 f.Close()
                 Dim b = Make("Vlezni_Devizni_Kal_Browse")
                 b.Show()
                 SetValue(b, "cmb_OD", New Date(2026, 1, 1))
                 SetValue(b, "cmb_Do", New Date(2026, 12, 31))
                 Click(b, "btn_Osvezi")
                 lista = Rows(b)
                 Click(b, "btn_print")
                 b.Close()
             End Sub, boxes, New Dictionary(Of String, Action(Of Form)) From {{"MatEX_Prodazba_Print", Sub(p)
                                                                                                             pecaten = Printed(p)
                                                                                                             p.Close()
                                                                                                         End Sub}})
        ' the list shows the calculation and its print (btn_print, MatEX_Prodazba_Print "Mat_Kalkulacija_Devizna") lists it
        Assert.Single(lista)
        Assert.Equal("INV-9", CStr(lista(0)(6)))
        Assert.Single(pecaten.Rows)
        Assert.Single(boxes.Where(Function(b) b.Contains("Проверете ги внесените податоците")))
        Dim t As New DataTable
        Using c As New MySqlConnection(conn)
            Call New MySqlDataAdapter("SELECT Mat_ST_IN_Sifra, Mat_ST_IN_DevIznos, Mat_ST_IN_DevCarina, Mat_ST_IN_DevTrosoci, Mat_ST_IN_KIznosBezDDV, Mat_ST_IN_KEdinCenBezDDV, Mat_ST_IN_DDVStapka, Mat_ST_IN_BrDok FROM mat_stavki_in WHERE Mat_ST_IN_TipDok = '000007' ORDER BY Mat_ST_IN_Rbr", c).Fill(t)
        End Using
        Assert.Equal(2, t.Rows.Count)
        Assert.Equal({20.0, 20.0}, t.Rows.Cast(Of DataRow).Select(Function(r) CDbl(r(1))).ToArray())
        Assert.Equal({61.5, 61.5}, t.Rows.Cast(Of DataRow).Select(Function(r) CDbl(r(2))).ToArray())
        Assert.Equal({75.0, 75.0}, t.Rows.Cast(Of DataRow).Select(Function(r) CDbl(r(3))).ToArray())
        Assert.Equal({1366.5, 1366.5}, t.Rows.Cast(Of DataRow).Select(Function(r) CDbl(r(4))).ToArray())
        Assert.Equal({136.65, 273.3}, t.Rows.Cast(Of DataRow).Select(Function(r) CDbl(r(5))).ToArray())
        Assert.Equal(18.0, CDbl(t.Rows(0)(6)))
        Assert.Equal(1, CInt(t.Rows(0)(7)))
        Assert.Equal(2733.0, CDbl(Scalar(conn, "SELECT Mat_FinDok_IznosBezDDV FROM mat_findok WHERE Mat_FinDok_TipDok = '000007'")))
        Assert.Equal("EUR", CStr(Scalar(conn, "SELECT Mat_FinDok_DevValuta FROM mat_findok WHERE Mat_FinDok_TipDok = '000007'")))
    End Sub

    ' The foreign-currency purchase calculations' list (RB22): the costing of the list's first row is printed from its menu item, and the
    ' equipment picker offers the 013 accounts with the 010-012 ones.
    <Fact>
    Public Sub Foreign_currency_calculations_list_prints_its_first_row_and_offers_the_013_equipment_accounts()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('220001', 'Добавувач 1'), ('663100', 'Продавница 1'), ('012100', 'Опрема 1'), ('013100', 'Опрема 2')")
        Exec(conn, "INSERT INTO mat_findok (Mat_FinDok_TipDok, Mat_FinDok_BrDok, Mat_FinDok_DataDok, Mat_FinDok_KontoPr1, Mat_FinDok_Dobavuvac, Mat_FinDok_FID) VALUES ('000007', 1, CURDATE(), '663100', '220001', 'D1')")
        Exec(conn, "INSERT INTO mat_stavki_in (Mat_ST_IN_TipDok, Mat_ST_IN_BrDok, Mat_ST_IN_FID, Mat_ST_IN_DevParKurs) VALUES ('000007', 1, 'D1', 61.5)")
        Dim boxes As New List(Of String)
        Dim oprema As String() = Nothing
        Dim pecaten As String = Nothing
        OnUi(Sub()
                 Dim b = Make("Vlezni_Devizni_Kal_Browse")
                 b.Show()
                 oprema = CType(GetM(GetM(b, "cmb_Oprema"), "DataSource"), DataSet).Tables(0).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).OrderBy(Function(k) k).ToArray()
                 SetValue(b, "cmb_OD", Now.Date.AddDays(-1))
                 SetValue(b, "cmb_Do", Now.Date.AddDays(1))
                 Click(b, "btn_Osvezi")
                 Grid(b).CurrentCell = Grid(b).Item(0, 0)
                 CType(GetM(b, "ШтампајToolStripMenuItem"), ToolStripMenuItem).PerformClick()
                 b.Close()
             End Sub, boxes, New Dictionary(Of String, Action(Of Form)) From {{"Vlezni_Devizni_Kal_Print", Sub(p)
                                                                                                                pecaten = CStr(GetM(p, "Par_FID"))
                                                                                                                p.Close()
                                                                                                            End Sub}})
        Assert.Equal({"012100", "013100"}, oprema)
        Assert.True(pecaten = "D1", String.Join(" // ", boxes))
    End Sub

    ' Goods receipts (RB128) and cost invoices (LBFin 14). The receipts list shows one row per
    ' document with its total; the cost invoices list shows the cost documents of the period and not the others; a
    ' receipt header without its fields is refused with the message.
    <Fact>
    Public Sub Receipts_and_cost_invoices_are_listed_and_an_empty_receipt_header_is_refused()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('220001', 'Добавувач 1')")
        Exec(conn, "INSERT INTO mat_stavki_in (Mat_ST_IN_TipDok, Mat_ST_IN_BrDok, Mat_ST_IN_Datum, Mat_ST_IN_Pr1, Mat_ST_IN_Dobavuvac, Mat_ST_IN_BrFaktura, Mat_ST_IN_FID, Mat_ST_IN_Sifra, Mat_ST_IN_KIznosSoDDV) VALUES " &
                   "('000005', 1, NOW(), '310100', '220001', 'P-1', 'F1', '000011', 100), ('000005', 1, NOW(), '310100', '220001', 'P-1', 'F1', '000012', 50), ('000005', 2, NOW(), '310100', '220001', 'P-2', 'F2', '000011', 70)")
        Exec(conn, "INSERT INTO mat_findok (Mat_FinDok_TipDok, Mat_FinDok_BrDok, Mat_FinDok_DataDok, Mat_FinDok_Dobavuvac, Mat_FinDok_BrFakturaVlez, Mat_FinDok_IznosSoDDV, Mat_FinDok_FID) VALUES " &
                   "('000003', 1, CURDATE(), '220001', 'T-1', 118, 'C1'), ('000003', 2, CURDATE(), '220001', 'T-2', 59, 'C2'), ('000001', 1, CURDATE(), '220001', 'K-1', 10, 'K1')")
        Dim boxes As New List(Of String)
        Dim priem As List(Of Object()) = Nothing
        Dim tros As List(Of Object()) = Nothing
        OnUi(Sub()
                 Dim b = Make("MatEX__Priemnici_Browse")
                 b.Show()
                 priem = Rows(b)
                 b.Close()
                 Dim t = Make("Mat_Vlezni_Trosoci_Browse")
                 t.Show()
                 tros = Rows(t)
                 t.Close()
                 Dim p = Make("MatEX__Vlezni_Priemnici_Par")
                 SetM(p, "Par_llojforme", "Insert")
                 p.Show()
                 Click(p, "btn_stavki")
                 p.Close()
             End Sub, boxes)
        Assert.Equal(2, priem.Count)
        Assert.Equal({70.0, 150.0}, priem.Select(Function(r) CDbl(r(8))).ToArray())
        Assert.Equal(2, tros.Count)
        Assert.Equal({"T-2", "T-1"}, tros.Select(Function(r) CStr(r(6))).ToArray())
        Assert.Contains(boxes, Function(x) x.Contains("Провберете ги полињата"))
    End Sub

    ' A receipt opened again from the list: its header shows the stored document type (one of the 500000
    ' accounts), not the 000005 that a new receipt starts with.
    <Fact>
    Public Sub A_receipt_opened_again_keeps_its_document_type()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('220001', 'Добавувач 1'), ('310100', 'Магацин 1'), ('5000001', 'Приемници 2')")
        Exec(conn, "INSERT INTO mat_stavki_in (Mat_ST_IN_TipDok, Mat_ST_IN_BrDok, Mat_ST_IN_Datum, Mat_ST_IN_DatumPLateno, Mat_ST_IN_Pr1, Mat_ST_IN_Dobavuvac, Mat_ST_IN_BrFaktura, Mat_ST_IN_FID, Mat_ST_IN_Sifra) " &
                   "VALUES ('5000001', 3, NOW(), NOW(), '310100', '220001', 'P-3', 'F3', '000011')")
        Dim boxes As New List(Of String)
        Dim tip As Object = Nothing
        OnUi(Sub()
                 Dim p = Make("MatEX__Vlezni_Priemnici_Par")
                 SetM(p, "Par_llojforme", "Update")
                 SetM(p, "Par_OldFID", "F3")
                 SetM(p, "Par_BrDok", 3)
                 p.Show()
                 tip = GetM(GetM(p, "cmb_vrsta_Dok"), "Value")
                 p.Close()
             End Sub, boxes)
        Assert.True("5000001" = CStr(tip), CStr(tip) & " // " & String.Join(" // ", boxes))
    End Sub

    ' A receipt line whose quantity is typed as 0, then its price with VAT: the net unit price follows the
    ' prices (no discount here), not 0 / 0.
    <Fact>
    Public Sub A_receipt_line_of_quantity_zero_keeps_its_net_unit_price()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('220001', 'Добавувач 1'), ('310100', 'Магацин 1')")
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, '18', 18)")
        Exec(conn, "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Tatim_ID, Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV) VALUES ('4000000000011', '000011', 'Сок', 'ком', 1, 100, 118, 50, 59)")
        Dim boxes As New List(Of String)
        Dim neto As New List(Of Object)
        OnUi(Sub()
                 Upgrade()
                 Dim f = Make("MatEX__Vlezni_Priemnici_Stavki")
                 For Each kv In {({"llojforme", "Insert"}), ({"TipDok", "000005"}), ({"Pr1", "310100"}), ({"dobavuvac", "220001"}), ({"FakturaBr", "P-9"}), ({"Par_Old_FID", ""})}
                     SetM(f, kv(0), kv(1))
                 Next
                 SetM(f, "Datanal", Now)
                 SetM(f, "Par_DatumPlateno", Now.Date)
                 f.Show()
                 Dim g = Grid(f)
                 g.Rows.Add()
                 For Each c In {({1, "11"}), ({4, 0}), ({6, 118})}
                     EditCell(f, CInt(c(0)), 0, c(1))
                     neto.Add(g.Item(9, 0).Value)
                 Next
                 f.Close()
             End Sub, boxes)
        Assert.True({50.0, 50.0, 118.0}.SequenceEqual(neto.Select(Function(x) CDbl(x))), String.Join(" ", neto) & " // " & String.Join(" // ", boxes))
    End Sub

    ' Goods receipts in the KNIG edition (Mat_Vlezni_Priemnici_Par, a VAT-registered company): a receipt header at a 660 account
    ' with all four 669 parts, once from a supplier outside VAT (no bases) and once with an 18% base, is posted as a
    ' balanced journal entry, the 660 cost and 669000 taking the same 669 parts.
    <Fact>
    Public Sub A_receipt_header_at_a_660_account_posts_its_669_parts_balanced()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('220001', 'Добавувач 1'), ('660100', 'Продавница 1')")
        Dim settings = CType(Program.GetType("Jalvelix.My.MySettings").GetProperty("Default", Any).GetValue(Nothing), Configuration.ApplicationSettingsBase)
        Dim edbmk = settings("Firma_EdbMK")
        Dim boxes As New List(Of String)
        Dim razlika As New List(Of Double)
        OnUi(Sub()
                 Upgrade()
                 boxes.Clear()
                 settings("Firma_EdbMK") = "1"
                 For Each osnova In {0.0, 1000.0}
                     Dim p = Make("Mat_Vlezni_Priemnici_Par")
                     SetM(p, "llojforme", "insert")
                     p.Show()
                     SetValue(p, "cmb_usluga", "660100")
                     p.GetType().GetMethod("cmb_usluga_Leave", Any).Invoke(p, {p, EventArgs.Empty})
                     SetValue(p, "cmb_Dobavuvac", "220001")
                     CType(GetM(p, "txt_fakturabr"), Control).Text = "P-" & osnova
                     CType(GetM(p, "chk_dob"), CheckBox).Checked = (osnova = 0)
                     SetValue(p, "txt_Pren_DDV18", osnova * 0.18)
                     SetValue(p, "txt_Osn_18", osnova)
                     SetValue(p, "txt_IznosFaktura", If(osnova = 0, 100.0, osnova * 1.18))
                     For Each kv In {({"txt_6690", 10.0}), ({"txt_66910", 20.0}), ({"txt_6695", 5.0}), ({"txt_66918", 18.0})}
                         SetValue(p, CStr(kv(0)), kv(1))
                     Next
                     p.GetType().GetMethod("txt_IznosFaktura_Leave", Any).Invoke(p, {p, EventArgs.Empty})
                     Click(p, "btn_prodolzi")
                     razlika.Add(CDbl(Scalar(conn, "SELECT ROUND(SUM(Fin_Stav_Dolzi) - SUM(Fin_Stav_Pobaruva), 2) FROM fin_stav")))
                 Next
                 settings("Firma_EdbMK") = edbmk
             End Sub, boxes)
        Assert.True(boxes.Count = 0, String.Join(" // ", boxes))
        Assert.Equal({0.0, 0.0}, razlika.ToArray())
        Assert.Equal(106.0, CDbl(Scalar(conn, "SELECT SUM(Fin_Stav_Pobaruva) FROM fin_stav WHERE Fin_Stav_KonPlan_Anal_ID = '669000'")))
    End Sub

    ' Goods receipts in the KNIG edition (LBFin 13, Mat_Vlezni_Priemnici_Browse -> _Par -> Mat_Vlezni_Priemnici_Stavki), a receipt
    ' of a 660 shop with transport costs and plan prices (Prg_Odluka_NabCeni 3): a first line whose article has no price
    ' yet costs 0, not 0 / 0; the plan differences are amount less plan; the line's VAT under the grid is the unit VAT;
    ' a plan price typed on one line leaves the other line's VAT rate as it was; and an amount typed under a discount
    ' becomes the amount after it.
    <Fact>
    Public Sub A_shop_receipt_keeps_each_lines_rate_and_figures_when_its_plan_price_changes()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('220001', 'Добавувач 1'), ('660100', 'Продавница 1')")
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, '18', 18), (2, '5', 5)")
        Exec(conn, "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Tatim_ID, Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV, Art_Cmimi_Shumic, Art_Cmimi_Shumic_DDV, Art_Cmimi_Plan_Furn, Art_Cmimi_Plan_Shit) VALUES " &
                   "('4000000000011', '000011', 'Сок', 'ком', 1, 50, 59, 70, 82.6, 40, 60), ('4000000000012', '000012', 'Вода', 'ком', 2, 0, 0, 20, 21, 4, 0)")
        Dim settings = CType(Program.GetType("Jalvelix.My.MySettings").GetProperty("Default", Any).GetValue(Nothing), Configuration.ApplicationSettingsBase)
        Dim was = {settings("Firma_EdbMK"), settings("Prg_Odluka_NabCeni")}
        settings("Firma_EdbMK") = "1"
        settings("Prg_Odluka_NabCeni") = CByte(3)
        Dim boxes As New List(Of String)
        Dim seen As New List(Of Object)
        Try
            OnUi(Sub()
                     Dim f = Make("Mat_Vlezni_Priemnici_Stavki")
                     For Each kv In {({"llojforme", "Insert"}), ({"TipDok", "000005"}), ({"Pr1", "660100"}), ({"dobavuvac", "220001"}), ({"FakturaBr", "P-9"})}
                         SetM(f, kv(0), kv(1))
                     Next
                     SetM(f, "Datanal", Now)
                     SetM(f, "Par_TransportIznos", 10.0)
                     f.Show()
                     Dim g = Grid(f)
                     Dim typeCell = Sub(r As Integer, c As Integer, v As Object)
                                    If r = g.Rows.Count - 1 Then g.Rows.Add()
                                    EditCell(f, c, r, v)
                                End Sub
                     Dim cell = Function(c As Integer, r As Integer) CDbl(g.Item(c, r).Value)
                     typeCell(0, 1, "12")
                     seen.Add(cell(11, 0))
                     typeCell(1, 1, "11")
                     seen.AddRange({cell(37, 0), cell(37, 1), cell(38, 1)})
                     typeCell(1, 33, 45)
                     seen.AddRange({cell(16, 0), cell(37, 0), cell(37, 1), cell(38, 1)})
                     seen.AddRange({GetM(GetM(f, "A_IznosDDV"), "Value"), GetM(GetM(f, "A_CenaSoDDV"), "Value")})
                     typeCell(1, 7, 10)
                     typeCell(1, 12, 100)
                     seen.AddRange({cell(12, 1), cell(9, 1) * cell(4, 1)})
                     f.Close()
                 End Sub, boxes)
        Finally
            settings("Firma_EdbMK") = was(0)
            settings("Prg_Odluka_NabCeni") = was(1)
        End Try
        ' the first line's cost price; the plan differences (amount 0 against plan 4; 50 against 40, then 45; sale 70
        ' against plan 60); the first line's rate after the plan price; the second line's unit VAT and price with VAT;
        ' its amount typed as 100 under a 10 % discount, then the amount after the discount, as unit price times quantity
        Assert.True({0.0, -4.0, 10.0, 10.0, 5.0, -4.0, 5.0, 10.0, 9.0, 59.0, 90.0, 90.0}.SequenceEqual(seen.Select(Function(x) CDbl(x))),
                    String.Join(" ", seen) & " // " & String.Join(" // ", boxes))
    End Sub

    ' Incoming goods calculation (RB20). The calculations of the period are listed one row per document with
    ' their totals; a calculation header without a supplier is refused with the message.
    <Fact>
    Public Sub Calculations_are_listed_and_a_header_without_supplier_is_refused()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('220001', 'Добавувач 1'), ('663100', 'Продавница 1')")
        Exec(conn, "INSERT INTO mat_stavki_in (Mat_ST_IN_TipDok, Mat_ST_IN_BrDok, Mat_ST_IN_Datum, Mat_ST_IN_Pr1, Mat_ST_IN_Dobavuvac, Mat_ST_IN_BrFaktura, Mat_ST_IN_FID, Mat_ST_IN_Sifra, Mat_ST_IN_Kol, Mat_ST_IN_KIznosBezDDV, Mat_ST_IN_KIznosSoDDV) VALUES " &
                   "('663001', 1, NOW(), '663100', '220001', 'F-1', 'P1', '000011', 2, 100, 118), ('663001', 1, NOW(), '663100', '220001', 'F-1', 'P1', '000012', 1, 50, 59), ('663001', 2, NOW(), '663100', '220001', 'F-2', 'P2', '000011', 1, 10, 11.8)")
        Dim boxes As New List(Of String)
        Dim lista As List(Of Object()) = Nothing
        OnUi(Sub()
                 Dim b = Make("MatEX_PLT_Browse")
                 b.Show()
                 SetValue(b, "cmb_OD", Now.Date.AddDays(-1))
                 SetValue(b, "cmb_Do", Now.Date.AddDays(1))
                 SetValue(b, "Cmb_OE", Nothing)
                 b.GetType().GetMethod("refreshGrid", Any).Invoke(b, Nothing)
                 lista = Rows(b)
                 b.Close()
                 Dim p = Make("MatEX_PLT_Par")
                 SetM(p, "Par_llojforme", "Insert")
                 p.Show()
                 SetValue(p, "cmb_ProdMesto", "663100")
                 CType(GetM(p, "txt_fakturabr"), Control).Text = "F-3"
                 Click(p, "btn_stavki")
                 p.Close()
             End Sub, boxes)
        Assert.Equal(2, lista.Count)
        Assert.Equal({2, 1}, lista.Select(Function(r) CInt(r(3))).ToArray())
        Assert.Equal({11.8, 177.0}, lista.Select(Function(r) CDbl(r(9))).ToArray())
        Assert.Contains(boxes, Function(x) x.Contains("Провберете ги полињата"))
    End Sub

    ' Paying a calculation from the list (UltraButton1 -> MatEX_Financii_Blagajna_Par): the payment saved in the
    ' cash dialog replaces the document's earlier payment and marks it paid; a dialog closed without an amount leaves
    ' the earlier payment as it was.
    <Fact>
    Public Sub A_payment_from_the_calculations_list_is_posted_and_a_cancelled_one_keeps_the_earlier_payment()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('220001', 'Добавувач 1'), ('663100', 'Продавница 1')")
        Exec(conn, "INSERT INTO njesia_pune (NjesiaPune_Konto, NjesiaPune_Emri) VALUES ('663100', 'Продавница 1')")
        Exec(conn, "INSERT INTO klient (Klient_ID, Klient_Emri, Klient_KD, Klient_Konto, Klient_Konto_Sub) VALUES (7, 'Добавувач 1', 'D', '220001', '220001')")
        Exec(conn, "INSERT INTO mat_stavki_in (Mat_ST_IN_TipDok, Mat_ST_IN_BrDok, Mat_ST_IN_Datum, Mat_ST_IN_Pr1, Mat_ST_IN_Dobavuvac, Mat_ST_IN_BrFaktura, Mat_ST_IN_FID, Mat_ST_IN_Sifra, Mat_ST_IN_Kol, Mat_ST_IN_KIznosBezDDV, Mat_ST_IN_KIznosSoDDV, Mat_ST_IN_PlatenoIznos) VALUES " &
                   "('663001', 1, NOW(), '663100', '220001', 'F-1', 'P1', '000011', 2, 100, 118, 50)")
        Exec(conn, "INSERT INTO mat_promet (MatProm_TipDok, MatProm_ProdMesto, MatProm_FID, MatProm_Klient_ID, MatProm_DP, MatProm_Dolzi) VALUES ('663001', '663100', 'P1', 7, 'D', 50)")
        Dim boxes As New List(Of String)
        Dim paid As New List(Of String)
        Dim dialogs As New Dictionary(Of String, Action(Of Form)) From {
            {"MatEX_Financii_Blagajna_Par", Sub(d) Click(d, If(paid.Count = 0, "btn_exit", "btn_save"))}}
        OnUi(Sub()
                 Dim b = Make("MatEX_PLT_Browse")
                 b.Show()
                 SetValue(b, "cmb_OD", Now.Date.AddDays(-1))
                 SetValue(b, "cmb_Do", Now.Date.AddDays(1))
                 SetValue(b, "Cmb_OE", Nothing)
                 b.GetType().GetMethod("refreshGrid", Any).Invoke(b, Nothing)
                 For Each k In {1, 2}
                     Grid(b).CurrentCell = Grid(b).Item(0, 0)
                     Click(b, "UltraButton1")
                     paid.Add(CStr(Scalar(conn, "SELECT IFNULL(GROUP_CONCAT(ROUND(MatProm_Dolzi)), '') FROM mat_promet WHERE MatProm_FID = 'P1' AND MatProm_Dolzi > 0")))
                 Next
                 b.Close()
             End Sub, boxes, dialogs)
        Assert.True(String.Join(",", paid) = "50,118", String.Join(",", paid) & " // " & String.Join(" // ", boxes))
        Assert.Equal(118.0, CDbl(Scalar(conn, "SELECT MAX(Mat_ST_IN_PlatenoIznos) FROM mat_stavki_in WHERE Mat_ST_IN_FID = 'P1'")))
        Assert.Equal(118.0, CDbl(Scalar(conn, "SELECT SUM(MatProm_Pobaruva) FROM mat_promet WHERE MatProm_FID = 'P1'")))
    End Sub

    ' Stock report (RB29). The stock of each article at each sales point is what came in less what went out; its
    ' print lists the same rows. With a salesperson chosen, the ins and the outs are both those of that salesperson.
    <Fact>
    Public Sub Stock_report_gives_what_came_in_less_what_went_out()
        Dim conn = NewDatabase()
        Logo()
        Exec(conn, "INSERT INTO artgrup (ArtGrup_ID, ArtGrup_Emri) VALUES (1, 'Пијалоци')")
        Exec(conn, "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Grup_ID) VALUES ('4000000000011', '000011', 'Сок', 1)")
        Exec(conn, "INSERT INTO njesia_pune (NjesiaPune_Konto, NjesiaPune_Emri) VALUES ('663100', 'Продавница 1')")
        Exec(conn, "INSERT INTO komerc (Komerc_ID, Komerc_Emri, Komerc_Mbiemri) VALUES (1, 'Ана', 'Петрова'), (21, 'Иван', 'Иванов')")
        Exec(conn, "INSERT INTO mat_stavki_in (Mat_ST_IN_TipDok, Mat_ST_IN_BrDok, Mat_ST_IN_Datum, Mat_ST_IN_Pr1, Mat_ST_IN_Sifra, Mat_ST_IN_Kol, Mat_St_In_Usluga, Mat_ST_IN_Komercialist) VALUES ('663001', 1, NOW(), '663100', '000011', 10, 0, '1'), ('663001', 2, NOW(), '663100', '000011', 5, 0, '21')")
        Exec(conn, "INSERT INTO mat_stavki_out (Mat_Stavki_Out_TipDok, Mat_Stavki_Out_BrDok, Mat_Stavki_Out_Datum, Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_Usluga, Mat_Stavki_Out_Komercialist) VALUES ('663600', 1, NOW(), '663100', '000011', 4, 0, '1')")
        Dim lista As List(Of Object()) = Nothing
        Dim ana As List(Of Object()) = Nothing
        Dim izvestaj As DataTable = Nothing
        Dim paket As Boolean = True
        OnUi(Sub()
                 Dim z = Make("Mat_Zal_Browse")
                 SetM(z, "Par_ProdMesto", "999")
                 SetM(z, "Par_ArtGrup", "999")
                 SetM(z, "Par_DataPrej", Now.Date.AddDays(-1))
                 SetM(z, "Par_DataDeri", Now.Date.AddDays(1))
                 SetM(z, "Par_PoTezina", "0")
                 z.Show()
                 lista = Rows(z)
                 paket = Grid(z).Columns(17).Visible
                 SetValue(z, "cmb_ProdMesto", "663100")
                 Click(z, "UltraButton1")
                 SetValue(z, "cmb_komercialist", 1)
                 z.GetType().GetMethod("cmb_komercialist_Leave", Any).Invoke(z, {z, EventArgs.Empty})
                 ana = Rows(z)
                 z.Close()
             End Sub, New List(Of String), New Dictionary(Of String, Action(Of Form)) From {{"MatEX_Prodazba_Print", Sub(p)
                                                                                                                     izvestaj = Printed(p)
                                                                                                                     p.Close()
                                                                                                                 End Sub}})
        Assert.Single(lista)
        Assert.Equal("000011", CStr(lista(0)(1)))
        Assert.Equal(11.0, CDbl(lista(0)(5)))
        ' Without the package option (Prg_Opt_Art_Paket, 0 by default) the package column (17) stays hidden.
        Assert.False(paket)
        ' The print (UltraButton1, MatEX_Prodazba_Print "Zaliha_Na_Artikli") lists the rows the browser lists.
        Assert.Equal(1, izvestaj.Rows.Count)
        Assert.Equal("000011", CStr(izvestaj.Rows(0)("Zal_Art_Sifra")))
        Assert.Equal(11.0, CDbl(izvestaj.Rows(0)("Zal_Zaliha")))
        ' salesperson 1: 10 in, 4 out (not the 5 that salesperson 21 took in)
        Assert.Single(ana)
        Assert.Equal(6.0, CDbl(ana(0)(5)))
    End Sub

    ' The stock report beside the customers' orders (kind 000333). An article stocked at two sales points gets
    ' its ordered quantity on both rows, an ordered article without stock is added with its order, and the column,
    ' hidden for a period without orders, shows again for a period with orders.
    <Fact>
    Public Sub Stock_report_shows_the_ordered_quantities()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO artgrup (ArtGrup_ID, ArtGrup_Emri) VALUES (1, 'Пијалоци')")
        Exec(conn, "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Grup_ID) VALUES ('4000000000011', '000011', 'Сок', 1), ('4000000000012', '000012', 'Вода', 1)")
        Exec(conn, "INSERT INTO njesia_pune (NjesiaPune_Konto, NjesiaPune_Emri) VALUES ('663100', 'Продавница 1'), ('663200', 'Продавница 2')")
        Exec(conn, "INSERT INTO mat_stavki_in (Mat_ST_IN_TipDok, Mat_ST_IN_BrDok, Mat_ST_IN_Datum, Mat_ST_IN_Pr1, Mat_ST_IN_Sifra, Mat_ST_IN_Kol, Mat_St_In_Usluga) VALUES ('663001', 1, NOW(), '663100', '000011', 10, 0), ('663001', 2, NOW(), '663200', '000011', 5, 0)")
        Exec(conn, "INSERT INTO mat_stavki_isprat_out (Mat_Isprat_Out_TipDok, Mat_Isprat_Out_Datum, Mat_Isprat_Out_Sifra, Mat_Isprat_Out_Naziv, Mat_Isprat_Out_Kolicina) VALUES ('000333', NOW(), '000011', 'Сок', 3), ('000333', NOW(), '000012', 'Вода', 7)")
        Dim boxes As New List(Of String)
        Dim hidden, shown As Boolean
        Dim lista As List(Of Object()) = Nothing
        OnUi(Sub()
                 Dim z = Make("Mat_Zal_Browse")
                 SetM(z, "Par_ProdMesto", "999")
                 SetM(z, "Par_ArtGrup", "999")
                 SetM(z, "Par_DataPrej", Now.Date.AddDays(-10))
                 SetM(z, "Par_DataDeri", Now.Date.AddDays(-5))
                 SetM(z, "Par_PoTezina", "0")
                 z.Show()
                 hidden = Not Grid(z).Columns(20).Visible
                 SetValue(z, "cmb_dataOD", Now.Date.AddDays(-1))
                 SetValue(z, "cmb_DataDo", Now.Date.AddDays(1))
                 SetValue(z, "cmb_ProdMesto", "999")
                 z.GetType().GetMethod("cmb_ProdMesto_Leave", Any).Invoke(z, {z, EventArgs.Empty})
                 shown = Grid(z).Columns(20).Visible
                 lista = Rows(z)
                 z.Close()
             End Sub, boxes)
        Assert.True(hidden)
        Assert.True(shown)
        Assert.Equal({"000011|3", "000011|3", "000012|7"}, lista.Select(Function(r) CStr(r(1)) & "|" & CStr(r(20))).OrderBy(Function(x) x).ToArray())
        Assert.Empty(boxes)
    End Sub

    ' Incoming goods calculation (RB20, MatEX_PLT_Browse → MatEX_PLT_Par → MatEX_PLT_Stavki). An article typed
    ' by its code comes in with its prices; with a quantity and a purchase price the calculation is saved with its number
    ' and read back by the list. A calculation with a line that cannot be written stops its save at that line, so the lines
    ' after it and the trade book's row are not written (they were, beside a document without the line); with the database
    ' out of reach the first line's error is the only line error shown (each line's insert showed its own and went on).
    <Fact>
    Public Sub A_calculation_is_entered_saved_and_listed()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('220001', 'Добавувач 1'), ('663100', 'Продавница 1')")
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, '18', 18)")
        Exec(conn, "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Tatim_ID, Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, Art_Cmimi_Furnizues) VALUES " &
                   "('4000000000011', '000011', 'Сок', 'ком', 1, 100, 118, 50), ('4000000000012', '000012', 'Вода', 'ком', 1, 50, 59, 20)")
        Dim settings = CType(Program.GetType("Jalvelix.My.MySettings").GetProperty("Default", Any).GetValue(Nothing), Configuration.ApplicationSettingsBase)
        Dim boxes As New List(Of String)
        Dim lista As List(Of Object()) = Nothing
        Dim lineErrors As New List(Of Integer)
        Try
            OnUi(Sub()
                     Upgrade()
                     For Each broj In {"F-77", "F-81", "F-82"}
                         Dim f = Make("MatEX_PLT_Stavki")
                         For Each kv In {({"Par_llojFormulari", "PLT"}), ({"Par_llojforme", "Insert"}), ({"Par_TipDok", "663001"}), ({"Par_Pr1", "663100"}), ({"Par_dobavuvac", "220001"}), ({"Par_FakturaBr", broj}), ({"Par_OldFid", ""})}
                             SetM(f, kv(0), kv(1))
                         Next
                         SetM(f, "Par_Datanal", Now.Date)
                         SetM(f, "Par_DatumPLateno", Now.Date)
                         SetM(f, "Par_DobDDV", 1)
                         f.Show()
                         If broj = "F-77" Then
                             TypeLines(f, {({"11", 10})})
                             Click(f, "Btn_Snimi")
                             Dim b = Make("MatEX_PLT_Browse")
                             b.Show()
                             SetValue(b, "cmb_OD", Now.Date.AddDays(-1))
                             SetValue(b, "cmb_Do", Now.Date.AddDays(1))
                             SetValue(b, "Cmb_OE", Nothing)
                             b.GetType().GetMethod("refreshGrid", Any).Invoke(b, Nothing)
                             lista = Rows(b)
                             b.Close()
                             Continue For
                         End If
                         TypeLines(f, {({"11", 10}), ({"12", 4}), ({"11", 3})})
                         Dim shown = boxes.Count
                         If broj = "F-81" Then
                             ' the second line's price is no number
                             Grid(f).Item(5, 1).Value = "x"
                             Click(f, "Btn_Snimi")
                         Else
                             ' F9 in the grid, whose handler also stops on the postings that fail after the lines
                             settings("DBConnStr") = conn.Replace("Port=3306", "Port=1")
                             f.GetType().GetMethod("DG_KeyDown", Any).Invoke(f, {Grid(f), New KeyEventArgs(Keys.F9)})
                             settings("DBConnStr") = conn
                         End If
                         SyncLock boxes
                             lineErrors.Add(boxes.Skip(shown).Where(Function(x) x.Contains("Insert_Incizo_Stavki")).Count())
                         End SyncLock
                     Next
                 End Sub, boxes)
        Finally
            settings("DBConnStr") = conn
        End Try
        Assert.True(lista.Count = 1, String.Join(" // ", boxes))
        Assert.Equal("000011", CStr(Scalar(conn, "SELECT Mat_ST_IN_Sifra FROM mat_stavki_in WHERE Mat_ST_IN_TipDok = '663001'")))
        Assert.Equal(10.0, CDbl(Scalar(conn, "SELECT Mat_ST_IN_Kol FROM mat_stavki_in WHERE Mat_ST_IN_TipDok = '663001'")))
        Assert.Equal(1, CInt(lista(0)(3)))
        ' the trade book's row carries the calculation's purchase and sale values, which its totals give
        Assert.Equal("500 / 1000", CStr(Scalar(conn, "SELECT CONCAT(ROUND(Mat_Knig_ETnabvredSoDDV), ' / ', ROUND(Mat_Knig_ETprodvredsoDDV)) FROM mat_knig_etu")))
        Assert.Equal(1L, CLng(Scalar(conn, "SELECT COUNT(*) FROM mat_knig_etu")))
        Assert.Equal("000011 10", CStr(Scalar(conn, "SELECT GROUP_CONCAT(CONCAT(Mat_ST_IN_Sifra, ' ', Mat_ST_IN_Kol)) FROM mat_stavki_in WHERE Mat_ST_IN_BrFaktura = 'F-81'")))
        Assert.Equal({0, 1}, lineErrors.ToArray())
    End Sub

    ' The incoming goods calculation's prints (MatEX_PLT_Stavki, Btn_Print, "print with labels"): the calculation is saved, its report lists
    ' its lines and the label print (MatEX_Prodazba_Print "TiketS") lists the labels of its articles with their prices.
    <Fact>
    Public Sub A_calculation_prints_its_lines_and_the_labels_of_its_articles()
        Dim conn = NewDatabase()
        Logo()
        Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('220001', 'Добавувач 1'), ('663100', 'Продавница 1')")
        ' the supplier as a partner: the print reads the lines with their supplier's data
        Exec(conn, "INSERT INTO klient (Klient_Emri, Klient_Konto, Klient_Konto_Sub) VALUES ('Добавувач 1', '220001', '220001')")
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, '18', 18)")
        Exec(conn, "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Tatim_ID, Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, Art_Cmimi_Furnizues) VALUES " &
                   "('4000000000011', '000011', 'Сок', 'ком', 1, 100, 118, 50), ('4000000000012', '000012', 'Вода', 'ком', 1, 50, 59, 20)")
        Dim kalk As DataTable = Nothing
        Dim labels As DataTable = Nothing
        Dim dialogs As New Dictionary(Of String, Action(Of Form)) From {
            {"MatEx_PLT_Print_mode", Sub(m) Click(m, "b_PecatiTiketS")},
            {"Mat_VlezniFakt_Print_PLT_DDVMK", Sub(p)
                                                   kalk = Printed(p)
                                                   p.Close()
                                               End Sub},
            {"MatEX_Prodazba_Print", Sub(p)
                                         labels = Printed(p)
                                         p.Close()
                                     End Sub}}
        Dim boxes As New List(Of String)
        OnUi(Sub()
                 Upgrade()
                 Dim f = Make("MatEX_PLT_Stavki")
                 For Each kv In {({"Par_llojFormulari", "PLT"}), ({"Par_llojforme", "Insert"}), ({"Par_TipDok", "663001"}), ({"Par_Pr1", "663100"}), ({"Par_dobavuvac", "220001"}), ({"Par_FakturaBr", "F-78"}), ({"Par_OldFid", ""})}
                     SetM(f, kv(0), kv(1))
                 Next
                 SetM(f, "Par_Datanal", Now.Date)
                 SetM(f, "Par_DatumPLateno", Now.Date)
                 SetM(f, "Par_DobDDV", 1)
                 f.Show()
                 TypeLines(f, {({"11", 10}), ({"12", 4})})
                 Click(f, "Btn_Print")
             End Sub, boxes, dialogs)
        Assert.True(kalk IsNot Nothing, String.Join(" // ", boxes))
        Assert.Equal({"000011", "000012"}, kalk.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Mat_ST_IN_Sifra"))).ToArray())
        Assert.Equal(2L, CLng(Scalar(conn, "SELECT COUNT(*) FROM mat_stavki_in WHERE Mat_ST_IN_TipDok = '663001'")))
        Assert.True(labels IsNot Nothing, String.Join(" // ", boxes))
        Assert.Equal({"000011", "000012"}, labels.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("ArtTik_Sifra"))).ToArray())
        ' each label carries the sale price with VAT that the calculation gave its line
        Dim prices As New DataTable
        Using c As New MySqlConnection(conn)
            Call New MySqlDataAdapter("SELECT Mat_ST_IN_PCenaSoDDV FROM mat_stavki_in WHERE Mat_ST_IN_TipDok = '663001' ORDER BY Mat_ST_IN_Rbr", c).Fill(prices)
        End Using
        Assert.Equal(prices.Rows.Cast(Of DataRow).Select(Function(r) CDbl(r(0))).ToArray(), labels.Rows.Cast(Of DataRow).Select(Function(r) CDbl(r("ArtTik_Cmimi"))).ToArray())
    End Sub

    ' The incoming goods calculation, a line given away (its money discount, column 8, equal to its price): the line costs 0, its margin percent
    ' is its net sale price as in the calculation's other steps, and the calculation is saved. At a 310 warehouse, an article with no supplier
    ' price keeps the margin percent 0 it comes in with (it got Infinity, which the save could not write).
    <Fact>
    Public Sub A_calculation_with_a_line_discounted_to_nothing_is_saved()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('220001', 'Добавувач 1'), ('663100', 'Продавница 1'), ('310100', 'Магацин 1')")
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, '18', 18)")
        Exec(conn, "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Tatim_ID, Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, Art_Cmimi_Furnizues) VALUES " &
                   "('4000000000011', '000011', 'Сок', 'ком', 1, 100, 118, 50), ('4000000000013', '000013', 'Мостра', 'ком', 1, 100, 118, 0)")
        Dim boxes As New List(Of String)
        Dim margin As Object = Nothing
        OnUi(Sub()
                 Upgrade()
                 For Each place In {"663100", "310100"}
                     Dim f = Make("MatEX_PLT_Stavki")
                     For Each kv In {({"Par_llojFormulari", "PLT"}), ({"Par_llojforme", "Insert"}), ({"Par_TipDok", "663001"}), ({"Par_Pr1", place}), ({"Par_dobavuvac", "220001"}), ({"Par_FakturaBr", "F-79"}), ({"Par_OldFid", ""})}
                         SetM(f, kv(0), kv(1))
                     Next
                     SetM(f, "Par_Datanal", Now.Date)
                     SetM(f, "Par_DatumPLateno", Now.Date)
                     SetM(f, "Par_DobDDV", 1)
                     f.Show()
                     Dim g = Grid(f)
                     If place = "310100" Then
                         TypeLines(f, {({"13", 10})})
                         margin = g.Item(16, 0).Value
                     Else
                         TypeLines(f, {({"11", 10})})
                         g.CurrentCell = g.Item(8, 0)
                         g.Item(8, 0).Value = g.Item(5, 0).Value
                         f.GetType().GetMethod("DG_CellEndEdit", Any).Invoke(f, {g, New DataGridViewCellEventArgs(8, 0)})
                     End If
                     Click(f, "Btn_Snimi")
                 Next
             End Sub, boxes)
        Assert.True(10.0 = CDbl(Scalar(conn, "SELECT Mat_ST_IN_Kol FROM mat_stavki_in WHERE Mat_ST_IN_Sifra = '000011'")), String.Join(" // ", boxes))
        Assert.Equal("0 / 100", CStr(Scalar(conn, "SELECT CONCAT(ROUND(Mat_ST_IN_KEdinCenBezDDV), ' / ', ROUND(Mat_ST_IN_MarzaPer)) FROM mat_stavki_in WHERE Mat_ST_IN_Sifra = '000011'")))
        Assert.Equal(0.0, CDbl(margin))
        Assert.Equal("10 / 0", CStr(Scalar(conn, "SELECT CONCAT(ROUND(Mat_ST_IN_Kol), ' / ', ROUND(Mat_ST_IN_MarzaPer)) FROM mat_stavki_in WHERE Mat_ST_IN_Sifra = '000013'")))
    End Sub

    ' The incoming goods calculation's print with subanalytics kept (Prg_Fin_Subanalitika 1): the calculation's print still lists its lines with
    ' the supplier's account.
    <Fact>
    Public Sub A_calculation_prints_its_lines_with_subanalytics_kept()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('220001', 'Добавувач 1'), ('663100', 'Продавница 1')")
        Exec(conn, "INSERT INTO klient (Klient_Emri, Klient_Konto, Klient_Konto_Sub, Klient_ZiroLlog1) VALUES ('Добавувач 1', '220001', '220001', '300-1')")
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, '18', 18)")
        Exec(conn, "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Tatim_ID, Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, Art_Cmimi_Furnizues) VALUES ('4000000000011', '000011', 'Сок', 'ком', 1, 100, 118, 50)")
        Dim settings = CType(Program.GetType("Jalvelix.My.MySettings").GetProperty("Default", Any).GetValue(Nothing), Configuration.ApplicationSettingsBase)
        Dim kalk As DataTable = Nothing
        Dim dialogs As New Dictionary(Of String, Action(Of Form)) From {
            {"MatEx_PLT_Print_mode", Sub(m) Click(m, "b_Pecati")},
            {"Mat_VlezniFakt_Print_PLT_DDVMK", Sub(p)
                                                   kalk = Printed(p)
                                                   p.Close()
                                               End Sub}}
        Dim boxes As New List(Of String)
        settings("Prg_Fin_Subanalitika") = CByte(1)
        Try
            OnUi(Sub()
                     Upgrade()
                     Dim f = Make("MatEX_PLT_Stavki")
                     For Each kv In {({"Par_llojFormulari", "PLT"}), ({"Par_llojforme", "Insert"}), ({"Par_TipDok", "663001"}), ({"Par_Pr1", "663100"}), ({"Par_dobavuvac", "220001"}), ({"Par_FakturaBr", "F-80"}), ({"Par_OldFid", ""})}
                         SetM(f, kv(0), kv(1))
                     Next
                     SetM(f, "Par_Datanal", Now.Date)
                     SetM(f, "Par_DatumPLateno", Now.Date)
                     SetM(f, "Par_DobDDV", 1)
                     f.Show()
                     TypeLines(f, {({"11", 10})})
                     Click(f, "Btn_Print")
                 End Sub, boxes, dialogs)
        Finally
            settings("Prg_Fin_Subanalitika") = CByte(0)
        End Try
        Assert.True(kalk IsNot Nothing AndAlso kalk.Rows.Count = 1, String.Join(" // ", boxes))
        Assert.Equal("000011 / 300-1", CStr(kalk.Rows(0)("Mat_ST_IN_Sifra")) & " / " & CStr(kalk.Rows(0)("Klient_ZiroLlog1")))
    End Sub

    ' The incoming goods calculation for a VAT-registered company buying from a supplier outside VAT (Par_DobDDV 0): the line's price is taken
    ' as it stands and stays so however often the line is recalculated (its quantity typed again), and it is saved so.
    <Fact>
    Public Sub A_calculation_from_a_supplier_outside_VAT_keeps_its_price_through_recalculation()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('220001', 'Добавувач 1'), ('663100', 'Продавница 1')")
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, '18', 18)")
        Exec(conn, "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Tatim_ID, Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV) VALUES ('4000000000011', '000011', 'Сок', 'ком', 1, 100, 118, 50, 59)")
        Dim settings = CType(Program.GetType("Jalvelix.My.MySettings").GetProperty("Default", Any).GetValue(Nothing), Configuration.ApplicationSettingsBase)
        Dim boxes As New List(Of String)
        Dim prices As New List(Of Double)
        Dim firma = settings("Firma_EdbMK")
        Try
            settings("Firma_EdbMK") = "1"
            OnUi(Sub()
                     Upgrade()
                     Dim f = Make("MatEX_PLT_Stavki")
                     For Each kv In {({"Par_llojFormulari", "PLT"}), ({"Par_llojforme", "Insert"}), ({"Par_TipDok", "663001"}), ({"Par_Pr1", "663100"}), ({"Par_dobavuvac", "220001"}), ({"Par_FakturaBr", "F-79"}), ({"Par_OldFid", ""})}
                         SetM(f, kv(0), kv(1))
                     Next
                     SetM(f, "Par_Datanal", Now.Date)
                     SetM(f, "Par_DatumPLateno", Now.Date)
                     SetM(f, "Par_DobDDV", 0)
                     f.Show()
                     TypeLines(f, {({"11", 10})})
                     Dim g = Grid(f)
                     prices.Add(CDbl(g.Item(5, 0).Value))
                     g.CurrentCell = g.Item(4, 0)
                     g.Item(4, 0).Value = 10
                     f.GetType().GetMethod("DG_CellEndEdit", Any).Invoke(f, {g, New DataGridViewCellEventArgs(4, 0)})
                     prices.Add(CDbl(g.Item(5, 0).Value))
                     Click(f, "Btn_Snimi")
                 End Sub, boxes)
        Finally
            settings("Firma_EdbMK") = firma
        End Try
        Assert.Equal(prices(0), prices(1))
        Assert.Equal(prices(0), CDbl(Scalar(conn, "SELECT Mat_ST_IN_KCenaBezDDV FROM mat_stavki_in WHERE Mat_ST_IN_TipDok = '663001'")), 3)
        Assert.Equal(prices(0) * 10, CDbl(Scalar(conn, "SELECT Mat_ST_IN_KIznosBezDDV FROM mat_stavki_in WHERE Mat_ST_IN_TipDok = '663001'")), 3)
    End Sub

    ' The incoming goods calculation, a line's amount without VAT typed (column 11) under a 10 % discount: the amount comes out less the
    ' discount (90 of 100), and the amount with VAT is that plus the line's VAT (106.2; it was the typed 100 with VAT, 118, beside a VAT
    ' of 16.2 from the discounted price), and is saved so. The same for an amount with VAT typed (column 12, 472 gives 424.8; it stayed).
    <Fact>
    Public Sub A_calculation_line_whose_amount_is_typed_under_a_discount_keeps_its_amount_with_VAT_to_the_net_amount_and_its_VAT()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('220001', 'Добавувач 1'), ('663100', 'Продавница 1')")
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, '18', 18)")
        Exec(conn, "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Tatim_ID, Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, Art_Cmimi_Furnizues) VALUES ('4000000000011', '000011', 'Сок', 'ком', 1, 100, 118, 50)")
        Dim settings = CType(Program.GetType("Jalvelix.My.MySettings").GetProperty("Default", Any).GetValue(Nothing), Configuration.ApplicationSettingsBase)
        Dim firma = settings("Firma_EdbMK")
        Dim boxes As New List(Of String)
        Dim line As New List(Of Double)
        Try
            settings("Firma_EdbMK") = "1"
            OnUi(Sub()
                     Upgrade()
                     Dim f = Make("MatEX_PLT_Stavki")
                     For Each kv In {({"Par_llojFormulari", "PLT"}), ({"Par_llojforme", "Insert"}), ({"Par_TipDok", "663001"}), ({"Par_Pr1", "663100"}), ({"Par_dobavuvac", "220001"}), ({"Par_FakturaBr", "F-94"}), ({"Par_OldFid", ""})}
                         SetM(f, kv(0), kv(1))
                     Next
                     SetM(f, "Par_Datanal", Now.Date)
                     SetM(f, "Par_DatumPLateno", Now.Date)
                     SetM(f, "Par_DobDDV", 1)
                     f.Show()
                     TypeLines(f, {({"11", 4}), ({"11", 4})})
                     EditCell(f, 7, 0, 10)
                     EditCell(f, 11, 0, 100)
                     EditCell(f, 7, 1, 10)
                     EditCell(f, 12, 1, 472)
                     line.AddRange({0, 1}.SelectMany(Function(r) {11, 12, 14}.Select(Function(c) CDbl(Grid(f).Item(c, r).Value))))
                     Click(f, "Btn_Snimi")
                 End Sub, boxes)
        Finally
            settings("Firma_EdbMK") = firma
        End Try
        Assert.Equal({90.0, 106.2, 16.2, 360.0, 424.8, 64.8}, line.ToArray())
        Assert.Equal("90.00 / 106.20, 360.00 / 424.80", CStr(Scalar(conn, "SELECT GROUP_CONCAT(CONCAT(ROUND(Mat_ST_IN_KIznosBezDDV, 2), ' / ', ROUND(Mat_ST_IN_KIznosSoDDV, 2)) ORDER BY Mat_ST_IN_Rbr SEPARATOR ', ') FROM mat_stavki_in WHERE Mat_ST_IN_TipDok = '663001'")))
    End Sub

    ''' <summary>The items window of an incoming invoice (000001) at the 663100 shop from supplier 220001, set up as
    ''' Mat_VlezniFakt_Par's "insert" sets it up (the KNIG edition's calculation, Mat_Kalkulacija), or its "update" for the saved
    ''' invoice of that FID, and shown.</summary>
    Private Shared Function NewInvoice(number As String, Optional conn As String = Nothing, Optional fid As String = "") As Form
        Dim f = Make("Mat_VlezniFakt_Stavki_663660")
        If fid <> "" Then
            SetM(f, "BrDokUpdate", CInt(Scalar(conn, "SELECT Mat_FinDok_BrDok FROM mat_findok WHERE Mat_FinDok_FID = '" & fid & "'")))
            SetM(f, "BrDokUpdateID", CInt(Scalar(conn, "SELECT Mat_FinDok_ID FROM mat_findok WHERE Mat_FinDok_FID = '" & fid & "'")))
        End If
        For Each kv In {({"llojforme", If(fid = "", "Insert", "Update")}), ({"TipDok", "000001"}), ({"Pr1", "663100"}), ({"Pr2", ""}), ({"Usluga", ""}), ({"dobavuvac", "220001"}), ({"FakturaBr", number}), ({"Par_OldFID", fid}),
                        ({"FakturasoDDV", "0"}), ({"FakturabezDDV", "0"}), ({"Prenesen5DDV", "0"}), ({"Prenesen10DDV", "0"}), ({"Prenesen18DDV", "0"}), ({"Par_669Konto", ""}), ({"Par_Analitika", ""})}
            SetM(f, kv(0), kv(1))
        Next
        SetM(f, "Datanal", Now.Date)
        SetM(f, "Par_Dobavuvac_DDV", 1)
        f.Show()
        Return f
    End Function

    ''' <summary>Types a value into a cell of an items form's grid and ends the edit as the form's CellEndEdit ends it.</summary>
    Private Shared Sub EditCell(f As Form, column As Integer, row As Integer, value As Object)
        Dim g = Grid(f)
        Dim edit = If(f.GetType().GetMethod("DG_CellEndEdit", Any), f.GetType().GetMethod("DG_CellEndEdit1", Any))
        g.CurrentCell = g.Item(column, row)
        g.Item(column, row).Value = value
        edit.Invoke(f, {g, New DataGridViewCellEventArgs(column, row)})
    End Sub

    ' The incoming goods calculation in the KNIG edition (Mat_Kalkulacija → Mat_VlezniFakt_Par → Mat_VlezniFakt_Stavki_663660), a VAT-registered
    ' company: a line discounted by 10 % whose price with VAT is typed (118), and a line discounted by 20 in money, keep
    ' their unit price with VAT equal to the discounted net unit price and its VAT (106.2 and 112.1; they were 108 and 113),
    ' and are saved so.
    <Fact>
    Public Sub An_invoice_calculations_discounted_lines_keep_their_unit_price_with_VAT_to_the_net_price_and_its_VAT()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('220001', 'Добавувач 1'), ('663100', 'Продавница 1')")
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, '18', 18)")
        Exec(conn, "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Tatim_ID, Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV) VALUES ('4000000000011', '000011', 'Сок', 'ком', 1, 120, 141.6, 100, 118)")
        Dim settings = CType(Program.GetType("Jalvelix.My.MySettings").GetProperty("Default", Any).GetValue(Nothing), Configuration.ApplicationSettingsBase)
        Dim firma = settings("Firma_EdbMK")
        Dim boxes As New List(Of String)
        Dim unit As New List(Of Double)
        Try
            settings("Firma_EdbMK") = "1"
            OnUi(Sub()
                     Upgrade()
                     Dim f = NewInvoice("F-81")
                     TypeLines(f, {({"11", 10}), ({"11", 4})})
                     EditCell(f, 7, 0, 10)
                     EditCell(f, 6, 0, 118)
                     EditCell(f, 8, 1, 20)
                     unit.AddRange({CDbl(Grid(f).Item(10, 0).Value), CDbl(Grid(f).Item(10, 1).Value)})
                     Click(f, "Btn_Snimi")
                 End Sub, boxes)
        Finally
            settings("Firma_EdbMK") = firma
        End Try
        Assert.Equal({106.2, 112.1}, unit.ToArray())
        Dim saved As New DataTable
        Using c As New MySqlConnection(conn)
            Call New MySqlDataAdapter("SELECT Mat_ST_IN_KEdinCenaSoDDV, Mat_ST_IN_KEdinCenBezDDV + Mat_ST_IN_KEdinDDVVlez FROM mat_stavki_in WHERE Mat_ST_IN_TipDok = '000001' ORDER BY Mat_ST_IN_Rbr", c).Fill(saved)
        End Using
        Assert.True(saved.Rows.Count = 2, String.Join(" // ", boxes))
        For Each r As DataRow In saved.Rows
            Assert.Equal(CDbl(r(1)), CDbl(r(0)), 3)
        Next
        Assert.Equal(106.2, CDbl(saved.Rows(0)(0)), 3)
    End Sub

    ' The incoming goods calculation in the KNIG edition, with and without VAT (Firma_EdbMK 1 and 0): an invoice whose second line cannot be
    ' written (its quantity erased) is not saved in part, new or edited: a new one's first line is removed again and it
    ' gets no financial document (it was saved with one line and its document), and an edited one keeps its old lines
    ' and document (they were deleted first, and it was saved with one line).
    <Fact>
    Public Sub An_invoice_calculation_with_a_line_that_cannot_be_written_is_not_saved_in_part()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('220001', 'Добавувач 1'), ('663100', 'Продавница 1')")
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, '18', 18)")
        Exec(conn, "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Tatim_ID, Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV) VALUES ('4000000000011', '000011', 'Сок', 'ком', 1, 120, 141.6, 100, 118)")
        Dim settings = CType(Program.GetType("Jalvelix.My.MySettings").GetProperty("Default", Any).GetValue(Nothing), Configuration.ApplicationSettingsBase)
        Dim firma = settings("Firma_EdbMK")
        Dim boxes As New List(Of String)
        Dim fids As New List(Of String)
        Try
            OnUi(Sub()
                     Upgrade()
                     For Each edbMK In {"0", "1"}
                         settings("Firma_EdbMK") = edbMK
                         Dim f = NewInvoice("F-8" & edbMK)
                         TypeLines(f, {({"11", 10}), ({"11", 4})})
                         EditCell(f, 4, 1, "")
                         Click(f, "Btn_Snimi")
                         f = NewInvoice("F-9" & edbMK)
                         TypeLines(f, {({"11", 10}), ({"11", 4})})
                         Click(f, "Btn_Snimi")
                         fids.Add(CStr(Scalar(conn, "SELECT MAX(Mat_ST_IN_FID) FROM mat_stavki_in WHERE Mat_ST_IN_BrFaktura = 'F-9" & edbMK & "'")))
                         Thread.Sleep(1000)
                         f = NewInvoice("F-9" & edbMK, conn, fids.Last())
                         EditCell(f, 4, 1, "")
                         Click(f, "Btn_Snimi")
                     Next
                 End Sub, boxes)
        Finally
            settings("Firma_EdbMK") = firma
        End Try
        Assert.True(4 = boxes.Where(Function(b) b.Contains("Incizo_BTN_F9")).Count(), String.Join(" // ", boxes))
        Assert.Equal(String.Join(",", fids.SelectMany(Function(x) {x, x})), CStr(Scalar(conn, "SELECT GROUP_CONCAT(Mat_ST_IN_FID ORDER BY Mat_Stavki_In_ID) FROM mat_stavki_in")))
        Assert.Equal(String.Join(",", fids), CStr(Scalar(conn, "SELECT GROUP_CONCAT(Mat_FinDok_FID ORDER BY Mat_FinDok_ID) FROM mat_findok")))
    End Sub

    ' The incoming goods calculation in the KON edition, where the code column is hidden: an article ID typed into the package column (32) is
    ' looked up as the article, not taken for a package, and the line is saved with it.
    <Fact>
    Public Sub A_KON_calculation_takes_an_article_ID_typed_into_the_package_column()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('220001', 'Добавувач 1'), ('663100', 'Продавница 1')")
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, '18', 18)")
        Exec(conn, "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Tatim_ID, Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, Art_Cmimi_Furnizues) VALUES ('4000000000011', '000011', 'Сок', 'ком', 1, 100, 118, 50)")
        Dim settings = CType(Program.GetType("Jalvelix.My.MySettings").GetProperty("Default", Any).GetValue(Nothing), Configuration.ApplicationSettingsBase)
        Dim boxes As New List(Of String)
        Dim edition = settings("Prg_llojProgrami")
        Try
            settings("Prg_llojProgrami") = "KON"
            OnUi(Sub()
                     Upgrade()
                     Dim f = Make("MatEX_PLT_Stavki")
                     For Each kv In {({"Par_llojFormulari", "PLT"}), ({"Par_llojforme", "Insert"}), ({"Par_TipDok", "663001"}), ({"Par_Pr1", "663100"}), ({"Par_dobavuvac", "220001"}), ({"Par_FakturaBr", "F-80"}), ({"Par_OldFid", ""})}
                         SetM(f, kv(0), kv(1))
                     Next
                     SetM(f, "Par_Datanal", Now.Date)
                     SetM(f, "Par_DatumPLateno", Now.Date)
                     SetM(f, "Par_DobDDV", 1)
                     f.Show()
                     Dim g = Grid(f)
                     Dim edit = f.GetType().GetMethod("DG_CellEndEdit", Any)
                     Dim r = g.Rows.Add()
                     For Each c In {({32, "000011"}), ({4, 3})}
                         g.CurrentCell = g.Item(CInt(c(0)), r)
                         g.Item(CInt(c(0)), r).Value = c(1)
                         edit.Invoke(f, {g, New DataGridViewCellEventArgs(CInt(c(0)), r)})
                     Next
                     Click(f, "Btn_Snimi")
                 End Sub, boxes, New Dictionary(Of String, Action(Of Form)) From {{"MatEX_PLT_Kon_Select", Sub(d) d.Close()}})
        Finally
            settings("Prg_llojProgrami") = edition
        End Try
        Assert.Equal("000011", CStr(Scalar(conn, "SELECT Mat_ST_IN_Sifra FROM mat_stavki_in WHERE Mat_ST_IN_TipDok = '663001'")))
        Assert.Equal(3.0, CDbl(Scalar(conn, "SELECT Mat_ST_IN_Kol FROM mat_stavki_in WHERE Mat_ST_IN_TipDok = '663001'")))
    End Sub

    ' The incoming goods calculation in the KNIG edition, the calculation's lines (Mat_VlezniFakt_Stavki_663660, as Mat_VlezniFakt_Par opens it) at
    ' a company outside VAT (Firma_EdbMK 0) with a VAT rate typed on the line: a line discounted 10 % gives its unit
    ' price and amount with VAT as the net ones plus the VAT beside them, whether the discount (a 663 place) or the
    ' price (a 660 place) is typed last (the net discount was taken off the gross: 54, not 45 + 8.1).
    <Fact>
    Public Sub A_KNIG_calculation_line_with_a_discount_keeps_its_gross_equal_to_net_plus_VAT()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('220001', 'Добавувач 1'), ('663100', 'Продавница 1'), ('660100', 'Магацин 1')")
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, '18', 18)")
        Exec(conn, "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Tatim_ID, Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, Art_Cmimi_Furnizues, Art_Cmimi_Shumic, Art_Cmimi_Shumic_DDV) VALUES ('4000000000011', '000011', 'Сок', 'ком', 1, 100, 118, 50, 80, 94.4)")
        Dim settings = CType(Program.GetType("Jalvelix.My.MySettings").GetProperty("Default", Any).GetValue(Nothing), Configuration.ApplicationSettingsBase)
        Dim edbMK = settings("Firma_EdbMK")
        Dim lines As New List(Of Object())
        Dim boxes As New List(Of String)
        Try
            settings("Firma_EdbMK") = "0"
            OnUi(Sub()
                     Upgrade()
                     For Each place In {"663100", "660100"}
                         Dim f = Make("Mat_VlezniFakt_Stavki_663660")
                         For Each kv In {({"llojforme", "Insert"}), ({"TipDok", "000001"}), ({"Pr1", place}), ({"Pr2", ""}), ({"Usluga", ""}), ({"dobavuvac", "220001"}), ({"FakturaBr", "F-81"}), ({"Par_OldFID", ""})}
                             SetM(f, kv(0), kv(1))
                         Next
                         SetM(f, "Datanal", Now.Date)
                         SetM(f, "Par_Dobavuvac_DDV", 1)
                         f.Show()
                         TypeLines(f, {({"11", 10})})
                         For Each c In If(place = "663100", {({15, 18}), ({7, 10})}, {({15, 18}), ({7, 10}), ({5, 50})})
                             EditCell(f, c(0), 0, c(1))
                         Next
                         lines.AddRange(Rows(f))
                         f.Close()
                     Next
                 End Sub, boxes)
        Finally
            settings("Firma_EdbMK") = edbMK
        End Try
        Assert.True(lines.Count = 2, String.Join(" // ", boxes))
        For Each l In lines
            ' net unit 45 and its VAT 8.1, gross unit 53.1; gross amount 531, the net 450 and its VAT 81
            Assert.Equal({45.0, 8.1, 53.1, 531.0}, {CDbl(l(9)), CDbl(l(13)), CDbl(l(10)), CDbl(l(12))})
        Next
    End Sub

    ' The incoming goods calculation's KNIG header (Mat_VlezniFakt_Par, as Mat_Kalkulacija's New opens it) when its database cannot be reached: each
    ' picker's load error is shown and the window still opens, its pickers empty (the pickers were set up on a DataSet
    ' without a table, and the index error ended the window's load).
    <Fact>
    Public Sub A_KNIG_calculation_header_whose_database_cannot_be_reached_shows_the_errors_and_opens()
        NewDatabase()
        Dim settings = CType(Program.GetType("Jalvelix.My.MySettings").GetProperty("Default", Any).GetValue(Nothing), Configuration.ApplicationSettingsBase)
        settings("DBConnStr") = Server & ";database=stock_missing"
        Dim boxes As New List(Of String)
        Dim shown As Boolean
        Dim errors As Integer
        OnUi(Sub()
                 Dim h = Make("Mat_VlezniFakt_Par")
                 SetM(h, "llojforme", "insert")
                 h.Show()
                 shown = h.Visible AndAlso CStr(GetM(GetM(h, "cmb_vrsta_Dok"), "Value")) = "000001"
                 ' the sales point, supplier and margin pickers
                 errors = boxes.Where(Function(b) b.Contains("stock_missing")).Count()
                 h.Close()
             End Sub, boxes)
        Assert.True(shown, String.Join(" // ", boxes))
        Assert.Equal(3, errors)
    End Sub

    ' Incoming cost invoices (LBFin 14). A cost invoice entered on its header is saved with its number and
    ' amounts and the cost invoices list shows it; one without a supplier is refused with the message.
    <Fact>
    Public Sub A_cost_invoice_is_saved_and_listed_and_one_without_supplier_is_refused()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('220001', 'Добавувач 1'), ('412000', 'Електрична енергија')")
        Dim boxes As New List(Of String)
        Dim lista As List(Of Object()) = Nothing
        ' The working year that the login sets; the invoice is dated today.
        Dim settings = CType(Program.GetType("Jalvelix.My.MySettings").GetProperty("Default", Any).GetValue(Nothing), Configuration.ApplicationSettingsBase)
        settings("Prg_Rabotna_Godina") = CStr(Now.Year)
        OnUi(Sub()
                 Upgrade()
                 For Each dob In {Nothing, "220001"}
                     Dim p = Make("Mat_Vlezni_trosoci_Par")
                     SetM(p, "llojforme", "insert")
                     p.Show()
                     SetValue(p, "cmb_vrsta_Dok", "000003")
                     SetValue(p, "cmb_usluga", "412000")
                     SetValue(p, "cmb_Dobavuvac", dob)
                     CType(GetM(p, "txt_fakturabr"), Control).Text = "T-55"
                     SetValue(p, "txt_IznosFaktura", 1180.0)
                     Click(p, "btn_prodolzi")
                     p.Close()
                 Next
                 Dim b = Make("Mat_Vlezni_Trosoci_Browse")
                 b.Show()
                 lista = Rows(b)
                 b.Close()
             End Sub, boxes)
        Assert.Single(lista)
        Assert.Equal("T-55", CStr(lista(0)(6)))
        Assert.Equal(1, CInt(lista(0)(2)))
        Assert.Equal("412000", CStr(Scalar(conn, "SELECT Mat_FinDok_KontoPr3 FROM mat_findok WHERE Mat_FinDok_TipDok = '000003'")))
        Assert.Single(boxes.Where(Function(x) x.Contains("Проверете ги Податоците")))
    End Sub

    ' Receipt headers and cost invoices of a VAT-registered company: a journal line that the database refuses (here the
    ' supplier's) stops the save at that line: its error is shown, no line after it is posted (the input VAT line before it
    ' stays) and the window stays open.
    <Fact>
    Public Sub A_refused_journal_line_stops_the_receipt_header_and_the_cost_invoice_there()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('220001', 'Добавувач 1'), ('660100', 'Продавница 1'), ('412000', 'Електрична енергија')")
        Exec(conn, "CREATE TRIGGER fin_stav_refused BEFORE INSERT ON fin_stav FOR EACH ROW IF NEW.Fin_Stav_KonPlan_Anal_ID = '220001' THEN SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'refused line'; END IF")
        Dim settings = CType(Program.GetType("Jalvelix.My.MySettings").GetProperty("Default", Any).GetValue(Nothing), Configuration.ApplicationSettingsBase)
        Dim edbmk = settings("Firma_EdbMK")
        settings("Prg_Rabotna_Godina") = CStr(Now.Year)
        Dim boxes As New List(Of String)
        Dim open As New List(Of Boolean)
        Dim posted As New List(Of String)
        OnUi(Sub()
                 Upgrade()
                 boxes.Clear()
                 settings("Firma_EdbMK") = "1"
                 For Each forma In {"Mat_Vlezni_Priemnici_Par", "Mat_Vlezni_trosoci_Par"}
                     Dim p = Make(forma)
                     SetM(p, "llojforme", "insert")
                     p.Show()
                     If forma = "Mat_Vlezni_trosoci_Par" Then
                         SetValue(p, "cmb_vrsta_Dok", "000003")
                         SetValue(p, "cmb_usluga", "412000")
                     Else
                         SetValue(p, "cmb_usluga", "660100")
                         p.GetType().GetMethod("cmb_usluga_Leave", Any).Invoke(p, {p, EventArgs.Empty})
                     End If
                     SetValue(p, "cmb_Dobavuvac", "220001")
                     CType(GetM(p, "txt_fakturabr"), Control).Text = "R-1"
                     SetValue(p, "txt_Pren_DDV18", 180.0)
                     SetValue(p, "txt_Osn_18", 1000.0)
                     SetValue(p, "txt_IznosFaktura", 1180.0)
                     Click(p, "btn_prodolzi")
                     open.Add(p.Visible)
                     posted.Add(CStr(Scalar(conn, "SELECT COALESCE(GROUP_CONCAT(Fin_Stav_KonPlan_Anal_ID ORDER BY Fin_Stav_ID), '') FROM fin_stav")))
                     Exec(conn, "DELETE FROM fin_stav")
                     p.Close()
                 Next
                 settings("Firma_EdbMK") = edbmk
             End Sub, boxes)
        Assert.Equal({"130018", "130018"}, posted.ToArray())
        Assert.Equal({True, True}, open.ToArray())
        Assert.True(boxes.Count = 2 AndAlso boxes.All(Function(b) b.Contains("refused line")), String.Join(" // ", boxes))
    End Sub

    ' Return to supplier of the KNIG edition (Mat_VlezniFakt_Par with 663201 → MatEX_Povratnica_PLT_Stavki). Articles typed
    ' by their code and quantities are saved as a return with the supplier and the number of the return, and its print
    ' (Btn_Print, MatEX_Prodazba_Print "Povratnica") lists the lines with the supplier.
    <Fact>
    Public Sub A_return_to_the_supplier_is_entered_saved_and_printed()
        Dim conn = NewDatabase()
        Logo()
        Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('220001', 'Добавувач 1'), ('663100', 'Продавница 1')")
        Exec(conn, "INSERT INTO klient (Klient_Emri, Klient_Konto, Klient_Konto_Sub) VALUES ('Добавувач 1', '220001', '220001')")
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, '18', 18)")
        Exec(conn, "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Tatim_ID, Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV) VALUES " &
                   "('4000000000011', '000011', 'Сок', 'ком', 1, 100, 118, 50, 59), ('4000000000012', '000012', 'Вода', 'ком', 1, 50, 59, 20, 23.6)")
        Dim boxes As New List(Of String)
        Dim pecaten As DataTable = Nothing
        Dim dialogs As New Dictionary(Of String, Action(Of Form)) From {{"MatEX_Prodazba_Print", Sub(p)
                                                                                                        pecaten = Printed(p)
                                                                                                        p.Close()
                                                                                                    End Sub}}
        OnUi(Sub()
                 Upgrade()
                 Dim f = Make("MatEX_Povratnica_PLT_Stavki")
                 For Each kv In {({"Par_llojforme", "Insert"}), ({"Par_TipDok", "663201"}), ({"Par_Pr1", "663100"}), ({"Par_dobavuvac", "220001"}), ({"Par_FakturaBr", "R-1"}), ({"Par_OldFid", ""})}
                     SetM(f, kv(0), kv(1))
                 Next
                 SetM(f, "Par_Datanal", Now.Date)
                 f.Show()
                 TypeLines(f, {({"11", 3}), ({"12", 2})})
                 Click(f, "Btn_Print")
             End Sub, boxes, dialogs)
        ' A return leaves the stock: its lines go to mat_stavki_out, with the supplier in the customer's place.
        Dim t As New DataTable
        Using c As New MySqlConnection(conn)
            Call New MySqlDataAdapter("SELECT Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_Kupuvac FROM mat_stavki_out WHERE Mat_Stavki_Out_TipDok = '663201' ORDER BY Mat_Stavki_Out_Rbr", c).Fill(t)
        End Using
        Assert.Equal({"000011", "000012"}, t.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray())
        ' (the form stores the quantities of a return with their sign turned, as its save writes them)
        Assert.Equal({3.0, 2.0}, t.Rows.Cast(Of DataRow).Select(Function(r) Math.Abs(CDbl(r(1)))).ToArray())
        Assert.Equal({"220001", "220001"}, t.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(2))).ToArray())
        Assert.True(pecaten IsNot Nothing, String.Join(" // ", boxes))
        Assert.Equal({"000011", "000012"}, pecaten.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Mat_Stavki_Out_Sifra"))).ToArray())
        Assert.Equal({"Добавувач 1", "Добавувач 1"}, pecaten.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Klient_Emri"))).ToArray())
    End Sub

    ' A return's lines keep their numbers: a quantity of 0, typed or with the amount typed after it, leaves the line as
    ' it was (it gave NaN and Infinity); an article whose supplier price is 0 keeps a margin of 0 (it gave Infinity); and
    ' with VAT (Firma_EdbMK 1) at a 660 place the unit price with VAT is taken after the discount (it was 59, not 53.1).
    <Fact>
    Public Sub A_return_line_keeps_its_numbers_for_quantity_0_a_zero_supplier_price_and_a_discount()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('220001', 'Добавувач 1'), ('663100', 'Продавница 1'), ('660100', 'Увоз 1')")
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, '18', 18)")
        Exec(conn, "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Tatim_ID, Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV, Art_Cmimi_Shumic, Art_Cmimi_Shumic_DDV) VALUES " &
                   "('4000000000011', '000011', 'Сок', 'ком', 1, 100, 118, 50, 59, 80, 94.4), ('4000000000013', '000013', 'Мостра', 'ком', 1, 100, 118, 0, 0, 80, 94.4)")
        Dim settings = CType(Program.GetType("Jalvelix.My.MySettings").GetProperty("Default", Any).GetValue(Nothing), Configuration.ApplicationSettingsBase)
        Dim edbMK = settings("Firma_EdbMK")
        Dim lines As New List(Of Object())
        Dim boxes As New List(Of String)
        Try
            OnUi(Sub()
                     Upgrade()
                     For Each place In {"663100", "660100"}
                         settings("Firma_EdbMK") = If(place = "663100", "0", "1")
                         Dim f = Make("MatEX_Povratnica_PLT_Stavki")
                         For Each kv In {({"Par_llojforme", "Insert"}), ({"Par_TipDok", "663201"}), ({"Par_Pr1", place}), ({"Par_dobavuvac", "220001"}), ({"Par_FakturaBr", "R-1"})}
                             SetM(f, kv(0), kv(1))
                         Next
                         SetM(f, "Par_Datanal", Now.Date)
                         f.Show()
                         Dim g = Grid(f)
                         Dim edit = f.GetType().GetMethod("DG_CellEndEdit", Any)
                         If place = "663100" Then
                             TypeLines(f, {({"11", 0}), ({"13", 1})})
                         Else
                             TypeLines(f, {({"11", 2}), ({"11", 0})})
                             For Each c In {({7, 0, 10}), ({11, 1, 100})}
                                 g.CurrentCell = g.Item(c(0), c(1))
                                 g.Item(c(0), c(1)).Value = c(2)
                                 edit.Invoke(f, {g, New DataGridViewCellEventArgs(c(0), c(1))})
                             Next
                         End If
                         lines.AddRange(Rows(f))
                         f.Close()
                     Next
                 End Sub, boxes)
        Finally
            settings("Firma_EdbMK") = edbMK
        End Try
        Assert.DoesNotContain(boxes, Function(b) b.Contains("MatEX_Povratnica_PLT_Stavki"))
        ' quantity 0: the unit price stays the supplier's 50, and a typed quantity of 0 gives an amount of 0
        Assert.Equal({50.0, 50.0, 0.0}, {CDbl(lines(0)(9)), CDbl(lines(3)(5)), CDbl(lines(0)(11))})
        Assert.Equal(0.0, CDbl(lines(1)(16)))
        Assert.Equal(53.1, Math.Round(CDbl(lines(2)(10)), 2))
    End Sub

    ' Return to supplier (LBMat 15: MatEX_PLT_Browse of 663201, New → MatEX_PLT_Par → MatEX_PLT_Stavki). The
    ' return's lines go to mat_stavki_in with their signs turned, so the stock falls; the list shows it, Change reopens
    ' it with the quantities as typed, and its print saves it again (signs kept) and lists its lines. The material card
    ' gives the article's balance after the calculation and after the return, in quantity and value. (A window that an
    ' answer opens is opened after the answer, so that the answers' timer sees it.)
    <Fact>
    Public Sub A_return_from_the_list_lowers_the_stock_and_is_listed_reopened_and_printed()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('220001', 'Добавувач 1'), ('663100', 'Продавница 1')")
        Exec(conn, "INSERT INTO klient (Klient_Emri, Klient_Konto, Klient_Konto_Sub) VALUES ('Добавувач 1', '220001', '220001')")
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, '18', 18)")
        Exec(conn, "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Tatim_ID, Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, Art_Cmimi_Furnizues) VALUES " &
                   "('4000000000011', '000011', 'Сок', 'ком', 1, 100, 118, 50), ('4000000000012', '000012', 'Вода', 'ком', 1, 50, 59, 20)")
        Exec(conn, "INSERT INTO mat_stavki_in (Mat_ST_IN_TipDok, Mat_ST_IN_BrDok, Mat_ST_IN_Datum, Mat_ST_IN_Pr1, Mat_ST_IN_Sifra, Mat_ST_IN_Kol, Mat_ST_IN_KEdinCenBezDDV, Mat_St_In_Usluga) VALUES " &
                   "('663001', 1, NOW() - INTERVAL 1 HOUR, '663100', '000011', 10, 50, 0)")
        Dim boxes As New List(Of String)
        Dim lista As List(Of Object()) = Nothing
        Dim reopened As Double() = Nothing
        Dim pecaten As DataTable = Nothing
        Dim card As List(Of Object()) = Nothing
        Dim dialogs As New Dictionary(Of String, Action(Of Form)) From {
            {"MatEX_PLT_Par", Sub(h)
                                  If CStr(GetM(h, "Par_llojforme")) = "Insert" Then
                                      SetValue(h, "cmb_ProdMesto", "663100")
                                      SetValue(h, "cmb_Dobavuvac", "220001")
                                      CType(GetM(h, "txt_fakturabr"), Control).Text = "R-1"
                                  End If
                                  h.BeginInvoke(New MethodInvoker(Sub() Click(h, "btn_stavki")))
                              End Sub},
            {"MatEX_PLT_Stavki", Sub(f)
                                     If CStr(GetM(f, "Par_llojforme")) = "Update" Then
                                         reopened = Grid(f).Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow AndAlso r.Cells(1).Value IsNot Nothing).Select(Function(r) CDbl(r.Cells(4).Value)).ToArray()
                                         f.BeginInvoke(New MethodInvoker(Sub() Click(f, "Btn_Print")))
                                         Return
                                     End If
                                     TypeLines(f, {({"11", 3}), ({"12", 2})})
                                     f.BeginInvoke(New MethodInvoker(Sub() Click(f, "Btn_Snimi")))
                                 End Sub},
            {"MatEx_PLT_Print_mode", Sub(m) Click(m, "b_Pecati")},
            {"Mat_VlezniFakt_Print_PLT_DDVMK", Sub(p)
                                                   pecaten = Printed(p)
                                                   p.Close()
                                               End Sub}}
        OnUi(Sub()
                 Upgrade()
                 Dim b = Make("MatEX_PLT_Browse")
                 SetM(b, "Par_TipDok", "663201")
                 b.Show()
                 SetValue(b, "cmb_OD", Now.Date.AddDays(-1))
                 SetValue(b, "cmb_Do", Now.Date.AddDays(1))
                 SetValue(b, "Cmb_OE", Nothing)
                 Click(b, "btn_new")
                 lista = Rows(b)
                 Click(b, "btn_update")
                 b.Close()
                 Dim k = Make("Mat_Materijalna_Kartica_Browse")
                 For Each kv In {({"Par_Art", "000011"}), ({"Par_ProdMesto", "663100"}), ({"Par_TipDokIN", ""}), ({"Par_TipDokOUT", ""})}
                     SetM(k, kv(0), kv(1))
                 Next
                 SetM(k, "Par_DataPrej", Now.Date.AddDays(-1))
                 SetM(k, "Par_DataDeri", Now.Date.AddDays(1))
                 k.Show()
                 card = Rows(k)
                 k.Close()
             End Sub, boxes, dialogs)
        Assert.True(lista.Count = 1, String.Join(" // ", boxes))
        Assert.Equal("663201", CStr(lista(0)(2)))
        Assert.Equal({3.0, 2.0}, reopened)
        Assert.Equal("-3,-2", CStr(Scalar(conn, "SELECT GROUP_CONCAT(ROUND(Mat_ST_IN_Kol) ORDER BY Mat_ST_IN_Rbr) FROM mat_stavki_in WHERE Mat_ST_IN_TipDok = '663201'")))
        Assert.Equal(7.0, CDbl(Scalar(conn, "SELECT SUM(Mat_ST_IN_Kol) FROM mat_stavki_in WHERE Mat_ST_IN_Sifra = '000011'")))
        Assert.True(pecaten IsNot Nothing, String.Join(" // ", boxes))
        Assert.Equal({"000011", "000012"}, pecaten.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Mat_ST_IN_Sifra"))).ToArray())
        Assert.Equal({10.0, 7.0}, card.Select(Function(r) CDbl(r(7))).ToArray())
        Assert.Equal({500.0, 350.0}, card.Select(Function(r) CDbl(r(12))).ToArray())
    End Sub

    ' The print of a return to a supplier kept by its sub-account (MatEX_Prodazba_Print "PovratnicaDob", as the
    ' SPLT return prints it): the supplier's address and place come from the customer row of that sub-account.
    <Fact>
    Public Sub A_returns_print_gives_the_address_of_a_supplier_kept_by_its_sub_account()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO klient (Klient_Emri, Klient_Konto, Klient_Konto_Sub, Klient_Rruga, Klient_Vendi) VALUES ('Добавувач 2', '220', '220002', 'Партизанска', 'Скопје')")
        Exec(conn, "INSERT INTO mat_stavki_in (Mat_ST_IN_TipDok, Mat_ST_IN_BrDok, Mat_ST_IN_Datum, Mat_ST_IN_Pr1, Mat_ST_IN_Dobavuvac, Mat_ST_IN_Sifra, Mat_ST_IN_Kol, Mat_ST_IN_FID) VALUES " &
                   "('663201', 7, NOW(), '663100', '220002', '000011', -3, 'povrat7')")
        Dim boxes As New List(Of String)
        Dim pecaten As DataTable = Nothing
        OnUi(Sub()
                 Dim p = Make("MatEX_Prodazba_Print")
                 For Each kv In {({"Par_LlojDokumenti", "PovratnicaDob"}), ({"Par_llojPrint", "PovratnicaDob"}), ({"Par_FID", "povrat7"})}
                     SetM(p, kv(0), kv(1))
                 Next
                 SetM(p, "Par_BrDOk", 7)
                 p.Show()
                 pecaten = Printed(p)
                 p.Close()
             End Sub, boxes)
        Assert.True(pecaten.Rows.Count = 1, String.Join(" // ", boxes))
        Assert.Equal({"Партизанска", "Скопје"}, {pecaten.Rows(0)("DobavuvacAdresa").ToString(), pecaten.Rows(0)("DobavuvacMesto").ToString()})
    End Sub

    ' The return's lines (MatEX_Povratnica_PLT_Stavki, KNIG, a company without VAT): a line recalculated from its
    ' total shows no box and, at account 660, its sale price in column 19 and its sale total in column 20; the margin
    ' percent of a line without a purchase price is 0, not the line's before; the return with a discount is posted
    ' as a balanced journal entry, and its document's base total is its base without VAT.
    <Fact>
    Public Sub A_returns_lines_are_recalculated_in_their_own_columns_and_posted_balanced()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('220001', 'Добавувач 1'), ('663100', 'Продавница 1'), ('660100', 'Магацин 1')")
        Exec(conn, "INSERT INTO klient (Klient_Emri, Klient_Konto, Klient_Konto_Sub) VALUES ('Добавувач 1', '220001', '220001')")
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, '18', 18)")
        Exec(conn, "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Tatim_ID, Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV, Art_Cmimi_Shumic, Art_Cmimi_Shumic_DDV) VALUES " &
                   "('4000000000011', '000011', 'Сок', 'ком', 1, 100, 118, 50, 59, 80, 94.4), ('4000000000012', '000012', 'Вода', 'ком', 1, 50, 59, 0, 0, 40, 47.2)")
        Dim settings = CType(Program.GetType("Jalvelix.My.MySettings").GetProperty("Default", Any).GetValue(Nothing), Configuration.ApplicationSettingsBase)
        Dim edition = settings("Prg_llojProgrami")
        Dim boxes As New List(Of String)
        Dim margin As Double = -1
        Dim sale As Double() = Nothing
        OnUi(Sub()
                 Upgrade()
                 boxes.Clear()
                 settings("Prg_llojProgrami") = "KNIG"
                 settings("Firma_EdbMK") = "0"
                 For Each konto In {"663100", "660100"}
                     Dim f = Make("MatEX_Povratnica_PLT_Stavki")
                     For Each kv In {({"Par_llojforme", "Insert"}), ({"Par_TipDok", "663201"}), ({"Par_Pr1", konto}), ({"Par_dobavuvac", "220001"}), ({"Par_FakturaBr", "R-1"}), ({"Par_OldFid", ""})}
                         SetM(f, kv(0), kv(1))
                     Next
                     SetM(f, "Par_Datanal", Now.Date)
                     f.Show()
                     TypeLines(f, {({"11", 3}), ({"12", 2})})
                     Dim g = Grid(f)
                     Dim edit = Sub(r As Integer, c As Integer, v As Double)
                                    g.CurrentCell = g.Item(c, r)
                                    g.Item(c, r).Value = v
                                    f.GetType().GetMethod("DG_CellEndEdit", Any).Invoke(f, {g, New DataGridViewCellEventArgs(c, r)})
                                End Sub
                     edit(0, 12, 150)
                     If konto = "660100" Then
                         sale = {CDbl(g.Item(19, 0).Value), CDbl(g.Item(20, 0).Value)}
                         f.Close()
                         Continue For
                     End If
                     ' the second line has no purchase price: its margin percent cannot be worked out from its sale price
                     edit(0, 19, 120)
                     edit(1, 19, 60)
                     margin = CDbl(g.Item(16, 1).Value)
                     edit(0, 7, 10)
                     ' a line with a VAT rate typed on it: its amount with VAT is above its amount without
                     TypeLines(f, {({"11", 1})})
                     edit(2, 15, 18)
                     edit(2, 4, 1)
                     Click(f, "Btn_Snimi")
                 Next
                 settings("Prg_llojProgrami") = edition
             End Sub, boxes, New Dictionary(Of String, Action(Of Form)) From {{"Fin_NewLook_Stavki", Sub(k) k.Close()}})
        Assert.True(boxes.Count = 0, String.Join(" // ", boxes))
        Assert.Equal(sale(0) * 3, sale(1), 6)
        Assert.Equal(0.0, margin)
        Assert.Equal(0.0, CDbl(Scalar(conn, "SELECT ROUND(SUM(Fin_Stav_Dolzi) - SUM(Fin_Stav_Pobaruva), 2) FROM fin_stav")))
        Assert.NotEqual(0.0, CDbl(Scalar(conn, "SELECT SUM(Fin_Stav_Dolzi) FROM fin_stav")))
        ' the return's document: its base total is the sum of its bases, the one without VAT; the first line's 10 %
        ' discount comes off each of its three units (3 × 45 + 50; taken once from the line it gave 195)
        Assert.Equal("-185 / -185", CStr(Scalar(conn, "SELECT CONCAT(ROUND(Mat_FinDok_Osn0), ' / ', ROUND(Mat_FinDok_OsnVkupno)) FROM mat_findok")))
    End Sub

    ' Stocktaking and control count (RB34, RB35). The counted lines of a sales point are listed, the control counts
    ' one row per document with the counted less the booked quantity; a stocktaking list asked without a sales point is refused.
    <Fact>
    Public Sub Stocktaking_lines_and_control_counts_are_listed()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('663100', 'Продавница 1')")
        Exec(conn, "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri) VALUES ('4000000000011', '000011', 'Сок'), ('4000000000012', '000012', 'Вода')")
        Exec(conn, "INSERT INTO mat_stavki_in (Mat_ST_IN_TipDok, Mat_ST_IN_BrDok, Mat_ST_IN_Datum, Mat_ST_IN_Pr1, Mat_ST_IN_Rbr, Mat_ST_IN_Sifra, Mat_ST_IN_Kol, Mat_ST_IN_KolicinaPopis, Mat_ST_IN_PredZaliha, Mat_ST_IN_FID) VALUES " &
                   "('663300', 1, NOW(), '663100', 1, '000011', 8, 0, 0, 'P1'), ('663300', 1, NOW(), '663100', 2, '000012', 4, 0, 0, 'P1'), " &
                   "('663800', 1, NOW(), '663100', 1, '000011', 0, 7, 8, 'K1'), ('663800', 1, NOW(), '663100', 2, '000012', 0, 5, 4, 'K1')")
        Dim boxes As New List(Of String)
        Dim popis As List(Of Object()) = Nothing
        Dim kontrolen As List(Of Object()) = Nothing
        OnUi(Sub()
                 Dim p = Make("MatEX_Popis_Stavki_Par")
                 p.Show()
                 Click(p, "btn_Prikazi")
                 SetValue(p, "cmb_ProdMesto", "663100")
                 SetValue(p, "cmb_OD", Now.Date.AddDays(-1))
                 SetValue(p, "cmb_Do", Now.Date.AddDays(1))
                 Click(p, "btn_Prikazi")
                 popis = Rows(p)
                 p.Close()
                 Dim k = Make("Mat_EX_Kontrolen_Popis_Browse")
                 k.Show()
                 SetValue(k, "cmb_ProdMesto", "663100")
                 SetValue(k, "cmb_OD", Now.Date.AddDays(-1))
                 SetValue(k, "cmb_Do", Now.Date.AddDays(1))
                 Click(k, "btn_Prikazi")
                 kontrolen = Rows(k)
                 k.Close()
             End Sub, boxes)
        Assert.Equal({"000011", "000012"}, popis.Select(Function(r) CStr(r(1))).ToArray())
        Assert.Equal({8.0, 4.0}, popis.Select(Function(r) CDbl(r(4))).ToArray())
        Assert.Single(kontrolen)
        Assert.Equal(2L, CLng(kontrolen(0)(3)))
        Assert.Equal(0.0, CDbl(kontrolen(0)(4)))
        Assert.Single(boxes.Where(Function(x) x.Contains("Провберете ги полињата")))
    End Sub

    ' Goods receipts (RB128, MatEX__Priemnici_Browse → MatEX__Vlezni_Priemnici_Par → MatEX__Vlezni_Priemnici_Stavki).
    ' An article typed by its code and a quantity are saved as a receipt of the warehouse, its print (Btn_Print) lists the
    ' line and the receipts list shows it. A stored receipt opened to change whose line has no money discount (NULL, as an
    ' older save can leave it) cannot be summed, and its totals say so (they kept their old values without a word).
    <Fact>
    Public Sub A_goods_receipt_is_entered_printed_and_listed()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('220001', 'Добавувач 1'), ('310100', 'Магацин 1')")
        Exec(conn, "INSERT INTO klient (Klient_Emri, Klient_Konto, Klient_Konto_Sub) VALUES ('Добавувач 1', '220001', '220001')")
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, '18', 18)")
        Exec(conn, "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Tatim_ID, Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV) VALUES ('4000000000011', '000011', 'Сок', 'ком', 1, 100, 118, 50, 59)")
        Dim boxes As New List(Of String)
        Dim lista As List(Of Object()) = Nothing
        Dim pecaten As DataTable = Nothing
        ' the print shows the receipt, with no box of its query first
        Dim dialogs As New Dictionary(Of String, Action(Of Form)) From {
            {"Form", Sub(x)
                         boxes.Add("query box")
                         x.Close()
                     End Sub},
            {"Mat_VlezniFakt_Print_PLT_DDVMK", Sub(p)
                                                   pecaten = Printed(p)
                                                   p.Close()
                                               End Sub}}
        OnUi(Sub()
                 Upgrade()
                 Dim f = Make("MatEX__Vlezni_Priemnici_Stavki")
                 For Each kv In {({"llojforme", "Insert"}), ({"TipDok", "000005"}), ({"Pr1", "310100"}), ({"dobavuvac", "220001"}), ({"FakturaBr", "P-9"}), ({"Par_Old_FID", ""})}
                     SetM(f, kv(0), kv(1))
                 Next
                 SetM(f, "Datanal", Now)
                 SetM(f, "Par_DatumPlateno", Now.Date)
                 f.Show()
                 Dim g = Grid(f)
                 Dim edit = f.GetType().GetMethod("DG_CellEndEdit1", Any)
                 g.Rows.Add()
                 g.CurrentCell = g.Item(1, 0)
                 g.Item(1, 0).Value = "11"
                 edit.Invoke(f, {g, New DataGridViewCellEventArgs(1, 0)})
                 g.CurrentCell = g.Item(4, 0)
                 g.Item(4, 0).Value = 6
                 edit.Invoke(f, {g, New DataGridViewCellEventArgs(4, 0)})
                 Click(f, "Btn_Print")
                 Dim b = Make("MatEX__Priemnici_Browse")
                 b.Show()
                 lista = Rows(b)
                 b.Close()
                 Exec(conn, "INSERT INTO mat_stavki_in (Mat_ST_IN_TipDok, Mat_ST_IN_BrDok, Mat_ST_IN_Datum, Mat_ST_IN_Pr1, Mat_ST_IN_Dobavuvac, Mat_ST_IN_BrFaktura, Mat_ST_IN_FID, Mat_ST_IN_Rbr, Mat_ST_IN_Sifra, Mat_ST_IN_Kol, Mat_ST_IN_KCenaBezDDV, Mat_ST_IN_DDVStapka, Mat_ST_IN_KRabatDen) VALUES " &
                      "('000005', 7, NOW(), '310100', '220001', 'P-7', 'F7', 1, '000011', 2, 50, 18, NULL)")
                 Dim u = Make("MatEX__Vlezni_Priemnici_Stavki")
                 For Each kv In {({"llojforme", "Update"}), ({"TipDok", "000005"}), ({"Pr1", "310100"}), ({"dobavuvac", "220001"}), ({"FakturaBr", "P-7"}), ({"Par_Old_FID", "F7"})}
                     SetM(u, kv(0), kv(1))
                 Next
                 SetM(u, "BrDok", 7)
                 SetM(u, "Datanal", Now)
                 u.Show()
                 u.Close()
             End Sub, boxes, dialogs)
        Assert.True(lista.Count = 1, String.Join(" // ", boxes))
        Assert.Equal("000011", CStr(Scalar(conn, "SELECT Mat_ST_IN_Sifra FROM mat_stavki_in WHERE Mat_ST_IN_TipDok = '000005'")))
        Assert.Equal(6.0, CDbl(Scalar(conn, "SELECT Mat_ST_IN_Kol FROM mat_stavki_in WHERE Mat_ST_IN_TipDok = '000005'")))
        Assert.Equal("P-9", CStr(lista(0)(7)))
        Assert.True(pecaten IsNot Nothing, String.Join(" // ", boxes))
        Assert.Equal({"000011"}, pecaten.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Mat_ST_IN_Sifra"))).ToArray())
        Assert.DoesNotContain("query box", boxes)
        ' one message of the totals, the stored receipt's: the typed line summed without one
        Assert.Single(boxes.Where(Function(x) x.Contains("mat_Shumat_Gjithsej")))
    End Sub

    ' The KNIG edition's receipt lines (Mat_Vlezni_Priemnici_Par → Mat_Vlezni_Priemnici_Stavki): a line whose cost
    ' cell the user emptied cannot be saved; a new receipt then leaves no lines, document or journal entries behind, and
    ' a stored receipt saved again keeps its lines, document and journal entries instead of losing them to a rebuilt one.
    <Fact>
    Public Sub A_KNIG_receipt_with_an_emptied_line_cell_is_not_saved_in_part()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('220001', 'Добавувач 1'), ('310100', 'Магацин 1')")
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, '18', 18)")
        Exec(conn, "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Tatim_ID, Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV) VALUES " &
                   "('4000000000011', '000011', 'Сок', 'ком', 1, 100, 118, 50, 59), ('4000000000012', '000012', 'Вода', 'ком', 1, 50, 59, 20, 23.6)")
        Exec(conn, "INSERT INTO mat_stavki_in (Mat_ST_IN_TipDok, Mat_ST_IN_BrDok, Mat_ST_IN_Datum, Mat_ST_IN_Pr1, Mat_ST_IN_Dobavuvac, Mat_ST_IN_BrFaktura, Mat_ST_IN_FID, Mat_ST_IN_Rbr, Mat_ST_IN_Sifra, Mat_ST_IN_Kol, Mat_ST_IN_KCenaBezDDV, Mat_ST_IN_DDVStapka) VALUES " &
                   "('000005', 7, NOW(), '310100', '220001', 'P-7', 'F7', 1, '000011', 2, 50, 18), ('000005', 7, NOW(), '310100', '220001', 'P-7', 'F7', 2, '000012', 3, 20, 18)")
        Exec(conn, "INSERT INTO mat_findok (Mat_FinDok_TipDok, Mat_FinDok_BrDok, Mat_FinDok_DataDok, Mat_FinDok_Dobavuvac, Mat_FinDok_BrFakturaVlez, Mat_FinDok_FID) VALUES ('000005', 7, CURDATE(), '220001', 'P-7', 'F7')")
        Exec(conn, "INSERT INTO fin_stav (Fin_Stav_KonPlan_Anal_ID, Fin_Stav_Dolzi, Fin_Stav_Pobaruva, Fin_Stav_pershkrim) VALUES ('310100', 160, 0, 'F7'), ('220001', 0, 160, 'F7')")
        Dim id = CInt(Scalar(conn, "SELECT Mat_FinDok_ID FROM mat_findok"))
        Dim boxes As New List(Of String)
        OnUi(Sub()
                 Upgrade()
                 boxes.Clear()
                 For Each lloj In {"Insert", "Update"}
                     Dim f = Make("Mat_Vlezni_Priemnici_Stavki")
                     For Each kv In {({"llojforme", lloj}), ({"TipDok", "000005"}), ({"Pr1", "310100"}), ({"dobavuvac", "220001"}), ({"FakturaBr", "P-7"}), ({"Par_Old_FID", "F7"})}
                         SetM(f, kv(0), kv(1))
                     Next
                     SetM(f, "Datanal", Now)
                     SetM(f, "BrDokUpdate", 7)
                     SetM(f, "BrDokUpdateID", id)
                     f.Show()
                     If lloj = "Insert" Then TypeLines(f, {({"11", 2}), ({"12", 3})})
                     ' the second line's cost cell, emptied: the grid keeps DBNull there
                     Grid(f).Item(10, 1).Value = DBNull.Value
                     Click(f, "Btn_Snimi")
                 Next
             End Sub, boxes)
        Assert.True(boxes.Count = 2 AndAlso boxes.All(Function(b) b.Contains("InvalidCastException")), String.Join(" // ", boxes))
        Assert.Equal("F7 F7", CStr(Scalar(conn, "SELECT GROUP_CONCAT(Mat_ST_IN_FID ORDER BY Mat_ST_IN_Rbr SEPARATOR ' ') FROM mat_stavki_in")))
        Assert.Equal(CLng(id), CLng(Scalar(conn, "SELECT GROUP_CONCAT(Mat_FinDok_ID) FROM mat_findok")))
        Assert.Equal("F7 F7", CStr(Scalar(conn, "SELECT GROUP_CONCAT(Fin_Stav_pershkrim SEPARATOR ' ') FROM fin_stav")))
    End Sub

    ' A KNIG receipt paid in cash, with and without separate VAT lines (Firma_EdbMK 1 and 0): the supplier's
    ' debit that settles it carries the partner analytic of its credit, so the supplier's balance under it is closed.
    <Fact>
    Public Sub A_KNIG_cash_receipt_settles_the_supplier_under_its_analytic()
        Dim conn = NewDatabase()
        Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('220001', 'Добавувач 1'), ('220100', 'Добавувачи'), ('310100', 'Магацин 1')")
        Exec(conn, "INSERT INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (1, '18', 18)")
        Exec(conn, "INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Tatim_ID, Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV) VALUES ('4000000000011', '000011', 'Сок', 'ком', 1, 100, 118, 50, 59)")
        Dim settings = CType(Program.GetType("Jalvelix.My.MySettings").GetProperty("Default", Any).GetValue(Nothing), Configuration.ApplicationSettingsBase)
        Dim edbmk = settings("Firma_EdbMK")
        Dim boxes As New List(Of String)
        OnUi(Sub()
                 Upgrade()
                 boxes.Clear()
                 For Each ddv In {"1", "0"}
                     settings("Firma_EdbMK") = ddv
                     Dim f = Make("Mat_Vlezni_Priemnici_Stavki")
                     For Each kv In {({"llojforme", "Insert"}), ({"TipDok", "000005"}), ({"Pr1", "310100"}), ({"dobavuvac", "220001"}), ({"FakturaBr", "K-" & ddv}), ({"Par_Analitika", "220100"}), ({"FakturasoDDV", "118"})}
                         SetM(f, kv(0), kv(1))
                     Next
                     SetM(f, "Datanal", Now)
                     SetM(f, "Par_PlatenoKesh", 1)
                     f.Show()
                     TypeLines(f, {({"11", 2})})
                     Click(f, "Btn_Snimi")
                 Next
                 settings("Firma_EdbMK") = edbmk
             End Sub, boxes)
        Assert.True(boxes.Count = 0, String.Join(" // ", boxes))
        Assert.Equal(2L, CLng(Scalar(conn, "SELECT COUNT(*) FROM fin_stav WHERE Fin_Stav_KonPlan_Anal_ID = '220001' AND Fin_Stav_Dolzi > 0")))
        Assert.Equal("220100", CStr(Scalar(conn, "SELECT GROUP_CONCAT(DISTINCT Fin_Stav_SubAnal) FROM fin_stav WHERE Fin_Stav_KonPlan_Anal_ID = '220001'")))
    End Sub

End Class
