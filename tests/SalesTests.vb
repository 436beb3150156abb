' Exercises the program's sales, payment and posting windows against a live MySQL-protocol
' database. Each test seeds rows marked with a random or GUID-based value, works the windows on a
' separate STA thread, checks grids, report data and follow-up SQL, then removes its rows in
' Finally. Sql and Scalar run statements whose parameters are named @p0, @p1… by position. OnUi
' resets the program's settings, points them at the test database, runs the body and returns the
' text of every message box its timer closed, so any setting a test needs must be set inside the
' body. Opens and Answer click a button and catch the window it opens.
Imports System.Threading
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient
Imports Xunit

' Sales, payments and ObveLix, through the program's own forms, created as the main
' window's handlers create them, against the MariaDB of Jalvelix/db (the program's default
' settings point at it). Each test writes rows of its own, marked by a code no other row holds,
' and removes them. Compiled with the test project, which references Jalvelix.vbproj.
Public Class SalesTests

    ''' <summary>
    ''' Used as is by the helpers' own connections, and with two options appended as the program's
    ''' DBConnStr setting. One test makes an unreachable copy by replacing the literal Port=3306
    ''' with Port=1, so that text must stay in the string exactly as written.
    ''' </summary>
    Private Shared ReadOnly Db As String = "server=127.0.0.1;Port=3306;User Id=appuser;password=jalvelix;database=2019_demo_web;SslMode=none"

    ' The program registers MySql.Data for the report data sources in its app.config, which the test run
    ' does not read; the same entry goes into the provider table that Mono's DbProviderFactories keeps.
    Shared Sub New()
        ' Finds the provider-table method by name through reflection, taking static members of any
        ' visibility. When the running framework has no such method, getTable is Nothing, the ?.
        ' call below yields Nothing, and the constructor changes nothing.
        Dim getTable = GetType(Common.DbProviderFactories).GetMethod("GetProviderTable", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public)
        ' TryCast instead of DirectCast, so a return value of another shape also leads to no
        ' change. An exception thrown in a shared constructor would surface as a
        ' type-initialisation failure and stop every test of the class from starting.
        Dim table = TryCast(getTable?.Invoke(Nothing, Nothing), DataTable)
        ' The Select guard keeps the provider entry single if the table already holds a row with
        ' this invariant name, for example when another class of the same process has added it
        ' first.
        If table IsNot Nothing AndAlso table.Select("InvariantName = 'MySql.Data.MySqlClient'").Length = 0 Then
            ' The four values fill the table's name, description, invariant-name and
            ' assembly-qualified-type columns in that order. The last one lets the factory load
            ' MySqlClientFactory from the MySql.Data assembly the test project references.
            table.Rows.Add("MySQL Data Provider", ".Net Framework Data Provider for MySQL", "MySql.Data.MySqlClient", GetType(MySqlClientFactory).AssemblyQualifiedName)
        End If
    End Sub

    ''' <summary>
    ''' xUnit creates a new instance for each test, so this runs before every test. Tests that call
    ''' the program's shared stock and price functions directly, outside OnUi, depend on this
    ''' assignment because nothing else points the settings at the test database for them.
    ''' </summary>
    Public Sub New()
        ' With respect binary flags=false, the connector returns columns that carry the binary
        ' flag as strings rather than byte arrays. Persist Security Info=True keeps the whole
        ' connection string readable after a connection opens, as the program's own default string
        ' does.
        Jalvelix.My.Settings.DBConnStr = Db & ";respect binary flags=false;Persist Security Info=True"
    End Sub

    Private Shared Sub Sql(text As String, ParamArray values As Object())
        Using con As New MySqlConnection(Db)
            con.Open()
            Dim cmd As New MySqlCommand(text, con)
            For i = 0 To values.Length - 1
                ' AddWithValue lets the connector infer each parameter's type from its .NET value,
                ' so a Date is compared as a date, an Integer as a number and a String as text.
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            ' The affected-row count is discarded. A DELETE that matches nothing, as in a Finally
            ' block reached before the test inserted anything, therefore passes without complaint.
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Uses the same connection-per-call pattern as Sql and returns the first column of the first
    ''' row. SUM over no rows returns DBNull, on which CDbl throws, which is why some queries below
    ''' wrap their sums in COALESCE to read 0 instead.
    ''' </summary>
    Private Shared Function Scalar(text As String, ParamArray values As Object()) As Object
        Using con As New MySqlConnection(Db)
            con.Open()
            Dim cmd As New MySqlCommand(text, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            ' The value is materialised before Using disposes the connection, so the caller
            ' receives a plain value and no open reader.
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Runs the windows on an STA thread; message boxes the code opens are noted and closed.</summary>
    Private Shared Function OnUi(body As Action) As List(Of String)
        ' failure carries an exception out of the window thread, where it is caught and then
        ' rethrown below on the test thread, which is the only thread xUnit watches. messages is
        ' written by the timer on the window thread and read only after Join, so no locking is
        ' needed.
        Dim failure As Exception = Nothing
        Dim messages As New List(Of String)
        ' The body runs on a thread of its own so the windows get a single-threaded apartment. The
        ' timer below ticks only while something on this thread pumps messages: a modal dialog, a
        ' message box's own loop, or an Application.DoEvents call inside the body.
        Dim t As New Thread(Sub()
                                ' A Forms timer raises Tick on the thread that pumps its messages,
                                ' so the handler can touch forms directly. The 200 ms interval
                                ' limits how long an unexpected message box stays open before it
                                ' is recorded and closed.
                                Dim timer As New System.Windows.Forms.Timer With {.Interval = 200}
                                AddHandler timer.Tick, Sub()
                                                           ' OpenForms is copied with ToList first because
                                                           ' closing a form while enumerating the live
                                                           ' collection would change the collection during the
                                                           ' loop.
                                                           For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                                               ' Any visible open form whose type name contains
                                                               ' MessageBox is taken as a message box. The
                                                               ' program's forms that these tests open have no such
                                                               ' name, so they are left for the body or for Answer
                                                               ' to deal with.
                                                               If f.Visible AndAlso f.GetType().FullName.Contains("MessageBox") Then
                                                                   ' The private msgbox_text field holds the message
                                                                   ' text itself, and reading it by reflection records
                                                                   ' that text. Where the field does not exist, the
                                                                   ' window caption is recorded instead, and assertions
                                                                   ' on message text then see only the caption.
                                                                   Dim tf = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                                                   messages.Add(If(tf Is Nothing, f.Text, CStr(tf.GetValue(f))))
                                                                   ' Closing the box lets the code that showed it
                                                                   ' return from its Show call and continue, as though
                                                                   ' a user had dismissed it.
                                                                   f.Close()
                                                               End If
                                                           Next
                                                       End Sub
                                ' Started before the body, so a message box raised while a form
                                ' loads is already caught.
                                timer.Start()
                                Try
                                    ' Reset returns every setting to its default, so a value one
                                    ' test set, such as the edition, the VAT flag or the working
                                    ' year, does not carry over to the next. Every setting a test
                                    ' needs is therefore assigned inside the body, after this
                                    ' point.
                                    Jalvelix.My.Settings.Reset()
                                    ' the settings file is shared with the other test classes, which point it at databases of their own
                                    Jalvelix.My.Settings.DBConnStr = Db & ";respect binary flags=false;Persist Security Info=True"
                                    ' The body's assertions run on this thread. A failed one is an
                                    ' exception, caught below and reported after Join together
                                    ' with the messages recorded so far.
                                    body()
                                Catch ex As Exception
                                    failure = ex
                                End Try
                                timer.Stop()
                            End Sub)
        ' The apartment state must be set before Start because it cannot be changed once the
        ' thread is running. STA is what WinForms and its OLE-based features such as the clipboard
        ' and drag-and-drop require.
        t.SetApartmentState(ApartmentState.STA)
        ' A background thread does not keep the test process alive if the thread is still blocked
        ' when Join gives up.
        t.IsBackground = True
        t.Start()
        ' Join waits at most 120000 ms. A window that waits on a dialog no timer answers fails the
        ' test here instead of hanging the whole run.
        Assert.True(t.Join(120000), "the windows answered within two minutes")
        ' The rethrown exception keeps the original as InnerException and appends any message-box
        ' texts recorded before the failure, which show what the program reported before things
        ' went wrong.
        If failure IsNot Nothing Then Throw New Exception("on the window thread: " & failure.Message & If(messages.Count = 0, "", " (messages: " & String.Join(" | ", messages) & ")"), failure)
        ' Callers assert on this list: Empty where the flow has to pass without any message,
        ' Contains with a fragment of the expected text where a refusal is expected, or an exact
        ' count.
        Return messages
    End Function

    ' A client of its own: a name and a sub-account (six characters) no other row holds.
    Private Shared Function NewClient(name As String) As Integer
        ' Klient_KD 'K' makes the row a customer-type client;
        ' SupplierPaymentsAreListedForSuppliersOnly turns one into 'D' afterwards. The sub-account
        ' is 'S' followed by a Random.Next(10000, 99999) value, so it ranges from S10000 to S99998
        ' and is always six characters long.
        Sql("INSERT INTO klient (Klient_Emri, Klient_Konto_Sub, Klient_KD, Klient_Vendi, Klient_Rruga, Klient_RrugaNr) VALUES (@p0, @p1, 'K', 'Skopje', 'Partizanska', '1')", name, "S" & New Random().Next(10000, 99999))
        ' Sql has already closed its connection, so LAST_INSERT_ID cannot be read here. The
        ' client's name, made unique by the GUID fragment each caller appends, finds the new row
        ' instead.
        Return CInt(Scalar("SELECT Klient_ID FROM klient WHERE Klient_Emri = @p0", name))
    End Function

    ''' <summary>
    ''' Reads one column of a grid as strings and skips the placeholder new row an editable grid
    ''' shows at the bottom. An empty cell (Nothing) reads as "". Rows keep the grid's order, so
    ''' callers that do not control that order sort the result before comparing.
    ''' </summary>
    Private Shared Function Cells(dg As DataGridView, col As Integer) As String()
        Return dg.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(If(r.Cells(col).Value, ""))).ToArray()
    End Function

    ''' <summary>Clicks a main-window button and returns the type of the window it opened (closed again).</summary>
    Private Shared Function Opens(click As Action) As String
        ' Must run inside an OnUi body: the timer below is a Forms timer, pumped by the DoEvents
        ' loop or by a modal window's own loop. opened keeps the first window's type name and
        ' stays "" if no window appears.
        Dim opened As String = ""
        Dim shown As Form = Nothing
        ' 300 ms between looks gives the clicked handler time to build and show its window before
        ' the timer closes it.
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 300}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       ' Every visible form except the two main windows, whose
                                       ' type names both start with Jalvelix_New_Start, counts as
                                       ' a window the click opened.
                                       If f.Visible AndAlso Not f.GetType().Name.StartsWith("Jalvelix_New_Start") Then
                                           ' Message boxes are left to OnUi's timer, which records
                                           ' their text. Closing them here would drop them from
                                           ' the messages OnUi returns.
                                           If f.GetType().FullName.Contains("MessageBox") Then Continue For
                                           ' Only the first window is reported. Further windows
                                           ' opened by the same click are closed without being
                                           ' recorded, so a button that shows a chooser before its
                                           ' real window reports the chooser.
                                           If opened = "" Then opened = f.GetType().Name : shown = f
                                           ' Closing also ends a modal loop, so a handler that
                                           ' showed the window with ShowDialog can return from
                                           ' click().
                                           f.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        ' If the handler shows its window modally, this call returns only after the timer has
        ' closed it. If it shows the window modelessly, the call returns at once and the loop
        ' below waits for the timer to find it.
        click()
        ' The wait is limited to ten seconds. A button that opens nothing returns "", and the
        ' caller's Assert.Equal then fails with the expected type name.
        Dim until = Now.AddSeconds(10)
        While opened = "" AndAlso Now < until
            ' DoEvents lets the timer tick and the new window process its messages while this
            ' thread waits; Sleep keeps the loop from spinning.
            Application.DoEvents()
            Thread.Sleep(50)
        End While
        timer.Stop()
        ' Close disposes a modelessly shown form but not one shown with ShowDialog, so the first
        ' window is disposed here in both cases; a second Dispose does nothing.
        If shown IsNot Nothing Then shown.Dispose()
        Return opened
    End Function

    ''' <summary>Clicks a button that opens a dialog of type T, has answer fill it in and press its buttons, then closes and disposes it.</summary>
    Private Shared Sub Answer(Of T As Form)(click As Action, answer As Action(Of T))
        ' Keeps every matched form so it can be disposed after the click returns, since Close does
        ' not dispose a form shown modally.
        Dim dialogs As New List(Of Form)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 300}
        AddHandler timer.Tick, Sub()
                                   ' OfType keeps only forms of type T, so other open windows are
                                   ' skipped without a cast failure.
                                   For Each frm In Application.OpenForms.OfType(Of T)().ToList()
                                       ' A form that has been constructed but not yet shown is
                                       ' skipped until it becomes visible.
                                       If Not frm.Visible Then Continue For
                                       ' The timer stops before answer runs. answer usually
                                       ' presses buttons that show message boxes or further modal
                                       ' dialogs, and their loops would otherwise fire this
                                       ' handler again on the same form. One Answer call therefore
                                       ' handles only the T forms visible on the first tick that
                                       ' finds one.
                                       timer.Stop()
                                       dialogs.Add(frm)
                                       ' answer runs while the dialog is on screen inside its
                                       ' modal loop, so its button presses behave as a user's
                                       ' would. It may itself call Answer for a dialog the press
                                       ' opens, because each call starts a timer of its own.
                                       answer(frm)
                                       ' If answer's last press has not already closed the dialog,
                                       ' this ends its modal loop so that click() can return.
                                       frm.Close()
                                   Next
                               End Sub
        timer.Start()
        ' click returns once the dialog it opened modally has been closed by the timer. If no T
        ' ever appears, click returns on its own and answer never runs; callers then notice
        ' through their data or message assertions.
        click()
        timer.Stop()
        ' Disposal waits until the click has fully unwound, so the code that showed the dialog has
        ' finished reading its fields first.
        For Each d In dialogs : d.Dispose() : Next
    End Sub

    ' The main windows' sales buttons open the windows of
    ' their jobs.
    <Fact>
    Public Sub MainWindowButtonsOpenTheSalesWindows()
        OnUi(Sub()
                 ' The main window is constructed but never shown. The test relies on PerformClick
                 ' running a button element's click handler anyway, and on each handler opening
                 ' its window on this thread.
                 Dim w As New Jalvelix.Jalvelix_New_Start()
                 ' Maps each ribbon button element to the type name of the window its handler
                 ' should open. The names are compared exactly, including double underscores and
                 ' spellings as the types declare them.
                 Dim expected As New Dictionary(Of Telerik.WinControls.UI.RadButtonElement, String) From {
                     {w.RadButtonElement16, "MatEX_Prodazba_Izlezni_Fakturi_Browse"}, {w.RadButtonElement17, "MatEX_Prodazba_Ispratnica_Browse"},
                     {w.RadButtonElement18, "MatEX_Prodazba_ProFaktura_Browse"}, {w.RadButtonElement145, "Mat_EX_Mesecna_Faktura_Browse"},
                     {w.RadButtonElement127, "MatEX__Povrat_Kupuvaci_Browse"}, {w.RadButtonElement130, "MatEX_DeviznaFakturi_Browse"},
                     {w.RadButtonElement112, "MatEX_Izlezna_Popratnica_Browse"}, {w.RadButtonElement133, "MatEX__Tovarni_List_Browse"},
                     {w.RadButtonElement134, "MatEX__Torvarni_Transporteri"}, {w.RadButtonElement95, "MatEX_Prodazba_Raboten_Nalog_Browse"},
                     {w.RadButtonElement31, "MatEX_Izves_DnevenPromet"}, {w.RadButtonElement124, "MatEX_Promet_Par"},
                     {w.RadButtonElement87, "MatEX_Kartica_klienti"}, {w.RadButtonElement136, "MatEX_Financii_Blagajna_Browse"},
                     {w.RadButtonElement137, "MatEX_Financii_ZSmetka_Browse"}, {w.RadButtonElement138, "MatEX_Financii_Kupuvaci_Browse"},
                     {w.RadButtonElement139, "MatEX_Financii_Dobavuvaci_Browse"}, {w.RadButtonElement143, "MatEX_PrenosOnline_Browse"}}
                 ' Buttons are clicked one at a time. Opens closes and disposes each window before
                 ' the next click, so a later button never reports the previous button's window as
                 ' its own.
                 For Each pair In expected
                     Assert.Equal(pair.Value, Opens(Sub() pair.Key.PerformClick()))
                 Next
                 ' The first main window is disposed before the second kind is built, so only one
                 ' main window exists while its buttons are clicked.
                 w.Dispose()
                 Dim o As New Jalvelix.Jalvelix_New_Start_ObveLix()
                 Dim obvelix As New Dictionary(Of Telerik.WinControls.UI.RadButtonElement, String) From {
                     {o.RadButtonElement1, "Mat_Kat_Klient_Obvelix"}, {o.RadButtonElement121, "Mat_Kat_Objekt"},
                     {o.RadButtonElement2, "MatEX_Prodazba_Izlezni_Fakturi_Browse_ObveLix"}, {o.RadButtonElement31, "ObveLix_Doloznici_po_Objekti_Par"},
                     {o.RadButtonElement3, "MatEX_Obvelix_Opomena_Par"}, {o.RadButtonElement10, "ObveLix_Kasa_Primi_Browse"}}
                 For Each pair In obvelix
                     Assert.Equal(pair.Value, Opens(Sub() pair.Key.PerformClick()))
                 Next
                 o.Dispose()
             End Sub)
    End Sub

    ' Cash book (RB136): a receipt and a payout saved through MatEX_Financii_Blagajna_Par are
    ' listed by MatEX_Financii_Blagajna_Browse with the balance; an amount of 0 is refused with the
    ' code's message and saves nothing.
    <Fact>
    Public Sub CashBookSavesReceiptsAndPayoutsAndShowsTheBalance()
        ' A six-character GUID fragment makes the name unique to this run, so NewClient's lookup
        ' by name finds exactly this row.
        Dim klient = NewClient("SalesBlag" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Try
            Dim msgs = OnUi(Sub()
                                ' Set inside the body because OnUi's Reset would otherwise undo
                                ' it. The last database assertion, a join on Klient_Konto_Sub,
                                ' expects the entries saved under this setting to carry the
                                ' client's sub-account as well.
                                Jalvelix.My.Settings.Prg_Fin_Subanalitika = 1
                                ' Three passes, each with a fresh form: 'V' with 1500 and 'I' with
                                ' 400 are expected to be saved, and 'V' with 0.0 to be refused.
                                ' 1500 in MatProm_Dolzi less 400 in MatProm_Pobaruva gives the
                                ' balance of 1100 asserted on the list.
                                For Each pair In {Tuple.Create("V", 1500.0), Tuple.Create("I", 400.0), Tuple.Create("V", 0.0)}
                                    Dim frm As New Jalvelix.MatEX_Financii_Blagajna_Par
                                    ' The kind and the mode are assigned before Show, so they are
                                    ' in place when the form loads.
                                    frm.Par_VI = pair.Item1
                                    frm.Par_llojforme = "Insert"
                                    frm.Show()
                                    ' The unit, client, date, description and amount are set after
                                    ' Show, once the form has loaded, in the order a user fills
                                    ' them in.
                                    frm.cmb_OE.Value = "663000"
                                    frm.cmb_Kupuvac.Value = klient
                                    ' A fixed day far in the past keeps these rows apart from
                                    ' other data, and the list below is filtered on exactly that
                                    ' day.
                                    frm.cmb_data.Value = New Date(2001, 5, 5)
                                    frm.t_opis.Text = "SalesTest"
                                    frm.t_iznos.Value = pair.Item2
                                    ' PerformClick runs the save handler synchronously. A message
                                    ' box it raises is shown, recorded and closed by OnUi's timer
                                    ' before this call returns.
                                    frm.btn_save.PerformClick()
                                    ' Pumps pending messages, so a close that the save posted
                                    ' rather than performed has taken effect before IsDisposed is
                                    ' checked.
                                    Application.DoEvents()
                                    ' A successful save may close the form itself, while a refused
                                    ' one leaves it open. Closing it here keeps the next pass from
                                    ' finding a leftover window.
                                    If Not frm.IsDisposed Then frm.Close()
                                Next
                                Dim b As New Jalvelix.MatEX_Financii_Blagajna_Browse
                                b.Show()
                                b.cmb_OE.Value = "663000"
                                ' Calls the list's filter routine directly with the unit and the
                                ' from and to dates, so the grid holds only that one day at that
                                ' one unit.
                                b.mbush_DG_Filter("663000", New Date(2001, 5, 5), New Date(2001, 5, 5))
                                ' Column 5 holds the description. The exact comparison expects the
                                ' two accepted entries and nothing else on that day and unit, so
                                ' the refused third entry must not have been written.
                                Assert.Equal({"SalesTest", "SalesTest"}, Cells(b.DG, 5))
                                ' t_dolz totals the receipts of the day: the single receipt of
                                ' 1500.
                                Assert.Equal(1500.0, CDbl(b.t_dolz.Value))
                                ' t_saldo is the receipts less the payouts: 1500 − 400 = 1100.
                                Assert.Equal(1100.0, CDbl(b.t_saldo.Value))
                                b.Close()
                            End Sub)
            ' The refusal of the zero amount is checked through the recorded message text, because
            ' the save reports it only through a message box.
            Assert.Contains(msgs, Function(m) m.Contains("Проверете ги Податоците"))
            ' Exactly two movement rows for the client: the two accepted entries and none for the
            ' refused one.
            Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM mat_promet WHERE MatProm_Klient_ID = @p0", klient)))
            ' Receipts are expected in MatProm_Dolzi: the one entry of 1500.
            Assert.Equal(1500.0, CDbl(Scalar("SELECT SUM(MatProm_Dolzi) FROM mat_promet WHERE MatProm_Klient_ID = @p0", klient)))
            ' Payouts are expected in MatProm_Pobaruva: the one entry of 400.
            Assert.Equal(400.0, CDbl(Scalar("SELECT SUM(MatProm_Pobaruva) FROM mat_promet WHERE MatProm_Klient_ID = @p0", klient)))
            ' Joins on the sub-account to check that both entries also carry the client's
            ' Klient_Konto_Sub in MatProm_Klient, not only its numeric id.
            Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM mat_promet m JOIN klient k ON k.Klient_Konto_Sub = m.MatProm_Klient WHERE k.Klient_ID = @p0", klient)))
        Finally
            ' Movements are deleted before the client, children first, whatever their description,
            ' so rows written under this client id by any pass go too.
            Sql("DELETE FROM mat_promet WHERE MatProm_Klient_ID = @p0", klient)
            Sql("DELETE FROM klient WHERE Klient_ID = @p0", klient)
        End Try
    End Sub

    ' Supplier payments (RB139): two payments entered from the supplier list's New button are
    ' saved for the supplier and listed there with their total, while a customer's entry is not; one
    ' entered without a supplier is refused with the code's message.
    <Fact>
    Public Sub SupplierPaymentsAreListedForSuppliersOnly()
        Dim dob = NewClient("SalesDob" & Guid.NewGuid().ToString("N").Substring(0, 6))
        ' Turns the first client into kind 'D'. The second client keeps NewClient's 'K' and is the
        ' customer whose entry the supplier list must not show.
        Sql("UPDATE klient SET Klient_KD = 'D' WHERE Klient_ID = @p0", dob)
        Dim kup = NewClient("SalesNeDob" & Guid.NewGuid().ToString("N").Substring(0, 6))
        ' Seeds a 'Z' entry for the customer on the same day and unit the supplier list is
        ' filtered on, described as 'SalesKupuvac', which is the row the list must leave out.
        Sql("INSERT INTO mat_promet (MatProm_TipDok, MatProm_ProdMesto, MatProm_VidPlac, MatProm_DataEvd, MatProm_Opis, MatProm_Dolzi, MatProm_Pobaruva, MatProm_Klient_ID) VALUES ('000102', '663000', 'Z', '2001-05-07', 'SalesKupuvac', 300, 0, @p0)", kup)
        Try
            Dim msgs = OnUi(Sub()
                     Dim b As New Jalvelix.MatEX_Financii_Dobavuvaci_Browse
                     b.Show()
                     b.cmb_OE.Value = "663000"
                     b.cmb_OD.Value = New Date(2001, 5, 7)
                     b.cmb_Do.Value = New Date(2001, 5, 7)
                     ' CObj makes every tuple a Tuple(Of Object, Double), so the Nothing client of
                     ' the third entry fits the same array as the two client ids. The entries are
                     ' used in the order the New button is pressed: 800 and 200 for the supplier,
                     ' then 100 with no client, which is expected to be refused.
                     Dim entries = {Tuple.Create(CObj(dob), 800.0), Tuple.Create(CObj(dob), 200.0), Tuple.Create(CObj(Nothing), 100.0)}
                     ' k is shared with the timer handler. The For loop below advances it, and the
                     ' handler reads entries(k) while that pass's dialog is open. This only lines
                     ' up because each click shows its dialog modally, so the handler runs before
                     ' the loop moves on.
                     Dim k = 0
                     ' seen keeps a form from being filled twice when a later tick still finds it
                     ' open, and lists the forms to dispose at the end.
                     Dim seen As New List(Of Form)
                     Dim timer As New System.Windows.Forms.Timer With {.Interval = 300}
                     AddHandler timer.Tick, Sub()
                                                For Each frm In Application.OpenForms.OfType(Of Jalvelix.MatEX_Financii_Blagajna_Par)().ToList()
                                                    If Not frm.Visible OrElse seen.Contains(frm) Then Continue For
                                                    seen.Add(frm)
                                                    ' Only the client, date, description and amount are
                                                    ' set. The unit and the payment kind come from the
                                                    ' way the supplier list opens the form; the final
                                                    ' count expects kind 'Z'.
                                                    frm.cmb_Kupuvac.Value = entries(k).Item1
                                                    frm.cmb_data.Value = New Date(2001, 5, 7)
                                                    frm.t_opis.Text = "SalesDobavuvac"
                                                    frm.t_iznos.Value = entries(k).Item2
                                                    frm.btn_save.PerformClick()
                                                    ' A saved entry may already have closed its form; a
                                                    ' refused one stays open and is closed here so the
                                                    ' click returns.
                                                    If Not frm.IsDisposed Then frm.Close()
                                                Next
                                            End Sub
                     timer.Start()
                     ' For k reuses the k declared above rather than declaring a new variable, so
                     ' the handler sees 0, 1 and 2 in turn.
                     For k = 0 To 2
                         b.btn_primi.PerformClick()
                     Next
                     timer.Stop()
                     ' Only the two supplier rows appear. The customer's seeded row and the
                     ' refused third entry are both absent.
                     Assert.Equal({"SalesDobavuvac", "SalesDobavuvac"}, Cells(b.DG, 5))
                     ' t_dolz totals the listed rows: 800 + 200 = 1000.
                     Assert.Equal(1000.0, CDbl(b.t_dolz.Value))
                     b.Close()
                     ' The dialogs are disposed only after the list is closed, since forms shown
                     ' modally stay undisposed after Close.
                     For Each frm In seen : frm.Dispose() : Next
                 End Sub)
            Assert.Contains(msgs, Function(m) m.Contains("Проверете ги Податоците"))
            ' Counts only the supplier's 'Z' rows: two, matching the two accepted saves.
            Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM mat_promet WHERE MatProm_Klient_ID = @p0 AND MatProm_VidPlac = 'Z'", dob)))
        Finally
            ' Also deletes by the description, which catches any 'SalesDobavuvac' row not tied to
            ' either client id.
            Sql("DELETE FROM mat_promet WHERE MatProm_Klient_ID IN (@p0, @p1) OR MatProm_Opis = 'SalesDobavuvac'", dob, kup)
            Sql("DELETE FROM klient WHERE Klient_ID IN (@p0, @p1)", dob, kup)
        End Try
    End Sub

    ' Giro account (RB137): the giro list shows the entries paid through the bank only; an
    ' inflow entered from its New button without a partner is refused with the code's message.
    <Fact>
    Public Sub GiroAccountListsOnlyBankEntries()
        Dim klient = NewClient("SalesZiro" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Try
            ' Four rows for the client dated NOW(): two 'Z' entries of type 000102 that should be
            ' listed, one 'G' entry that should not, and a 'Z' entry of type 663550 that should
            ' not either. For the assertions to hold, the list must leave out both the other kind
            ' and the other document type.
            Sql("INSERT INTO mat_promet (MatProm_TipDok, MatProm_ProdMesto, MatProm_VidPlac, MatProm_DataEvd, MatProm_Opis, MatProm_Dolzi, MatProm_Pobaruva, MatProm_Klient_ID) VALUES ('000102', '663000', 'Z', NOW(), 'SalesZ', 700, 0, @p0), ('000102', '663000', 'Z', NOW(), 'SalesZ2', 0, 200, @p0), ('000102', '663000', 'G', NOW(), 'SalesG', 300, 0, @p0), ('663550', '663000', 'Z', NOW(), 'SalesFaktura', 446, 0, @p0)", klient)
            Dim msgs = OnUi(Sub()
                     Dim z As New Jalvelix.MatEX_Financii_ZSmetka_Browse
                     z.Show()
                     ' Today to Today matches NOW() in the inserts, as long as the test does not
                     ' run across midnight.
                     z.mbush_DG_Filter("663000", Today, Today)
                     ' Column 5 holds the description in this list, as in the cash-book list.
                     Dim opis = Cells(z.DG, 5)
                     Assert.Contains("SalesZ", opis)
                     Assert.Contains("SalesZ2", opis)
                     Assert.DoesNotContain("SalesG", opis)
                     Assert.DoesNotContain("SalesFaktura", opis)
                     ' The New button's form is answered with only a description and an amount, so
                     ' it has no partner and is expected to be refused with the code's message.
                     Answer(Of Jalvelix.MatEX_Financii_Blagajna_Par)(Sub() z.btn_primi.PerformClick(),
                                                                    Sub(frm)
                                                                        frm.t_opis.Text = "SalesZ3"
                                                                        frm.t_iznos.Value = 100.0
                                                                        frm.btn_save.PerformClick()
                                                                    End Sub)
                     z.Close()
                 End Sub)
            Assert.Contains(msgs, Function(m) m.Contains("Проверете ги Податоците"))
            ' No row described as 'SalesZ3' exists under any client, so the refusal wrote nothing
            ' at all.
            Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM mat_promet WHERE MatProm_Opis = 'SalesZ3'")))
        Finally
            Sql("DELETE FROM mat_promet WHERE MatProm_Klient_ID = @p0", klient)
            Sql("DELETE FROM klient WHERE Klient_ID = @p0", klient)
        End Try
    End Sub

    ' Customer payments (RB138): each of two payments saved through MatEX_Financii_Kupuvaci_Par
    ' is a credit of the customer under the invoice type, and its amount is handed back. The list's
    ' chart of the chosen customer sums its own payments only, not another customer's at the outlet.
    <Fact>
    Public Sub CustomerPaymentIsCreditedToTheCustomer()
        Dim klient = NewClient("SalesKup" & Guid.NewGuid().ToString("N").Substring(0, 6))
        ' A second client whose credit of 900 at the same unit and day must not find its way into
        ' the first client's chart.
        Dim drugi = NewClient("SalesKup" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Try
            ' @p1 is Today, so the other client's row falls inside the period the chart is drawn
            ' for.
            Sql("INSERT INTO mat_promet (MatProm_TipDok, MatProm_ProdMesto, MatProm_VidPlac, MatProm_DataEvd, MatProm_Dolzi, MatProm_Pobaruva, MatProm_Klient_ID) VALUES ('663550', '663000', 'G', @p1, 0, 900, @p0)", drugi, Today)
            OnUi(Sub()
                     Jalvelix.My.Settings.Prg_Fin_Subanalitika = 1
                     ' Two payments, 250 and 150. Their sum of 400 is what the chart and the SUM
                     ' below expect; had the other client's 900 been counted, the chart would show
                     ' 1300.
                     For Each iznos In {250.0, 150.0}
                         Dim frm As New Jalvelix.MatEX_Financii_Kupuvaci_Par
                         frm.Par_llojforme = "Insert"
                         ' The customer is passed as its id in string form, before Show, as the
                         ' form's caller passes it.
                         frm.Par_Kupuvac = CStr(klient)
                         frm.Show()
                         frm.cmb_OE.Value = "663000"
                         frm.cmb_data.Value = Today
                         frm.t_iznos.Value = iznos
                         frm.btn_save.PerformClick()
                         ' _Iznos_Drugi is a shared variable the save is expected to set to the
                         ' amount just saved. Checking it after each pass, 250 and then 150, shows
                         ' it is replaced rather than added up.
                         Assert.Equal(iznos, Jalvelix.Variables._Iznos_Drugi)
                     Next
                     Dim b As New Jalvelix.MatEX_Financii_Kupuvaci_Browse
                     b.Show()
                     ' chart_ON draws the chart for one unit, one customer and one period, given
                     ' here as the same id string the payments used.
                     b.chart_ON("663000", CStr(klient), Today, Today)
                     ' Controls.Find with True searches the whole control tree, so the chart is
                     ' found wherever it sits on the form.
                     Dim chart = DirectCast(b.Controls.Find("UltraChart1", True)(0), Infragistics.Win.UltraWinChart.UltraChart)
                     ' The first row of the chart's data table holds 'pobaruva' = 250 + 150 = 400.
                     Assert.Equal(400.0, CDbl(DirectCast(chart.DataSource, DataTable).Rows(0)("pobaruva")))
                     b.Close()
                 End Sub)
            ' Both payments are credits under type 663550 with nothing in MatProm_Dolzi.
            Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM mat_promet WHERE MatProm_Klient_ID = @p0 AND MatProm_TipDok = '663550' AND MatProm_Dolzi = 0", klient)))
            Assert.Equal(400.0, CDbl(Scalar("SELECT SUM(MatProm_Pobaruva) FROM mat_promet WHERE MatProm_Klient_ID = @p0 AND MatProm_TipDok = '663550'", klient)))
            ' under the customer's sub-account, where the invoices post the debt it pays
            Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM mat_promet m JOIN klient k ON k.Klient_Konto_Sub = m.MatProm_Klient WHERE k.Klient_ID = @p0", klient)))
        Finally
            Sql("DELETE FROM mat_promet WHERE MatProm_Klient_ID IN (@p0, @p1)", klient, drugi)
            Sql("DELETE FROM klient WHERE Klient_ID IN (@p0, @p1)", klient, drugi)
        End Try
    End Sub

    ' Customer card (RB87): the opening balance of what came before the period, then the
    ' period's entries with the running balance; the cash-book rows stay out. Printed with no client
    ' chosen, it is refused with the code's message.
    <Fact>
    Public Sub CustomerCardCarriesTheRunningBalance()
        Dim klient = NewClient("SalesKart" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Try
            ' Three rows of type 663550: 1000 debited before the period, 500 debited inside it and
            ' 300 credited inside it. A fourth row of type 000102, kind 'G', of 300 inside the
            ' period is the cash-book row the card must leave out.
            Sql("INSERT INTO mat_promet (MatProm_TipDok, MatProm_ProdMesto, MatProm_VidPlac, MatProm_DataEvd, MatProm_Dolzi, MatProm_Pobaruva, MatProm_Klient_ID) VALUES " &
                "('663550', '663000', 'D', '2020-01-10', 1000, 0, @p0), ('663550', '663000', 'D', '2020-02-10', 500, 0, @p0), " &
                "('663550', '663000', 'G', '2020-02-11', 0, 300, @p0), ('000102', '663000', 'G', '2020-02-11', 300, 0, @p0)", klient)
            Dim msgs = OnUi(Sub()
                     Dim k As New Jalvelix.MatEX_Kartica_klienti
                     k.Show()
                     ' Print is pressed before any client is chosen; it is expected to be refused
                     ' with the client message asserted after OnUi.
                     k.btn_Print.PerformClick()
                     ' mbush_DG fills the card for this client and period directly. The period
                     ' starts after the first row, so that row becomes the opening balance.
                     k.mbush_DG(klient, New Date(2020, 2, 1), New Date(2020, 2, 28))
                     ' Three rows: the opening balance, the 500 debit and the 300 credit. The
                     ' excluded 000102 row would have made a fourth.
                     Assert.Equal(3, k.DG.Rows.Count)
                     ' Column 6 is the running balance: the opening 1000 from before the period.
                     Assert.Equal(1000.0, CDbl(k.DG.Item(6, 0).Value))
                     ' The 500 debit raises the balance: 1000 + 500 = 1500.
                     Assert.Equal(1500.0, CDbl(k.DG.Item(6, 1).Value))
                     ' The 300 credit lowers it: 1500 − 300 = 1200.
                     Assert.Equal(1200.0, CDbl(k.DG.Item(6, 2).Value))
                     ' t_saldo holds the final running balance, 1200.
                     Assert.Equal(1200.0, CDbl(k.t_saldo.Value))
                     k.Close()
                 End Sub)
            Assert.Contains(msgs, Function(m) m.Contains("Изберете клиент"))
        Finally
            Sql("DELETE FROM mat_promet WHERE MatProm_Klient_ID = @p0", klient)
            Sql("DELETE FROM klient WHERE Klient_ID = @p0", klient)
        End Try
    End Sub

    ' Turnover report (RB124): the period's invoice lines summed per article, a foreign
    ' invoice's at its value in denars; one article group takes its articles by their code; printed
    ' with no start date, it is refused with the code's message.
    <Fact>
    Public Sub TurnoverSumsTheInvoiceLinesPerArticle()
        ' The FID marker is shared by all four seeded lines, so one DELETE removes them.
        Dim fid = "SalesProm" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Try
            ' Four lines at unit 999001 in the period: T9001 twice (2 pieces at 236 and 3 at 354
            ' with VAT), T9002 once at 50 with VAT and once on a 663700 document with 0 with VAT
            ' and 100 without.
            Sql("INSERT INTO mat_stavki_out (Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_TipDok, Mat_Stavki_Out_Datum, Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Naziv, Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_IznosSoDDV, Mat_Stavki_Out_IznosBezDDV, Mat_Stavki_Out_FID) VALUES " &
                "('999001', '663550', '2021-03-05', 'T9001', 'Art A', 2, 236, 200, @p0), ('999001', '663550', '2021-03-06', 'T9001', 'Art A', 3, 354, 300, @p0), ('999001', '663550', '2021-03-06', 'T9002', 'Art B', 1, 50, 42, @p0), " &
                "('999001', '663700', '2021-03-07', 'T9002', 'Art B', 2, 0, 100, @p0)", fid)
            ' Puts only T9001 into group 9911, so the grouped call below must return T9001 alone.
            Sql("INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Grup_ID) VALUES ('T9911', 'T9001', 'Art A', 9911)")
            Dim msgs = OnUi(Sub()
                     Dim p As New Jalvelix.MatEX_Promet_Par
                     p.Par_LlojForme = "FIN"
                     p.Show()
                     ' The from-date is cleared so that Print is refused with the code's message,
                     ' which the assertion after OnUi checks.
                     p.cmb_OD.Value = Nothing
                     p.btn_Print.PerformClick()
                     p.Close()
                     ' Kthe_Prometin is called directly on the closed form with the unit, the
                     ' period, no group and mode "G", and returns a DataTable of per-article sums.
                     Dim dt = p.Kthe_Prometin("999001", New Date(2021, 3, 1), New Date(2021, 3, 31), Nothing, "G")
                     Dim a = dt.Select("Mat_Stavki_Out_Sifra = 'T9001'")(0)
                     ' Column 3 is the quantity: 2 + 3 = 5.
                     Assert.Equal(5.0, CDbl(a.Item(3)))
                     ' Column 4 is the amount: 236 + 354 = 590.
                     Assert.Equal(590.0, CDbl(a.Item(4)))
                     ' T9002's 150 is 50 from the domestic line plus 100 from the 663700 line,
                     ' which counts at its amount without VAT since its amount with VAT is 0.
                     Assert.Equal(150.0, CDbl(dt.Select("Mat_Stavki_Out_Sifra = 'T9002'")(0).Item(4)))
                     ' One row per article code, two in all.
                     Assert.Equal(2, dt.Rows.Count)
                     ' With group 9911 only T9001 remains; column 1 of that result holds the
                     ' article code.
                     Assert.Equal({"T9001"}, p.Kthe_Prometin("999001", New Date(2021, 3, 1), New Date(2021, 3, 31), 9911, "G").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r.Item(1))).ToArray())
                 End Sub)
            Assert.Contains(msgs, Function(m) m.Contains("Проверете ги Податоците"))
        Finally
            Sql("DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_FID = @p0", fid)
            ' The article row is removed by its fixed id, so a rerun can insert it again under the
            ' same Art_ID.
            Sql("DELETE FROM art WHERE Art_ID = 'T9911'")
        End Try
    End Sub

    ' Daily turnover (RB31): the day's two invoices as mat_promet holds them, with the total.
    <Fact>
    Public Sub DailyTurnoverListsTheDaysInvoices()
        Dim fid = "SalesDn" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Try
            ' Two documents of the day at unit 999002, 1180 and 590, each with its own FID (the
            ' second with an 'x' suffix), so both can be found and removed afterwards.
            Sql("INSERT INTO mat_promet (MatProm_TipDok, MatProm_ProdMesto, MatProm_VidPlac, MatProm_DataEvd, MatProm_Dolzi, MatProm_Pobaruva, MatProm_FID, MatProm_IntBr) VALUES ('663550', '999002', 'D', '2021-04-07 10:00:00', 1180, 0, @p0, 7), ('663550', '999002', 'D', '2021-04-07 11:00:00', 590, 0, @p1, 8)", fid, fid & "x")
            OnUi(Sub()
                     Dim d As New Jalvelix.MatEX_Izves_DnevenPromet
                     d.Show()
                     ' mbush_DG fills the list for the unit and the day directly.
                     d.mbush_DG("999002", New Date(2021, 4, 7))
                     ' Column 8 holds the FID. The values are sorted because the grid's row order
                     ' is not controlled here.
                     Assert.Equal({fid, fid & "x"}, Cells(d.DG, 8).OrderBy(Function(x) x).ToArray())
                     ' t_vkupno totals the two documents: 1180 + 590 = 1770.
                     Assert.Equal(1770.0, CDbl(d.t_vkupno.Value))
                     d.Close()
                 End Sub)
        Finally
            Sql("DELETE FROM mat_promet WHERE MatProm_FID IN (@p0, @p1)", fid, fid & "x")
        End Try
    End Sub

    ' Waybills (RB133): two lines saved through MatEX__Tovarni_List_Par, listed as one
    ' waybill; a waybill without a carrier is refused with the code's message.
    <Fact>
    Public Sub WaybillSavesItsLinesAndNeedsACarrier()
        Dim klient = NewClient("SalesTov" & Guid.NewGuid().ToString("N").Substring(0, 6))
        ' A carrier with no place. Its combo text is expected to read as the name followed by " -
        ' " and an empty place.
        Sql("INSERT INTO kat_trans (Trans_Ime, Trans_Mesto) VALUES ('SalesPrevoznik', NULL)")
        ' MAX picks the newest carrier of that name if an earlier run left one behind.
        Dim trans = CInt(Scalar("SELECT MAX(Trans_ID) FROM kat_trans WHERE Trans_Ime = 'SalesPrevoznik'"))
        Try
            Dim msgs = OnUi(Sub()
                                ' Clears the shared TovarenList_Artikli variable before any
                                ' waybill form opens, so the forms start from an empty shared
                                ' list.
                                Jalvelix.Variables.TovarenList_Artikli = Nothing
                                ' Two passes on document number 990001, both in Update mode: first
                                ' without a carrier, which is expected to be refused, then with
                                ' one.
                                For Each withCarrier In {False, True}
                                    Dim f As New Jalvelix.MatEX__Tovarni_List_Par
                                    f.Par_llojforme = "Update"
                                    f.Par_OE = "663000"
                                    f.Par_BrDOk = 990001
                                    f.Show()
                                    f.cmb_Klient.Value = klient
                                    ' The combo's text is read back right after setting Value,
                                    ' showing the display format of the carrier row.
                                    If withCarrier Then f.cmb_Trans.Value = trans : Assert.Equal("SalesPrevoznik - ", f.cmb_Trans.Text)
                                    f.d_utovar.Value = New Date(2001, 6, 6)
                                    ' The form's own rows are cleared; each added row takes the
                                    ' name, the quantity, two further columns and the article
                                    ' code, in that order.
                                    f.DG.Rows.Clear()
                                    f.DG.Rows.Add("Art A", 2.0, "10", "", "T9001")
                                    f.DG.Rows.Add("Art B", 3.0, "20", "", "T9002")
                                    f.btn_save.PerformClick()
                                    Application.DoEvents()
                                    If Not f.IsDisposed Then f.Close()
                                Next
                                Dim b As New Jalvelix.MatEX__Tovarni_List_Browse
                                b.Show()
                                b.cmb_ProdMesto.Value = "663000"
                                b.cmb_OD.Value = New Date(2001, 6, 6)
                                b.cmb_Do.Value = New Date(2001, 6, 6)
                                b.refreshGrid()
                                ' One row for the waybill although it has two lines: the list
                                ' shows one row per document.
                                Assert.Equal(1, b.DG.Rows.Count)
                                ' Column 7 holds the number of its lines, 2.
                                Assert.Equal("2", CStr(b.DG.Item(7, 0).Value))
                                b.Close()
                            End Sub)
            Assert.Contains(msgs, Function(m) m.Contains("Проверете ги Податоците"))
            ' Both saved lines carry the carrier's id.
            Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM mat_tovarenlist WHERE mat_tovlist_brdok = 990001 AND mat_tovlist_Transport = @p0", trans)))
        Finally
            ' Removes every line of the fixed document number, whatever carrier or client it
            ' carries.
            Sql("DELETE FROM mat_tovarenlist WHERE mat_tovlist_brdok = 990001")
            Sql("DELETE FROM kat_trans WHERE Trans_ID = @p0", trans)
            Sql("DELETE FROM klient WHERE Klient_ID = @p0", klient)
        End Try
    End Sub

    ' The document lists (RB130, RB145, RB127, RB112, RB143) show the
    ' documents of their own type only, one row per document with its totals. The header that the
    ' New button of the foreign-currency, returns and shipping lists opens refuses to go on without a
    ' customer, with the code's message.
    <Theory>
    <InlineData("663700")>
    <InlineData("663556")>
    <InlineData("663552")>
    <InlineData("663450")>
    <InlineData("663444")>
    Public Sub DocumentListsShowTheirOwnType(tip As String)
        Dim fid = "SalesDok" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Try
            ' Four lines on one day: document 1 of the theory's type with two lines (fid),
            ' document 2 of type 663550 (fid & "x") that no list may show, and document 3 of the
            ' theory's type (fid & "y"). Each list should therefore show two documents.
            Sql("INSERT INTO mat_stavki_out (Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_TipDok, Mat_Stavki_Out_Datum, Mat_Stavki_Out_BrDok, Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_IznosBezDDV, Mat_Stavki_Out_IznosSoDDV, Mat_Stavki_Out_FID) VALUES " &
                "('663000', @p1, '2001-07-07', 1, 'T9001', 1, 100, 118, @p0), ('663000', @p1, '2001-07-07', 1, 'T9002', 1, 200, 236, @p0), ('663000', '663550', '2001-07-07', 2, 'T9001', 1, 100, 118, @p2), ('663000', @p1, '2001-07-07', 3, 'T9002', 1, 50, 59, @p3)", fid, tip, fid & "x", fid & "y")
            Dim msgs = OnUi(Sub()
                     Dim f As Form = Nothing
                     ' Picks the list window for the theory's type. A type not covered leaves f
                     ' Nothing and fails at Show.
                     Select Case tip
                         Case "663700" : f = New Jalvelix.MatEX_DeviznaFakturi_Browse
                         Case "663556" : f = New Jalvelix.Mat_EX_Mesecna_Faktura_Browse
                         Case "663552" : f = New Jalvelix.MatEX__Povrat_Kupuvaci_Browse
                         Case "663450" : f = New Jalvelix.MatEX_Izlezna_Popratnica_Browse
                         Case "663444" : f = New Jalvelix.MatEX_PrenosOnline_Browse
                     End Select
                     f.Show()
                     ' Controls("…") looks at the form's direct children only, not recursively, so
                     ' all five lists must have their grid, unit combo and date editors at the top
                     ' level under these names.
                     Dim dg = DirectCast(f.Controls("DG"), DataGridView)
                     DirectCast(f.Controls("cmb_ProdMesto"), Infragistics.Win.UltraWinGrid.UltraCombo).Value = "663000"
                     DirectCast(f.Controls("cmb_OD"), Infragistics.Win.UltraWinEditors.UltraDateTimeEditor).Value = New Date(2001, 7, 7)
                     DirectCast(f.Controls("cmb_Do"), Infragistics.Win.UltraWinEditors.UltraDateTimeEditor).Value = New Date(2001, 7, 7)
                     ' CallByName calls refreshGrid late-bound, since f is typed as Form; each of
                     ' the five lists must expose a public method of that name.
                     CallByName(f, "refreshGrid", CallType.Method)
                     ' Column 10 holds the FID: fid and fid & "y" are listed, and fid & "x" of the
                     ' other type is not.
                     Assert.Equal({fid, fid & "y"}, Cells(dg, 10).OrderBy(Function(x) x).ToArray())
                     ' a foreign invoice's lines are VAT-free: its value without VAT is its total
                     Assert.Equal(If(tip = "663700", 300.0, 354.0), CDbl(dg.Rows.Cast(Of DataGridViewRow)().Single(Function(x) CStr(x.Cells(10).Value) = fid).Cells(9).Value))
                     ' Controls.Find with True also finds a button nested inside a container. novo
                     ' is passed to Answer as the click.
                     Dim novo As Action = Sub() DirectCast(f.Controls.Find("btn_new", True)(0), Infragistics.Win.Misc.UltraButton).PerformClick()
                     ' Clears the customer and presses continue, so the header is expected to
                     ' refuse with the code's message.
                     Dim bezKupuvac As Action(Of Form) = Sub(h)
                                                             DirectCast(h.Controls.Find("cmb_Kupuvac", True)(0), Infragistics.Win.UltraWinGrid.UltraCombo).Value = Nothing
                                                             DirectCast(h.Controls.Find("btn_prodolzi", True)(0), Infragistics.Win.Misc.UltraButton).PerformClick()
                                                         End Sub
                     ' Only three lists open a header whose refusal is checked; the monthly and
                     ' transfer lists are checked for their rows alone.
                     If tip = "663700" Then Answer(Of Jalvelix.MatEX_DeviznaFakturi_Par)(novo, bezKupuvac)
                     If tip = "663552" Or tip = "663450" Then Answer(Of Jalvelix.MatEX_Prodazba_Izlezna_Faktura_Par)(novo, bezKupuvac)
                     f.Close()
                 End Sub)
            ' Or rather than OrElse makes no difference here, since both sides are plain string
            ' comparisons.
            If tip = "663700" Or tip = "663552" Or tip = "663450" Then Assert.Contains(msgs, Function(m) m.Contains("Проверете ги Податоците"))
        Finally
            ' Removes the rows of all three FIDs in one statement.
            Sql("DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_FID IN (@p0, @p1, @p2)", fid, fid & "x", fid & "y")
        End Try
    End Sub

    ' Pro-formas and work orders (RB18, RB95), listed from the delivery-note lines of
    ' their own type, one row per document (two here) with its total.
    <Theory>
    <InlineData("000111")>
    <InlineData("000212")>
    Public Sub DeliveryTypeListsShowTheirOwnType(tip As String)
        Dim fid = "SalesIsp" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Try
            ' Document 3 of the theory's type with two lines, 118 + 59; document 4 of type 663660,
            ' which must not appear; and document 5 of the theory's type.
            Sql("INSERT INTO mat_stavki_isprat_out (Mat_Isprat_Out_ProdMesto, Mat_Isprat_Out_TipDok, Mat_Isprat_Out_Datum, Mat_Isprat_Out_BrDok, Mat_Isprat_Out_Sifra, Mat_Isprat_Out_ProdIznosSoDDV, Mat_Isprat_Out_FID) VALUES " &
                "('663000', @p1, '2001-09-09', 3, 'T9001', 118, @p0), ('663000', @p1, '2001-09-09', 3, 'T9002', 59, @p0), ('663000', '663660', '2001-09-09', 4, 'T9001', 118, @p2), ('663000', @p1, '2001-09-09', 5, 'T9002', 59, @p3)", fid, tip, fid & "x", fid & "y")
            OnUi(Sub()
                     Dim f As Form
                     If tip = "000111" Then f = New Jalvelix.MatEX_Prodazba_ProFaktura_Browse Else f = New Jalvelix.MatEX_Prodazba_Raboten_Nalog_Browse
                     f.Show()
                     Dim dg = DirectCast(f.Controls("DG"), DataGridView)
                     DirectCast(f.Controls("cmb_ProdMesto"), Infragistics.Win.UltraWinGrid.UltraCombo).Value = "663000"
                     DirectCast(f.Controls("cmb_OD"), Infragistics.Win.UltraWinEditors.UltraDateTimeEditor).Value = New Date(2001, 9, 9)
                     DirectCast(f.Controls("cmb_Do"), Infragistics.Win.UltraWinEditors.UltraDateTimeEditor).Value = New Date(2001, 9, 9)
                     CallByName(f, "refreshGrid", CallType.Method)
                     ' Column 8 holds the FID: fid and fid & "y" appear, the 663660 document does
                     ' not.
                     Assert.Equal({fid, fid & "y"}, Cells(dg, 8).OrderBy(Function(x) x).ToArray())
                     ' Column 7 of document 3's row is its total: 118 + 59 = 177.
                     Assert.Equal(177.0, CDbl(dg.Rows.Cast(Of DataGridViewRow)().Single(Function(x) CStr(x.Cells(8).Value) = fid).Cells(7).Value))
                     f.Close()
                 End Sub)
        Finally
            Sql("DELETE FROM mat_stavki_isprat_out WHERE Mat_Isprat_Out_FID IN (@p0, @p1, @p2)", fid, fid & "x", fid & "y")
        End Try
    End Sub

    ' Carriers (RB134): two carriers typed into the list are saved; one without a name is
    ' refused with the code's message.
    <Fact>
    Public Sub CarriersAreSavedWithTheirName()
        Try
            Dim msgs = OnUi(Sub()
                                Dim t As New Jalvelix.MatEX__Torvarni_Transporteri
                                t.Show()
                                ' The grid is bound to a DataTable, so rows added to the table
                                ' show in the grid and are what Save reads.
                                Dim dt = DirectCast(t.DG.DataSource, DataTable)
                                ' The first new row has an empty name, so Save is expected to
                                ' refuse it with the message about the carrier. The id is left
                                ' DBNull as for a new row; the other values follow the table's
                                ' column order.
                                dt.Rows.Add(DBNull.Value, "", "Bul. Partizanski 1", "SalesMesto", "SK-1234-AB", "02/3123")
                                t.btn_save.PerformClick()
                                ' The data source is read again because the save may have bound
                                ' the grid to a new table.
                                dt = DirectCast(t.DG.DataSource, DataTable)
                                ' Names the refused row in place and then adds a second row; the
                                ' next save must store both.
                                dt.Select("Trans_Mesto = 'SalesMesto'")(0)("Trans_Ime") = "SalesPrevoz"
                                dt.Rows.Add(DBNull.Value, "SalesPrevoz2", "Bul. Partizanski 2", "SalesMesto", "SK-5678-AB", "02/3124")
                                t.btn_save.PerformClick()
                                t.Close()
                            End Sub)
            ' The refusal is found by a fragment of its text, the word for the carrier.
            Assert.Contains(msgs, Function(m) m.Contains("превозникот"))
            ' One row has the name given to it afterwards.
            Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM kat_trans WHERE Trans_Mesto = 'SalesMesto' AND Trans_Ime = 'SalesPrevoz'")))
            ' Two rows share the test's place value in all, so the refused save wrote nothing
            ' extra.
            Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM kat_trans WHERE Trans_Mesto = 'SalesMesto'")))
        Finally
            ' Cleanup by the test's place value, which covers both saved carriers.
            Sql("DELETE FROM kat_trans WHERE Trans_Mesto = 'SalesMesto'")
        End Try
    End Sub

    ' Outgoing invoice (RB16): the invoice header opened as the invoice list opens it for a
    ' new invoice numbers it after the unit's last invoice and dates its due date by the term; its
    ' Cancel button closes it.
    <Fact>
    Public Sub NewInvoiceHeaderNumbersAndDatesTheInvoice()
        Dim fid = "SalesFak" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Try
            ' Seeds document 9041 of type 663556 today at unit 663000. The header is expected to
            ' propose the next number, 9042.
            Sql("INSERT INTO mat_stavki_out (Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_TipDok, Mat_Stavki_Out_Datum, Mat_Stavki_Out_BrDok, Mat_Stavki_Out_FID) VALUES ('663000', '663556', NOW(), 9041, @p0)", fid)
            OnUi(Sub()
                     Dim forma As New Jalvelix.MatEX_Prodazba_Izlezna_Faktura_Par
                     forma.Par_llojforme = "Insert"
                     forma.Par_TipDok = "663556"
                     forma.Show()
                     ' 9041 + 1 = 9042, the seeded number plus one.
                     Assert.Equal(9042, CInt(forma.txt_brdok.Value))
                     Assert.Equal("663556", CStr(forma.cmb_vrsta_Dok.Value))
                     ' The due date equals today plus the term read back from the form, so the
                     ' check holds whatever default term the form starts with.
                     Assert.Equal(Today.AddDays(CDbl(forma.txt_rokplacanje.Value)), CDate(forma.cmb_DataDo.Value))
                     forma.btn_otkazi.PerformClick()
                     ' The Cancel button is expected to close the form, and Close disposes a
                     ' modelessly shown form.
                     Assert.True(forma.IsDisposed)
                 End Sub)
        Finally
            Sql("DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_FID = @p0", fid)
        End Try
    End Sub

    ' Outgoing invoice (RB16), from the point of sale: the invoice header opened as the POS window
    ' opens it takes a cleared payment term as none, so the invoice falls due on its date.
    <Fact>
    Public Sub InvoiceHeaderFromThePosTakesAClearedTerm()
        OnUi(Sub()
                 Dim forma As New Jalvelix.MatEX_Prodazba_Izlezna_Faktura_Par
                 forma.Par_llojforme = "insertPOS"
                 forma.Show()
                 ' Clearing the term's text is expected to recompute the due date with a term of
                 ' none, leaving it at today.
                 forma.txt_rokplacanje.Text = ""
                 Assert.Equal(Today, CDate(forma.cmb_DataDo.Value))
                 forma.btn_otkazi.PerformClick()
             End Sub)
    End Sub

    ''' <summary>A new document of the delivery-note form (delivery note 663660, pro-forma 000111) opened as its list opens one, with two lines of 59 a piece (quantities 1 and 2).</summary>
    Private Shared Function NoteOfTwoLines(tipDok As String, konto As String, datum As Date, brDok As Integer, naziv As String) As Jalvelix.MatEX_Prodazba_Ispratnica_Stavki
        ' Set here because the helper always runs inside an OnUi body, after Reset.
        Jalvelix.My.Settings.Prg_Fin_Subanalitika = 1
        ' The parameters are assigned before Show, in the way the list opens a new document of the
        ' form.
        Dim f As New Jalvelix.MatEX_Prodazba_Ispratnica_Stavki
        f.Par_llojForme = "insert"
        f.Par_TipDok = tipDok
        f.Par_ProdaznoMesto = "663000"
        f.Par_Kupuvac = konto
        f.Par_DatumOD = datum
        f.Par_BrDok = brDok
        ' The visible number is the document number as text.
        f.Par_FakturaBr = CStr(brDok)
        f.Par_Opis = "SalesTest"
        ' the currency and rate as the header form takes them
        Dim kursi = Jalvelix.Funkcionet_Perbashketa.Kthe_Kursin()
        f.Par_Valuta = kursi(0)
        f.Par_Kurs = kursi(1)
        f.Show()
        ' Lets the form finish loading before the grid is cleared, so any rows the load added are
        ' removed too.
        Application.DoEvents()
        f.DG.Rows.Clear()
        For r = 0 To 1
            f.DG.Rows.Add()
            ' Every cell is set to 0 first so the recalculation finds no empty cell; the few
            ' meaningful cells are then overwritten.
            For c = 0 To f.DG.Columns.Count - 1
                f.DG.Item(c, r).Value = 0
            Next
            f.DG.Item(0, r).Value = r + 1
            ' The code is "T92", the document number Mod 100 and the row index. Mod binds tighter
            ' than &, so 9902 gives T9220 and T9221, and 9914 gives T92140 and T92141.
            f.DG.Item(1, r).Value = "T92" & brDok Mod 100 & r
            ' The names end in 1 and 2, which the print assertions sort and compare on.
            f.DG.Item(2, r).Value = naziv & (r + 1)
            f.DG.Item(3, r).Value = "KOM"
            ' Quantities 1 and 2, by row.
            f.DG.Item(4, r).Value = r + 1
            ' 59 with VAT in column 6 and a rate of 18 in column 15 gives 59 / 1.18 = 50 without
            ' VAT. The two lines total 59 + 2 × 59 = 177, the figure the list and database
            ' assertions expect.
            f.DG.Item(6, r).Value = 59.0
            f.DG.Item(15, r).Value = 18.0
            ' The current cell is set on the quantity, as when a user has just typed it.
            f.DG.CurrentCell = f.DG.Item(4, r)
            ' Recomputes the row from its quantity, filling the net price, the amounts and the
            ' VAT.
            f.Matematika_DDVMK_4(r)
        Next
        Return f
    End Function

    ' Delivery note (RB17): the header opened as the delivery-note list opens it for a new
    ' note numbers it after the unit's last note and marks its number as a delivery note.
    <Fact>
    Public Sub NewDeliveryNoteHeaderIsNumbered()
        Dim fid = "SalesIsp" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Try
            ' Seeds note 8071 of type 663660 today, with MultiOE set to 0.
            Sql("INSERT INTO mat_stavki_isprat_out (Mat_Isprat_Out_ProdMesto, Mat_Isprat_Out_TipDok, Mat_Isprat_Out_Datum, Mat_Isprat_Out_BrDok, Mat_Isprat_Out_MultiOE, Mat_Isprat_Out_FID) VALUES ('663000', '663660', NOW(), 8071, 0, @p0)", fid)
            OnUi(Sub()
                     Dim forma As New Jalvelix.MatEX_Prodazba_Ispratnica_Par
                     forma.Par_llojforme = "insert"
                     forma.Par_llojDok = "663660"
                     forma.Show()
                     ' 8071 + 1 = 8072.
                     Assert.Equal("8072", forma.txt_brdok.Text)
                     ' The invoice-number field begins with the new number and ends in " I".
                     Assert.StartsWith("8072", forma.txt_BrFakt.Text)
                     Assert.EndsWith(" I", forma.txt_BrFakt.Text)
                     forma.Close()
                 End Sub)
        Finally
            Sql("DELETE FROM mat_stavki_isprat_out WHERE Mat_Isprat_Out_FID = @p0", fid)
        End Try
    End Sub

    ''' <summary>The invoice form's grid holds one line of the article at 118 with VAT (18 %) a piece.</summary>
    Private Shared Sub OneLine(f As Jalvelix.MatEX_Prodazba_Izlezni_Fakturi_Stavki, sifra As String, naziv As String, kolicina As Integer)
        ' Leaves exactly one row in the grid.
        f.DG.Rows.Clear()
        f.DG.Rows.Add()
        ' Every cell is set to 0 first, so the recalculation finds no empty cell.
        For c = 0 To f.DG.Columns.Count - 1
            f.DG.Item(c, 0).Value = 0
        Next
        f.DG.Item(1, 0).Value = sifra
        f.DG.Item(2, 0).Value = naziv
        f.DG.Item(3, 0).Value = "KOM"
        ' The current cell is set to the quantity before it is filled, as when a user types a
        ' quantity.
        f.DG.CurrentCell = f.DG.Item(4, 0)
        f.DG.Item(4, 0).Value = kolicina
        ' 118 with VAT at 18 % is 100 without. A quantity of 2 gives 200 net and 236 gross, the
        ' figures the saving tests assert.
        f.DG.Item(6, 0).Value = 118.0
        f.DG.Item(15, 0).Value = 18.0
        ' Recomputes the row from its quantity.
        f.Matematika_DDVMK_4(0)
    End Sub

    ' Outgoing invoice (RB16): lines entered in the invoice form are saved under one document
    ' with their amounts, and the invoice list shows the document with its total.
    <Fact>
    Public Sub InvoiceIsSavedAndListed()
        Dim klient = NewClient("SalesFakt" & Guid.NewGuid().ToString("N").Substring(0, 6))
        ' The sub-account is what the invoice form takes as its customer.
        Dim konto = CStr(Scalar("SELECT Klient_Konto_Sub FROM klient WHERE Klient_ID = @p0", klient))
        Try
            Dim msgs = OnUi(Sub()
                     ' the client is kept by its sub-account (klient.Klient_Konto_Sub), the firm's analytic setting
                     Jalvelix.My.Settings.Prg_Fin_Subanalitika = 1
                     Dim f As New Jalvelix.MatEX_Prodazba_Izlezni_Fakturi_Stavki
                     f.Par_llojForme = "Insert"
                     f.Par_TipDok = "663550"
                     f.Par_ProdaznoMesto = "663000"
                     f.Par_Kupuvac = konto
                     f.Par_DatumOD = New Date(2001, 10, 10)
                     f.Par_DatumDO = New Date(2001, 10, 25)
                     ' A fixed number in the 99xx range and an old date keep these rows apart from
                     ' any real ones.
                     f.Par_BrDok = 9901
                     f.Par_FakturaBr = "990110/2001"
                     f.Par_RokDena = 15
                     f.Par_Opis = "SalesTest"
                     f.Show()
                     Application.DoEvents()
                     ' One line of 2 pieces at 118: 236 with VAT, 200 without.
                     OneLine(f, "T9201", "Sales artikl", 2)
                     ' Runs the form's save routine directly rather than through a button.
                     f.Incizo_BTN_F9()
                 End Sub)
            ' The last argument, 2, compares to two decimal places.
            Assert.Equal(236.0, CDbl(Scalar("SELECT SUM(Mat_Stavki_Out_IznosSoDDV) FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0", konto)), 2)
            Assert.Equal(200.0, CDbl(Scalar("SELECT SUM(Mat_Stavki_Out_IznosBezDDV) FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0", konto)), 2)
            Assert.Equal("663000", CStr(Scalar("SELECT MAX(Mat_Stavki_Out_ProdMesto) FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0", konto)))
            ' No message at all: the save ran without any complaint or refusal.
            Assert.Empty(msgs)
            ' printed as the invoice list's print item prints it: the report lists the line
            Dim fid = CStr(Scalar("SELECT MAX(Mat_Stavki_Out_FID) FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0", konto))
            Dim lines As DataTable = Nothing
            OnUi(Sub()
                     Jalvelix.My.Settings.Prg_Fin_Subanalitika = 1
                     Dim frm As New Jalvelix.MatEX_Prodazba_Print
                     ' The print parameters are set as the list's print item sets them, before
                     ' Show.
                     frm.Par_Clen32 = 0
                     frm.Par_LlojDokumenti = "FKISP"
                     frm.Par_FID = fid
                     frm.Par_llojPrint = "Faktura"
                     frm.Show()
                     Application.DoEvents()
                     ' The viewer's source is an InstanceReportSource holding the report object
                     ' itself, so its data source can be queried directly.
                     Dim rpt = DirectCast(DirectCast(frm.ReportViewer1.ReportSource, Telerik.Reporting.InstanceReportSource).ReportDocument, Jalvelix.Mat_EX_Print_Faktura)
                     ' GetData runs the report's query for the FID without rendering anything.
                     lines = rpt.RPT_SQL.GetData()
                     frm.Close()
                 End Sub)
            ' One line, with the name entered on the invoice.
            Assert.Equal({"Sales artikl"}, lines.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Mat_Stavki_Out_Naziv"))).ToArray())
            ' That line's amount with VAT is 236.
            Assert.Equal(236.0, CDbl(lines.Rows(0)("Mat_Stavki_Out_IznosSoDDV")), 2)
            ' The lines also carry the client's numeric id, not only the sub-account.
            Assert.Equal(klient, CInt(Scalar("SELECT MAX(Mat_Stavki_Out_Kupuvac_ID) FROM mat_stavki_out WHERE Mat_Stavki_Out_FID = @p0", fid)))
        Finally
            ' Also deletes by the article name, which catches lines saved under any other customer
            ' value.
            Sql("DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0 OR Mat_Stavki_Out_Naziv = 'Sales artikl'", konto)
            Sql("DELETE FROM mat_findok_out WHERE Mat_FinDok_Out_Kupuvac = @p0", konto)
            Sql("DELETE FROM mat_promet WHERE MatProm_Klient_ID = @p0", klient)
            Sql("DELETE FROM klient WHERE Klient_ID = @p0", klient)
        End Try
    End Sub

    ' The invoice list (RB16): its grid menu's "release changes" item, chosen on a list without
    ' documents, does nothing.
    <Fact>
    Public Sub InvoiceListReleasesNothingWhenEmpty()
        OnUi(Sub()
                 ' mk-MK applies only to this window thread, so the list parses and formats its
                 ' dates as the program expects.
                 Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("mk-MK")
                 Dim f As New Jalvelix.MatEX_Prodazba_Izlezni_Fakturi_Browse
                 f.Show()
                 ' A single day with no documents, so the grid is empty.
                 f.cmb_OD.Value = New Date(1990, 1, 1)
                 f.cmb_Do.Value = New Date(1990, 1, 1)
                 f.refreshGrid()
                 Assert.Equal(0, f.DG.Rows.Count)
                 ' The menu item's handler has to return without an exception on an empty grid; an
                 ' exception would fail the test through OnUi.
                 f.ОслободиПромениНаДокToolStripMenuItem.PerformClick()
                 f.Close()
             End Sub)
    End Sub

    ' Outgoing invoice (RB16), and the customer's return (RB127): a company outside the VAT system
    ' (Firma_EdbMK 0) prints the document's base in the 18 % row with no VAT, and that row is shown.
    <Theory>
    <InlineData("Faktura")>
    <InlineData("StornoFaktura")>
    Public Sub InvoicePrintOfACompanyWithoutVatShowsItsBase(llojPrint As String)
        Dim klient = NewClient("SalesBaza" & Guid.NewGuid().ToString("N").Substring(0, 6))
        ' The FID is built from the client id, which makes it unique.
        Dim fid = "SalesBaza" & klient
        Try
            ' One line of 2 pieces, 200 both with and without VAT, at a rate of 0.
            Sql("INSERT INTO mat_stavki_out (Mat_Stavki_Out_FID, Mat_Stavki_Out_Kupuvac_ID, Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_TipDok, Mat_Stavki_Out_Naziv, Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_IznosBezDDV, Mat_Stavki_Out_IznosSoDDV, Mat_Stavki_Out_DDVStapka) VALUES (@p0, @p1, '663000', '663550', 'Sales baza', 2, 200, 200, 0)", fid, klient)
            Dim osnova As String = Nothing
            Dim shown As Boolean
            OnUi(Sub()
                     Jalvelix.My.Settings.Firma_EdbMK = 0
                     Dim frm As New Jalvelix.MatEX_Prodazba_Print
                     frm.Par_LlojDokumenti = "FK"
                     frm.Par_FID = fid
                     frm.Par_llojPrint = llojPrint
                     frm.Show()
                     Application.DoEvents()
                     Dim rpt = DirectCast(DirectCast(frm.ReportViewer1.ReportSource, Telerik.Reporting.InstanceReportSource).ReportDocument, Jalvelix.Mat_EX_Print_Faktura)
                     ' The 18 % base box's value is read from the report object once the viewer
                     ' has loaded it.
                     osnova = rpt.txt_Osn18.Value
                     ' Its visibility is read too, since the base must be shown as well as filled.
                     shown = rpt.txt_Osn18.Visible
                     frm.Close()
                 End Sub)
            ' N2 in the test thread's default culture, the same culture the window thread starts
            ' with, so the comparison does not depend on which one formatted it.
            Assert.Equal((200.0).ToString("N2"), osnova)
            Assert.True(shown, "the 18 % row with the base is shown")
        Finally
            Sql("DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_FID = @p0", fid)
            Sql("DELETE FROM klient WHERE Klient_ID = @p0", klient)
        End Try
    End Sub

    ' Outgoing invoice (RB16), posted by a VAT firm that keeps ledger orders: an invoice of a 660
    ' sales point credits its 18 % goods to 741018, and its financial document names that account.
    <Fact>
    Public Sub InvoiceOf660SalesPointNamesTheAccountItIsPostedTo()
        Dim klient = NewClient("Sales660" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Dim konto = CStr(Scalar("SELECT Klient_Konto_Sub FROM klient WHERE Klient_ID = @p0", klient))
        Dim fid As String = ""
        Try
            Dim msgs = OnUi(Sub()
                     Jalvelix.My.Settings.Prg_Fin_Subanalitika = 1
                     ' Prg_Fin_Nalozi on the next line makes the save post a ledger order, which
                     ' the fin_stav assertions read.
                     Jalvelix.My.Settings.Firma_EdbMK = "1"
                     Jalvelix.My.Settings.Prg_Fin_Nalozi = 1
                     Dim f As New Jalvelix.MatEX_Prodazba_Izlezni_Fakturi_Stavki
                     f.Par_llojForme = "Insert"
                     f.Par_TipDok = "663550"
                     ' Unit 660000 is the case under test; the goods at 18 % are expected on
                     ' account 741018.
                     f.Par_ProdaznoMesto = "660000"
                     f.Par_Kupuvac = konto
                     f.Par_DatumOD = New Date(2001, 10, 11)
                     f.Par_DatumDO = New Date(2001, 10, 26)
                     f.Par_BrDok = 9902
                     f.Par_FakturaBr = "990210/2001"
                     f.Par_RokDena = 15
                     f.Par_Opis = "SalesTest"
                     f.Show()
                     Application.DoEvents()
                     OneLine(f, "T9202", "Sales 660", 2)
                     ' Recomputes the invoice's totals from the grid before the save, which posts
                     ' from those totals.
                     f.mat_Shumat_Gjithsej()
                     ' Btn_Snimi goes through the Save button's handler, unlike Incizo_BTN_F9,
                     ' which is called directly.
                     f.Btn_Snimi.PerformClick()
                 End Sub)
            Assert.Empty(msgs)
            fid = CStr(Scalar("SELECT MAX(Mat_Stavki_Out_FID) FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0", konto))
            ' fin_stav rows are tied to the invoice through the FID in Fin_Stav_pershkrim; 200 net
            ' is credited to 741018.
            Assert.Equal(200.0, CDbl(Scalar("SELECT SUM(Fin_Stav_Pobaruva) FROM fin_stav WHERE Fin_Stav_pershkrim = @p0 AND Fin_Stav_KonPlan_Anal_ID = '741018'", fid)), 2)
            ' The financial document records the same account in its 18 % goods-account column.
            Assert.Equal("741018", CStr(Scalar("SELECT Mat_FinDok_Out_ProdVred18konto FROM mat_findok_out WHERE Mat_FinDok_Out_FID = @p0", fid)))
        Finally
            Sql("DELETE FROM fin_stav WHERE Fin_Stav_pershkrim = @p0", fid)
            Sql("DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0", konto)
            Sql("DELETE FROM mat_findok_out WHERE Mat_FinDok_Out_Kupuvac = @p0", konto)
            ' Deletes movements by either the client id or the sub-account, covering both ways a
            ' save can key them.
            Sql("DELETE FROM mat_promet WHERE MatProm_Klient_ID = @p0 OR MatProm_Klient = @p1", klient, konto)
            Sql("DELETE FROM klient WHERE Klient_ID = @p0", klient)
        End Try
    End Sub

    ''' <summary>Hands the posting dialog that follows an invoice's lines an invoice of customer 120100, as _Fin_Posle_Stavki
    ''' hands it, lets fill set its amounts and sends it on; returns the messages it showed.</summary>
    Private Shared Function PostThroughTheDialog(fid As String, oldFid As String, tipDok As String, vetUsluga As String, prodMesto As String, iznos As Double, fill As Action(Of Jalvelix.Mat_Izlezni_Fakturi_Par_PosleStavki)) As List(Of String)
        ' Returns OnUi's message list, so callers assert that it is empty or holds exactly the
        ' expected refusal.
        Return OnUi(Sub()
                        Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("mk-MK")
                        Jalvelix.My.Settings.Firma_EdbMK = "1"
                        ' Using disposes the dialog once btn_prodolzi's handler has returned,
                        ' whether or not the handler closed it.
                        Using d As New Jalvelix.Mat_Izlezni_Fakturi_Par_PosleStavki
                            d.cmb_ProdMesto.Value = prodMesto
                            ' The customer is fixed at 120100 and the number at 9961 for every
                            ' caller; runs are told apart only by their FID.
                            d.cmb_Kupuvac.Value = "120100"
                            d.cmb_vrsta_Dok.Value = tipDok
                            d.txt_brdok.Value = 9961
                            d.txt_BrFakt.Text = "9961/2001"
                            d.cmb_data.Value = New Date(2001, 10, 15)
                            d.cmb_DataDo.Value = New Date(2001, 10, 30)
                            ' The invoice's total. fill adds the per-rate amounts and accounts
                            ' that the posting splits it into.
                            d.txt_IznosFaktura.Value = iznos
                            ' Callers pass "0" for goods and "1" for an invoice of services alone.
                            d.Par_VetUsluga = vetUsluga
                            ' Par_FIDNgaStavki is the FID the order is posted under. Par_OldFID
                            ' names an earlier posting of the invoice, Nothing when there is none.
                            d.Par_FIDNgaStavki = fid
                            d.Par_OldFID = oldFid
                            d.Show()
                            ' fill runs after the dialog has loaded and its pending messages have
                            ' been handled.
                            Application.DoEvents()
                            fill(d)
                            ' The continue button posts the order. A refusal shows a message box,
                            ' which OnUi records.
                            d.btn_prodolzi.PerformClick()
                        End Using
                    End Sub)
    End Function

    ' Outgoing invoice, posted through the posting dialog: goods of a 660 sales point at 0 % are
    ' credited to the sales point as they are debited to 701000, and an article-32 invoice of a 630
    ' sales point (products) posts its goods' cost to 700000 against the sales point, so each order balances.
    <Fact>
    Public Sub PostingDialogBalancesTheOrdersOf660And630SalesPoints()
        For Each prodMesto In {"660000", "630000"}
            ' A fresh 14-character FID for each unit, so each order's rows are counted on their
            ' own.
            Dim fid = "T6" & Guid.NewGuid().ToString("N").Substring(0, 12)
            Try
                Assert.Empty(PostThroughTheDialog(fid, Nothing, "663550", "0", prodMesto, 100.0, Sub(d)
                                                                                                 ' 660000: 100 net at 0 % credited to 740000.
                                                                                                 If prodMesto = "660000" Then
                                                                                                     d.txt_ProdVredBezDDV0.Value = 100.0
                                                                                                     d.cmb_7_0.Value = "740000"
                                                                                                 Else
                                                                                                     ' 630000: the article-32 box is ticked and 100 net
                                                                                                     ' at 18 % goes to 740018.
                                                                                                     d.chkbox_clen32.Checked = True
                                                                                                     d.txt_ProdVredBezDDV18.Value = 100.0
                                                                                                     d.cmb_7_18.Value = "740018"
                                                                                                 End If
                                                                                             End Sub))
                ' The cost side expected is 100 on 701000 for 660000 and on 700000 for 630000.
                ' COALESCE turns a missing row into 0, so a mismatch fails with a number.
                Assert.Equal(100.0, CDbl(Scalar("SELECT COALESCE(SUM(Fin_Stav_Dolzi), 0) FROM fin_stav WHERE Fin_Stav_pershkrim = @p0 AND Fin_Stav_KonPlan_Anal_ID = @p1", fid, If(prodMesto = "660000", "701000", "700000"))), 2)
                ' The order's debits and credits, joined as text, must both be 200.
                Assert.Equal("200/200", CStr(Scalar("SELECT CONCAT(SUM(Fin_Stav_Dolzi), '/', SUM(Fin_Stav_Pobaruva)) FROM fin_stav WHERE Fin_Stav_pershkrim = @p0", fid)))
            Finally
                Sql("DELETE FROM fin_stav WHERE Fin_Stav_pershkrim = @p0", fid)
                Sql("DELETE FROM mat_findok_out WHERE Mat_FinDok_Out_FID = @p0", fid)
            End Try
        Next
    End Sub

    ' The storno of an invoice of services alone, whose sales point is set as the invoice form
    ' sets it, reverses the service's revenue, VAT and debt.
    <Fact>
    Public Sub PostingDialogReversesAServiceInvoiceThroughItsServiceAccounts()
        Dim fid = "T6" & Guid.NewGuid().ToString("N").Substring(0, 12)
        Try
            ' A storno of type 663552, services only ("1"), total 118: 100 net and 18 VAT at 18 %.
            Dim msgs = PostThroughTheDialog(fid, Nothing, "663552", "1", "663000", 118.0, Sub(d)
                                                                                              d.txt_ProdVredBezDDV18.Value = 100.0
                                                                                              d.txt_DDV18.Value = 18.0
                                                                                              d.cmb_7_18.Value = "740018"
                                                                                          End Sub)
            Assert.Empty(msgs)
            ' The VAT account 230018 gets −18: the storno reverses the sign rather than swapping
            ' sides.
            Assert.Equal(-18.0, CDbl(Scalar("SELECT SUM(Fin_Stav_Pobaruva) FROM fin_stav WHERE Fin_Stav_pershkrim = @p0 AND Fin_Stav_KonPlan_Anal_ID = '230018'", fid)), 2)
            ' Both sides of the order total −118.
            Assert.Equal("-118/-118", CStr(Scalar("SELECT CONCAT(SUM(Fin_Stav_Dolzi), '/', SUM(Fin_Stav_Pobaruva)) FROM fin_stav WHERE Fin_Stav_pershkrim = @p0", fid)))
        Finally
            Sql("DELETE FROM fin_stav WHERE Fin_Stav_pershkrim = @p0", fid)
            Sql("DELETE FROM mat_findok_out WHERE Mat_FinDok_Out_FID = @p0", fid)
        End Try
    End Sub

    ' A goods invoice sent on without a sales point is refused before the invoice's earlier
    ' posting is removed.
    <Fact>
    Public Sub PostingDialogWithoutASalesPointKeepsTheEarlierPosting()
        Dim fid = "T6" & Guid.NewGuid().ToString("N").Substring(0, 12)
        Try
            ' An earlier posting of one line under fid, 100 debited to 120100.
            Sql("INSERT INTO fin_stav (Fin_Stav_pershkrim, Fin_Stav_KonPlan_Anal_ID, Fin_Stav_Dolzi, Fin_Stav_Iznos, Fin_Stav_DP) VALUES (@p0, '120100', 100, 100, 'D')", fid)
            ' Posted as a new FID, fid & "n", that replaces fid, with no sales point and nothing
            ' filled in; exactly one message is expected.
            Assert.Single(PostThroughTheDialog(fid & "n", fid, "663550", "0", Nothing, 100.0, Sub(d) Return))
            ' The earlier posting's single row is still there, so the refusal came before it was
            ' removed.
            Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM fin_stav WHERE Fin_Stav_pershkrim = @p0", fid)))
        Finally
            Sql("DELETE FROM fin_stav WHERE Fin_Stav_pershkrim IN (@p0, @p1)", fid, fid & "n")
            Sql("DELETE FROM mat_findok_out WHERE Mat_FinDok_Out_FID IN (@p0, @p1)", fid, fid & "n")
        End Try
    End Sub

    ' A journal line the database refuses (the customer's, the first) is shown once and ends the
    ' posting there: no later line is written, so no one-sided order is left.
    <Fact>
    Public Sub PostingDialogStopsAtAJournalLineTheDatabaseRefuses()
        Dim fid = "T6" & Guid.NewGuid().ToString("N").Substring(0, 12)
        ' The trigger refuses only rows of this FID with Fin_Stav_DP 'D', so no other test's
        ' posting is touched. The FID is spliced into the text because a trigger definition cannot
        ' take parameters.
        Sql("CREATE TRIGGER sales_line_refused BEFORE INSERT ON fin_stav FOR EACH ROW IF NEW.Fin_Stav_pershkrim = '" & fid & "' AND NEW.Fin_Stav_DP = 'D' THEN SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'refused line'; END IF")
        Try
            Dim msgs = PostThroughTheDialog(fid, Nothing, "663550", "0", "663000", 118.0, Sub(d)
                                                                                              d.txt_ProdVredBezDDV18.Value = 100.0
                                                                                              d.txt_DDV18.Value = 18.0
                                                                                              d.cmb_7_18.Value = "740018"
                                                                                          End Sub)
            ' Exactly one message, carrying the trigger's text, so the error is shown once and not
            ' once per line.
            Assert.True(msgs.Count = 1 AndAlso msgs(0).Contains("refused line"), String.Join(" // ", msgs))
            ' No row of the FID at all, so the lines after the refused one were never written.
            Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM fin_stav WHERE Fin_Stav_pershkrim = @p0", fid)))
        Finally
            ' The trigger is dropped first, so it cannot keep refusing inserts in the tests that
            ' follow.
            Sql("DROP TRIGGER IF EXISTS sales_line_refused")
            Sql("DELETE FROM fin_stav WHERE Fin_Stav_pershkrim = @p0", fid)
            Sql("DELETE FROM mat_findok_out WHERE Mat_FinDok_Out_FID = @p0", fid)
        End Try
    End Sub

    ' Outgoing invoice (RB16), posted by the bookkeeping edition for a firm of several work units:
    ' an invoice of a service alone posts the service's VAT to 230018, so the entry balances.
    <Fact>
    Public Sub ServiceInvoiceOfSeveralWorkUnitsPostsItsVat()
        Dim klient = NewClient("SalesUsl" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Dim konto = CStr(Scalar("SELECT Klient_Konto_Sub FROM klient WHERE Klient_ID = @p0", klient))
        Dim fid As String = ""
        Try
            Dim msgs = OnUi(Sub()
                     Jalvelix.My.Settings.Prg_Fin_Subanalitika = 1
                     ' The bookkeeping edition with ledger orders, together with several work
                     ' units through Par_MultiOE.
                     Jalvelix.My.Settings.Prg_llojProgrami = "KNIG"
                     Jalvelix.My.Settings.Prg_Fin_Nalozi = 1
                     Dim f As New Jalvelix.MatEX_Prodazba_Izlezni_Fakturi_Stavki
                     f.Par_llojForme = "Insert"
                     f.Par_TipDok = "663550"
                     f.Par_ProdaznoMesto = "663000"
                     f.Par_MultiOE = 1
                     f.Par_Kupuvac = konto
                     f.Par_DatumOD = New Date(2001, 10, 12)
                     f.Par_DatumDO = New Date(2001, 10, 27)
                     f.Par_BrDok = 9903
                     f.Par_FakturaBr = "990310/2001"
                     f.Par_RokDena = 15
                     f.Par_Opis = "SalesTest"
                     f.Show()
                     Application.DoEvents()
                     OneLine(f, "T9203", "Sales usluga", 2)
                     ' Column 14 True marks the line as a service, and column 33 holds its
                     ' account.
                     f.DG.Item(14, 0).Value = True
                     f.DG.Item(33, 0).Value = "740200"
                     f.mat_Shumat_Gjithsej()
                     ' The save opens the order window modally; Answer closes it unchanged so the
                     ' save can return.
                     Answer(Of Jalvelix.Fin_NewLook_Stavki)(Sub() f.Btn_Snimi.PerformClick(), Sub(k) Return)
                 End Sub)
            Assert.Empty(msgs)
            fid = CStr(Scalar("SELECT MAX(Mat_Stavki_Out_FID) FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0", konto))
            ' One line of 2 at 118 carries 2 × 18 = 36 of VAT, credited to 230018.
            Assert.Equal(36.0, CDbl(Scalar("SELECT COALESCE(SUM(Fin_Stav_Pobaruva), 0) FROM fin_stav WHERE Fin_Stav_pershkrim = @p0 AND Fin_Stav_KonPlan_Anal_ID = '230018'", fid)), 2)
            ' The order's debits must equal its credits to two decimal places.
            Assert.Equal(CDbl(Scalar("SELECT SUM(Fin_Stav_Dolzi) FROM fin_stav WHERE Fin_Stav_pershkrim = @p0", fid)), CDbl(Scalar("SELECT SUM(Fin_Stav_Pobaruva) FROM fin_stav WHERE Fin_Stav_pershkrim = @p0", fid)), 2)
        Finally
            Sql("DELETE FROM fin_stav WHERE Fin_Stav_pershkrim = @p0", fid)
            Sql("DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0", konto)
            Sql("DELETE FROM mat_findok_out WHERE Mat_FinDok_Out_Kupuvac = @p0", konto)
            Sql("DELETE FROM mat_promet WHERE MatProm_Klient_ID = @p0 OR MatProm_Klient = @p1", klient, konto)
            Sql("DELETE FROM klient WHERE Klient_ID = @p0", klient)
        End Try
    End Sub

    ' Outgoing invoice (RB16), posted by the bookkeeping edition for a firm of several work units:
    ' the sums of the work unit's lines keep their decimals until the posting rounds them, so a piece at
    ' 2.95 with VAT posts its 2.50 as 3 and the order balances.
    <Fact>
    Public Sub InvoiceOfSeveralWorkUnitsPostsTheDecimalsOfItsSums()
        Dim klient = NewClient("SalesDec" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Dim konto = CStr(Scalar("SELECT Klient_Konto_Sub FROM klient WHERE Klient_ID = @p0", klient))
        Dim fid As String = ""
        ' The server's global sql_mode is saved so Finally can restore it, since the strict pass
        ' changes it for every new connection.
        Dim mode = CStr(Scalar("SELECT @@GLOBAL.sql_mode"))
        Try
            ' Then on a server that refuses the work units' query (strict grouping): its error is shown and
            ' the invoice posts no order rather than the customer's and VAT rows alone.
            For Each strict In {False, True}
                If strict Then
                    ' ONLY_FULL_GROUP_BY makes the server refuse the work units' grouping query.
                    ' SET GLOBAL affects only connections opened afterwards.
                    Sql("SET GLOBAL sql_mode = 'ONLY_FULL_GROUP_BY,NO_ENGINE_SUBSTITUTION'")
                    ' ClearAllPools drops pooled connections, so the next ones open under the new
                    ' mode.
                    MySqlConnection.ClearAllPools()
                End If
                Dim msgs = OnUi(Sub()
                         Jalvelix.My.Settings.Prg_Fin_Subanalitika = 1
                         ' (strict: the edition without bookkeeping, whose save opens no order window of its own)
                         Jalvelix.My.Settings.Prg_llojProgrami = If(strict, "DICX", "KNIG")
                         Jalvelix.My.Settings.Prg_Fin_Nalozi = 1
                         Dim f As New Jalvelix.MatEX_Prodazba_Izlezni_Fakturi_Stavki
                         f.Par_llojForme = "Insert"
                         f.Par_TipDok = "663550"
                         f.Par_ProdaznoMesto = "663000"
                         f.Par_MultiOE = 1
                         f.Par_Kupuvac = konto
                         f.Par_DatumOD = New Date(2001, 10, 11)
                         f.Par_DatumDO = New Date(2001, 10, 26)
                         ' Different document numbers for the two passes, so the FID lookup after
                         ' each pass finds that pass's invoice.
                         f.Par_BrDok = If(strict, 9905, 9904)
                         f.Par_FakturaBr = "990410/2001"
                         f.Par_RokDena = 15
                         f.Par_Opis = "SalesTest"
                         f.Show()
                         Application.DoEvents()
                         OneLine(f, "T9204", "Sales decimal", 1)
                         ' 2.95 with VAT at 18 % is 2.95 / 1.18 = 2.50 net.
                         f.DG.Item(6, 0).Value = 2.95
                         ' Recomputes the row after the price change.
                         f.Matematika_DDVMK_4(0)
                         ' Column 33 of the line is given the unit's account, 663000.
                         f.DG.Item(33, 0).Value = "663000"
                         f.mat_Shumat_Gjithsej()
                         ' The order window, opened only by the bookkeeping edition's save, is
                         ' closed unchanged; in the strict pass no such window appears and answer
                         ' never runs.
                         Answer(Of Jalvelix.Fin_NewLook_Stavki)(Sub() f.Btn_Snimi.PerformClick(), Sub(k) Return)
                     End Sub)
                ' Finds the FID of this pass's invoice through its document number.
                fid = CStr(Scalar("SELECT MAX(Mat_Stavki_Out_FID) FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0 AND Mat_Stavki_Out_BrDok = @p1", konto, If(strict, 9905, 9904)))
                If strict Then
                    ' One message, which holds the server's own text naming GROUP BY.
                    Assert.True(msgs.Count = 1 AndAlso msgs(0).Contains("GROUP BY"), String.Join(" // ", msgs))
                    ' No order rows at all in the strict pass.
                    Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM fin_stav WHERE Fin_Stav_pershkrim = @p0", fid)))
                Else
                    Assert.Empty(msgs)
                    ' The 2.50 net, rounded at posting, gives 3 on 741018.
                    Assert.Equal(3.0, CDbl(Scalar("SELECT SUM(Fin_Stav_Pobaruva) FROM fin_stav WHERE Fin_Stav_pershkrim = @p0 AND Fin_Stav_KonPlan_Anal_ID = '741018'", fid)), 2)
                    ' The order balances: 6 on each side.
                    Assert.Equal("6/6", CStr(Scalar("SELECT CONCAT(SUM(Fin_Stav_Dolzi), '/', SUM(Fin_Stav_Pobaruva)) FROM fin_stav WHERE Fin_Stav_pershkrim = @p0", fid)))
                    ' The first pass's rows go now, since fid is reassigned in the second pass and
                    ' Finally sees only the last value.
                    Sql("DELETE FROM fin_stav WHERE Fin_Stav_pershkrim = @p0", fid)
                End If
            Next
        Finally
            ' Restored first in Finally, then the pools are cleared again, so later tests run
            ' under the original mode.
            Sql("SET GLOBAL sql_mode = @p0", mode)
            MySqlConnection.ClearAllPools()
            Sql("DELETE FROM fin_stav WHERE Fin_Stav_pershkrim = @p0", fid)
            Sql("DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0", konto)
            Sql("DELETE FROM mat_findok_out WHERE Mat_FinDok_Out_Kupuvac = @p0", konto)
            Sql("DELETE FROM mat_promet WHERE MatProm_Klient_ID = @p0 OR MatProm_Klient = @p1", klient, konto)
            Sql("DELETE FROM klient WHERE Klient_ID = @p0", klient)
        End Try
    End Sub

    ''' <summary>A new document of the bookkeeping edition's invoice header form (KNIG, a VAT firm) for a customer account of
    ''' its own, opened as the invoice list opens it, filled in by fill and saved (closed if the save left it open) with as
    ''' many messages as messages says; check gets the FID of the order it posted ("" if none).</summary>
    Private Shared Sub KnigInvoice(vrstaDok As String, prodMesto As String, kontoPrefix As String, fill As Action(Of Jalvelix.Mat_Izlezni_Fakturi_Par), check As Action(Of String), Optional messages As Integer = 0)
        ' The account is the prefix plus six random digits from 100000 to 999999; it is the
        ' customer and the key the posted rows are found by.
        Dim konto = kontoPrefix & New Random().Next(100000, 999999)
        Dim fid As String = ""
        Try
            Dim msgs = OnUi(Sub()
                     Jalvelix.My.Settings.Prg_llojProgrami = "KNIG"
                     Jalvelix.My.Settings.Firma_EdbMK = "1"
                     ' The working year is the current year, matching the date the form proposes.
                     Jalvelix.My.Settings.Prg_Rabotna_Godina = CStr(Today.Year)
                     ' The form's date text is read in mk-MK on this thread.
                     Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("mk-MK")
                     Dim f As New Jalvelix.Mat_Izlezni_Fakturi_Par
                     f.Par_llojforme = "Insert"
                     f.Show()
                     Application.DoEvents()
                     ' The type, unit and customer are set after the form has loaded; fill then
                     ' adds the amounts and accounts.
                     f.cmb_vrsta_Dok.Value = vrstaDok
                     f.cmb_ProdMesto.Value = prodMesto
                     f.cmb_Kupuvac.Value = konto
                     fill(f)
                     ' Continue saves. The order window it opens modally is closed unchanged by
                     ' Answer.
                     Answer(Of Jalvelix.Fin_NewLook_Stavki)(Sub() f.btn_prodolzi.PerformClick(), Sub(k) Return)
                     ' A successful save may already have closed the form; a refused one leaves it
                     ' visible.
                     If f.Visible Then f.Close()
                 End Sub)
            ' Exactly the given number of messages, 0 by default; the failure text lists those
            ' recorded.
            Assert.True(msgs.Count = messages, String.Join(" // ", msgs))
            ' The FID is found through any fin_stav row on the customer's account. COALESCE gives
            ' "" when nothing was posted, which a refusal case expects.
            fid = CStr(Scalar("SELECT COALESCE(MAX(Fin_Stav_pershkrim), '') FROM fin_stav WHERE Fin_Stav_KonPlan_Anal_ID = @p0", konto))
            ' check runs on the test thread once the window thread has finished.
            check(fid)
        Finally
            ' Deletes the posted rows and trade-book entries by the FID found, then the financial
            ' document by the account.
            Sql("DELETE FROM fin_stav WHERE Fin_Stav_pershkrim = @p0", fid)
            Sql("DELETE FROM mat_knig_etu WHERE Mat_Knig_FID = @p0", fid)
            Sql("DELETE FROM mat_findok_out WHERE Mat_FinDok_Out_Kupuvac = @p0", konto)
        End Try
    End Sub

    ' Outgoing invoice of the bookkeeping edition: an export invoice (customer 121...) with a
    ' zero-rate base credits that base and posts a balanced order.
    <Fact>
    Public Sub ExportInvoiceWithAZeroRateBaseBalancesItsOrder()
        ' Customer prefix 121; 100 at 0 % to 740000 and 200 at 5 % to 740005, 300 in all.
        KnigInvoice("663550", "663000", "121", Sub(f)
                                                   f.cmb_7_0.Value = "740000"
                                                   f.cmb_7_5.Value = "740005"
                                                   f.txt_ProdVredBezDDV0.Value = 100
                                                   f.txt_ProdVredBezDDV5.Value = 200
                                                   f.txt_IznosFaktura.Value = 300
                                               End Sub,
                    Sub(fid)
                        ' The zero-rate base of 100 is credited to 740000.
                        Assert.Equal(100.0, CDbl(Scalar("SELECT SUM(Fin_Stav_Pobaruva) FROM fin_stav WHERE Fin_Stav_pershkrim = @p0 AND Fin_Stav_KonPlan_Anal_ID = '740000'", fid)), 2)
                        ' The whole order balances to two decimal places.
                        Assert.Equal(CDbl(Scalar("SELECT SUM(Fin_Stav_Dolzi) FROM fin_stav WHERE Fin_Stav_pershkrim = @p0", fid)), CDbl(Scalar("SELECT SUM(Fin_Stav_Pobaruva) FROM fin_stav WHERE Fin_Stav_pershkrim = @p0", fid)), 2)
                    End Sub)
    End Sub

    ' The same form's storno invoice (663552) of a 740 sales point, services only: the customer is
    ' credited back, so the storno's order balances.
    <Fact>
    Public Sub StornoInvoiceOf740SalesPointBalancesItsOrder()
        ' A storno at sales point 740000, services at 18 %: 100 + 18 = 118.
        KnigInvoice("663552", "740000", "120", Sub(f)
                                                   f.cmb_Usluga18.Value = "740018"
                                                   f.txt_uslugaIznos18.Value = 100
                                                   f.txt_UslugaDDV18.Value = 18
                                                   f.txt_IznosFaktura.Value = 118
                                               End Sub,
                    Sub(fid)
                        ' The customer side is −118.
                        Assert.Equal(-118.0, CDbl(Scalar("SELECT SUM(Fin_Stav_Dolzi) FROM fin_stav WHERE Fin_Stav_pershkrim = @p0", fid)), 2)
                        ' The credits total −118 too, so the order balances.
                        Assert.Equal(-118.0, CDbl(Scalar("SELECT SUM(Fin_Stav_Pobaruva) FROM fin_stav WHERE Fin_Stav_pershkrim = @p0", fid)), 2)
                    End Sub)
    End Sub

    ' The same form's domestic invoice at a sales point whose type starts with 0: its 10 % goods
    ' and their VAT are credited, so the order balances.
    <Fact>
    Public Sub InvoiceOfAType0SalesPointPostsItsTenPercentGoods()
        ' Sales point 010000, whose type starts with 0: 100 of goods at 10 % and 10 of VAT, 110 in
        ' all.
        KnigInvoice("663550", "010000", "120", Sub(f)
                                                   f.cmb_7_10.Value = "740010"
                                                   f.txt_ProdVredBezDDV10.Value = 100
                                                   f.txt_DDV_10.Value = 10
                                                   f.txt_IznosFaktura.Value = 110
                                               End Sub,
                    Sub(fid)
                        ' The goods' 100 is credited to 740010.
                        Assert.Equal(100.0, CDbl(Scalar("SELECT SUM(Fin_Stav_Pobaruva) FROM fin_stav WHERE Fin_Stav_pershkrim = @p0 AND Fin_Stav_KonPlan_Anal_ID = '740010'", fid)), 2)
                        ' Goods and VAT credited together: 100 + 10 = 110.
                        Assert.Equal(110.0, CDbl(Scalar("SELECT SUM(Fin_Stav_Pobaruva) FROM fin_stav WHERE Fin_Stav_pershkrim = @p0", fid)), 2)
                    End Sub)
    End Sub

    ' The same form's invoice whose record the database refuses: the error is shown and the save
    ' stops there, so no order is posted for it.
    <Fact>
    Public Sub InvoiceWhoseRecordIsRefusedPostsNothing()
        ' One fill shared by both refusal cases: 100 at 18 % plus 18 of VAT, 118 in all.
        Dim fill As Action(Of Jalvelix.Mat_Izlezni_Fakturi_Par) = Sub(f)
                                                                      f.cmb_7_18.Value = "740018"
                                                                      f.txt_ProdVredBezDDV18.Value = 100
                                                                      f.txt_DDV18.Value = 18
                                                                      f.txt_IznosFaktura.Value = 118
                                                                  End Sub
        ' Refuses every insert into mat_findok_out, so the save's first write fails.
        Sql("CREATE TRIGGER sales_findok_refused BEFORE INSERT ON mat_findok_out FOR EACH ROW SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'refused invoice'")
        Try
            KnigInvoice("663550", "663000", "120", fill,
                        Sub(fid) Assert.Equal("", fid), 1)
        Finally
            ' Dropped before the second trigger is created, so only one refusal is active at a
            ' time.
            Sql("DROP TRIGGER IF EXISTS sales_findok_refused")
        End Try
        ' A journal line refused (the VAT line): shown once, the lines after it are not written and
        ' the sales ledger gets no entry.
        Sql("CREATE TRIGGER sales_line_refused BEFORE INSERT ON fin_stav FOR EACH ROW IF NEW.Fin_Stav_KonPlan_Anal_ID = '230018' THEN SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'refused line'; END IF")
        ' The second trigger refuses only rows on the VAT account 230018, from any source, while
        ' it exists.
        Try
            KnigInvoice("663550", "663000", "120", fill,
                        Sub(fid)
                            ' One fin_stav row for the FID: the line written before the refused
                            ' VAT line, and nothing after it.
                            Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM fin_stav WHERE Fin_Stav_pershkrim = @p0", fid)))
                            ' The sales ledger gets no entry for the FID.
                            Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM mat_knig_etu WHERE Mat_Knig_FID = @p0", fid)))
                        End Sub, 1)
        Finally
            Sql("DROP TRIGGER IF EXISTS sales_line_refused")
        End Try
    End Sub

    ' Outgoing invoice (RB16) in the bookkeeping edition, whose list opens Mat_Izlezni_Fakturi_Par:
    ' the storno of a service kept under its sales point (sub-analytics) is posted as the service was,
    ' to the customer, the VAT and the service's account, with none of a goods sale's lines.
    <Fact>
    Public Sub ServiceStornoOfASalesPointIsPostedAsAService()
        ' The customer account is '9' followed by five random digits.
        Dim kupuvac = "9" & New Random().Next(10000, 99999)
        Dim fid As String = ""
        Try
            Dim msgs = OnUi(Sub()
                     Jalvelix.My.Settings.Prg_Fin_Subanalitika = 1
                     Jalvelix.My.Settings.Prg_llojProgrami = "KNIG"
                     Jalvelix.My.Settings.Firma_EdbMK = "1"
                     ' The working year is fixed to match the document's date.
                     Jalvelix.My.Settings.Prg_Rabotna_Godina = "2001"
                     ' the date box's text is read as a date in the program's (Macedonian) culture
                     Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("mk-MK")
                     Dim f As New Jalvelix.Mat_Izlezni_Fakturi_Par
                     f.Par_llojforme = "Insert"
                     f.Show()
                     Application.DoEvents()
                     f.cmb_vrsta_Dok.Value = "663552"
                     f.cmb_data.Value = New Date(2001, 10, 13)
                     f.cmb_ProdMesto.Value = "663000"
                     ' Marks the document as services.
                     f.chk_Usluga.Checked = True
                     f.cmb_Kupuvac.Value = kupuvac
                     ' The analytic account 120900 is the customer side expected among the posted
                     ' accounts.
                     f.cmb_analitika.Value = "120900"
                     f.txt_IznosFaktura.Value = 118
                     f.txt_ProdVredBezDDV18.Value = 100
                     f.txt_DDV18.Value = 18
                     f.cmb_7_18.Value = "740018"
                     Answer(Of Jalvelix.Fin_NewLook_Stavki)(Sub() f.btn_prodolzi.PerformClick(), Sub(k) Return)
                 End Sub)
            Assert.Empty(msgs)
            fid = CStr(Scalar("SELECT MAX(Mat_FinDok_Out_FID) FROM mat_findok_out WHERE Mat_FinDok_Out_Kupuvac = @p0", kupuvac))
            ' Exactly three accounts, sorted: the customer's 120900, the VAT's 230018 and the
            ' service's 740018, with no goods-sale account.
            Assert.Equal("120900 230018 740018", CStr(Scalar("SELECT GROUP_CONCAT(Fin_Stav_KonPlan_Anal_ID ORDER BY Fin_Stav_KonPlan_Anal_ID SEPARATOR ' ') FROM fin_stav WHERE Fin_Stav_pershkrim = @p0", fid)))
        Finally
            Sql("DELETE FROM fin_stav WHERE Fin_Stav_pershkrim = @p0", fid)
            Sql("DELETE FROM mat_knig_etu WHERE Mat_Knig_FID = @p0", fid)
            Sql("DELETE FROM mat_findok_out WHERE Mat_FinDok_Out_Kupuvac = @p0", kupuvac)
        End Try
    End Sub

    ' Delivery note (RB17): lines entered in the delivery-note form are saved under one document,
    ' both as stock lines and as the note's own lines, and the note's print lists them; with the
    ' database out of reach the save stops and tells its caller.
    <Fact>
    Public Sub DeliveryNoteIsSavedAndPrinted()
        Dim klient = NewClient("SalesIspr" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Dim konto = CStr(Scalar("SELECT Klient_Konto_Sub FROM klient WHERE Klient_ID = @p0", klient))
        Dim fid As String = Nothing
        Try
            Dim msgs = OnUi(Sub()
                     ' A 663660 note of two lines, 59 and 118 with VAT.
                     Dim f = NoteOfTwoLines("663660", konto, New Date(2001, 10, 12), 9902, "Sales ispratnica ")
                     f.Incizo_BTN_F9()
                     ' Nacin_Print_Fid is a shared variable the save sets to the new note's FID.
                     fid = Jalvelix.Variables.Nacin_Print_Fid
                     f.Close()
                     Dim frm As New Jalvelix.MatEX_Prodazba_Print
                     frm.Par_llojPrint = "Ispratnica"
                     frm.Par_PrintCeniIsp = 0
                     frm.Par_Deviza = 0
                     frm.Par_FID = fid
                     ' The unit is passed in Par_Pr1.
                     frm.Par_Pr1 = "663000"
                     frm.Show()
                     Application.DoEvents()
                     Dim rpt = DirectCast(DirectCast(frm.ReportViewer1.ReportSource, Telerik.Reporting.InstanceReportSource).ReportDocument, Jalvelix.Mat_EX_Print_Ispratnica)
                     Dim lines = rpt.RPT_SQL.GetData()
                     ' The names are sorted, so the order of rows in the report data does not
                     ' matter.
                     Assert.Equal({"Sales ispratnica 1", "Sales ispratnica 2"}, lines.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Mat_Isprat_Out_Naziv"))).OrderBy(Function(n) n).ToArray())
                     frm.Close()
                     ' with the database out of reach the customer's debt on the note is 0
                     Jalvelix.My.Settings.DBConnStr = "server=127.0.0.1;Port=1;User Id=appuser;password=jalvelix;database=2019_demo_web;SslMode=none"
                     ' The debt lookup is expected to return 0 instead of throwing.
                     Assert.Equal(0.0, Jalvelix.Funkcionet_Perbashketa._kthe_Print_Borxhin(konto))
                     ' Restored before the next note is built, because building it reads the rate
                     ' and loads the form from the database.
                     Jalvelix.My.Settings.DBConnStr = Db & ";respect binary flags=false;Persist Security Info=True"
                     ' and a note saved then stops at its first line and passes the error on to the
                     ' save that called it, with its progress window closed; so does the next
                     ' cash-document number
                     Dim g = NoteOfTwoLines("663660", konto, New Date(2001, 10, 12), 9908, "Sales nedostapna ")
                     ' Switched to the unreachable port only after the note is built, so only its
                     ' save meets the failure.
                     Jalvelix.My.Settings.DBConnStr = "server=127.0.0.1;Port=1;User Id=appuser;password=jalvelix;database=2019_demo_web;SslMode=none"
                     ' Record.Exception captures what the save throws, which must be the
                     ' connector's MySqlException passed up unchanged.
                     Assert.IsType(Of MySqlException)(Record.Exception(Sub() g.Incizo_BTN_F9()))
                     ' No progress window is left open after the failure.
                     Assert.Empty(Application.OpenForms.OfType(Of Jalvelix.frm_progress)())
                     ' Krijo_BrojDok for type 663102 fails in the same way.
                     Assert.IsType(Of MySqlException)(Record.Exception(Sub() g.Krijo_BrojDok("663102", 0)))
                     ' Restored before the form is closed.
                     Jalvelix.My.Settings.DBConnStr = Db & ";respect binary flags=false;Persist Security Info=True"
                     g.Close()
                 End Sub)
            ' Two note lines under the FID.
            Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM mat_stavki_isprat_out WHERE Mat_Isprat_Out_FID = @p0", fid)))
            ' And two stock lines under the same FID.
            Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM mat_stavki_out WHERE Mat_Stavki_Out_FID = @p0", fid)))
            ' The note's lines total 59 + 118 = 177.
            Assert.Equal(177.0, CDbl(Scalar("SELECT SUM(Mat_Isprat_Out_ProdIznosSoDDV) FROM mat_stavki_isprat_out WHERE Mat_Isprat_Out_FID = @p0", fid)), 2)
        Finally
            ' fid stays Nothing if the window thread failed before the save, and only rows keyed
            ' by the client are removed then.
            If fid IsNot Nothing Then
                Sql("DELETE FROM mat_stavki_isprat_out WHERE Mat_Isprat_Out_FID = @p0", fid)
                Sql("DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_FID = @p0", fid)
            End If
            Sql("DELETE FROM mat_promet WHERE MatProm_Klient_ID = @p0", klient)
            Sql("DELETE FROM klient WHERE Klient_ID = @p0", klient)
        End Try
    End Sub

    ' Delivery note (RB17): a note printed without discounts (as the PP30 blank prints it) under article 32
    ' ends with the company's note text and the line that the prices are without VAT.
    <Fact>
    Public Sub DeliveryNoteWithoutDiscountsPrintsTheVatLine()
        Dim fid = "SalesBP" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim tekst As String = Nothing
        Try
            Sql("INSERT INTO mat_stavki_isprat_out (Mat_Isprat_Out_ProdMesto, Mat_Isprat_Out_TipDok, Mat_Isprat_Out_Datum, Mat_Isprat_Out_BrDok, Mat_Isprat_Out_Naziv, Mat_Isprat_Out_FID) VALUES ('663000', '663660', NOW(), 9915, 'Sales bez popust', @p0)", fid)
            OnUi(Sub()
                     ' The company's note text, which is expected first, followed by the fixed
                     ' line about prices without VAT.
                     Jalvelix.My.Settings.Prg_Print_Text_Ispratnica = "Blagodarime"
                     Dim frm As New Jalvelix.MatEX_Prodazba_Print
                     frm.Par_llojPrint = "IspratnicaBezPopust"
                     frm.Par_Deviza = 1
                     frm.Par_FID = fid
                     frm.Par_Pr1 = "663000"
                     frm.Par_Clen32 = 1
                     frm.Show()
                     Application.DoEvents()
                     tekst = DirectCast(DirectCast(frm.ReportViewer1.ReportSource, Telerik.Reporting.InstanceReportSource).ReportDocument, Jalvelix.Mat_EX_Print_IspratnicaBezPopust).t_J_TekstiPosht.Value
                     frm.Close()
                 End Sub)
            ' The report joins the two texts with vbCrLf.
            Assert.Equal("Blagodarime" & vbCrLf & "Сите Цени на Артиклите се прикажани без ДДВ.", tekst)
        Finally
            Sql("DELETE FROM mat_stavki_isprat_out WHERE Mat_Isprat_Out_FID = @p0", fid)
        End Try
    End Sub

    ' A delivery note invoiced from its list brings all its lines into the invoice,
    ' also when the note holds no invoice description.
    <Fact>
    Public Sub InvoicedDeliveryNoteBringsAllItsLines()
        ' The FID has a random suffix from 10000 to 99998.
        Dim fid = "T9951FID" & New Random().Next(10000, 99999)
        Sql("INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia) VALUES ('T9951', 'T9951', 'Sales fakturirana 1', 'KOM'), ('T9952', 'T9952', 'Sales fakturirana 2', 'KOM'), ('T9953', 'T9953', 'Sales fakturirana 3', 'KOM')")
        ' Three note lines with no invoice description (NULL), quantities 1 to 3.
        Sql("INSERT INTO mat_stavki_isprat_out (Mat_Isprat_Out_FID, Mat_Isprat_Out_ProdMesto, Mat_Isprat_Out_Rbr, Mat_Isprat_Out_Sifra, Mat_Isprat_Out_Naziv, Mat_Isprat_Out_Kolicina, Mat_Isprat_Out_Opis_Faktura, Mat_Isprat_Out_DDVStapka) VALUES (@p0, '663000', 1, 'T9951', 'Sales fakturirana 1', 1, NULL, 18), (@p0, '663000', 2, 'T9952', 'Sales fakturirana 2', 2, NULL, 18), (@p0, '663000', 3, 'T9953', 'Sales fakturirana 3', 3, NULL, 18)", fid)
        ' Grouped by article too, and opened to change, the note brings all its lines; opened to change, it costs
        ' each line by its own article's method, the LIFO one at its supplier price, the PLAN one at its planned price.
        Sql("UPDATE art SET Art_TipCena = 'LIFO', Art_Cmimi_Furnizues = 40, Art_Cmimi_Furnizues_DDV = 47.2 WHERE Art_ID = 'T9951'")
        ' T9953 uses the PLAN method at 30. T9952 is left as it is and is expected to show as
        ' PROS.
        Sql("UPDATE art SET Art_TipCena = 'PLAN', Art_Cmimi_Plan_Furn = 30 WHERE Art_ID = 'T9953'")
        Try
            Dim loaded As New List(Of String()), tags As String() = Nothing, cena As String() = Nothing
            OnUi(Sub()
                     ' The current grouping setting, restored after the passes.
                     Dim grup = Jalvelix.My.Settings.Prg_IspToFakt_Grup
                     ' Three passes: the setting as it was with mode faktura, grouping on with
                     ' faktura, and grouping on with updateISPRATNICA.
                     For Each pass In {New String() {grup, "faktura"}, New String() {"1", "faktura"}, New String() {"1", "updateISPRATNICA"}}
                         Jalvelix.My.Settings.Prg_IspToFakt_Grup = pass(0)
                         Dim f As New Jalvelix.MatEX_Prodazba_Izlezni_Fakturi_Stavki
                         f.Par_llojForme = pass(1)
                         ' Par_IspFakt lists the note FIDs to invoice, here one.
                         f.Par_IspFakt = {fid}
                         f.Par_OldFID = fid
                         f.Par_TipDok = "663550"
                         f.Par_ProdaznoMesto = "663000"
                         f.Par_Kupuvac = ""
                         f.Par_DatumOD = New Date(2001, 10, 12)
                         f.Par_DatumDO = New Date(2001, 10, 12)
                         f.Show()
                         Application.DoEvents()
                         loaded.Add(Cells(f.DG, 1))
                         ' Only the last pass's tags (column 37) and prices (column 17) are kept.
                         tags = Cells(f.DG, 37) : cena = Cells(f.DG, 17)
                         f.Close()
                     Next
                     Jalvelix.My.Settings.Prg_IspToFakt_Grup = grup
                 End Sub)
            For Each lines In loaded
                ' Every pass brings all three lines, in their order.
                Assert.Equal({"T9951", "T9952", "T9953"}, lines)
            Next
            ' The method of each line: LIFO, PROS, PLAN.
            Assert.Equal({"LIFO", "PROS", "PLAN"}, tags)
            ' The LIFO line is priced at its supplier price, 40.
            Assert.Equal(40.0, CDbl(cena(0)))
            ' The PLAN line is priced at its planned price, 30.
            Assert.Equal(30.0, CDbl(cena(2)))
        Finally
            Sql("DELETE FROM mat_stavki_isprat_out WHERE Mat_Isprat_Out_FID = @p0", fid)
            Sql("DELETE FROM art WHERE Art_ID IN ('T9951', 'T9952', 'T9953')")
        End Try
    End Sub

    ' An invoice grouped from delivery notes while another client builds one (its work table of the same
    ' name held for five seconds): the build neither waits for it nor drops it, and brings its own line.
    <Fact>
    Public Sub InvoiceGroupedFromDeliveryNotesLeavesAnotherClientsWorkTable()
        Dim fid = "T9961FID" & New Random().Next(10000, 99999)
        Sql("INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia) VALUES ('T9961', 'T9961', 'Sales grupna 1', 'KOM')")
        Sql("INSERT INTO mat_stavki_isprat_out (Mat_Isprat_Out_FID, Mat_Isprat_Out_ProdMesto, Mat_Isprat_Out_Rbr, Mat_Isprat_Out_Sifra, Mat_Isprat_Out_Naziv, Mat_Isprat_Out_Kolicina) VALUES (@p0, '663000', 1, 'T9961', 'Sales grupna 1', 1)", fid)
        Try
            Dim lines As String() = Nothing
            Using other As New MySqlConnection(Db)
                other.Open()
                ' On a separate connection: creates the work table, puts another client's row in
                ' it and holds a READ lock on it.
                Dim cmd As New MySqlCommand("CREATE OR REPLACE TABLE mat_stavki_isprat_temp (Mat_Isprat_Out_Sifra varchar(6)); INSERT INTO mat_stavki_isprat_temp VALUES ('T9962'); LOCK TABLES mat_stavki_isprat_temp READ", other)
                cmd.ExecuteNonQuery()
                ' Released after five seconds on a pool thread. The lock belongs to other's
                ' session, so UNLOCK has to run on that connection.
                Dim release = Tasks.Task.Delay(5000).ContinueWith(Sub(t)
                                                                       cmd.CommandText = "UNLOCK TABLES"
                                                                       cmd.ExecuteNonQuery()
                                                                   End Sub)
                ' The invoice is built while the lock is held; it must neither wait for the lock
                ' nor drop that table.
                Dim msgs = OnUi(Sub()
                                    Jalvelix.My.Settings.Prg_IspToFakt_Grup = 1
                                    Dim f As New Jalvelix.MatEX_Prodazba_Izlezni_Fakturi_Stavki
                                    f.Par_llojForme = "faktura"
                                    f.Par_IspFakt = {fid}
                                    f.Par_TipDok = "663550"
                                    f.Par_ProdaznoMesto = "663000"
                                    f.Par_Kupuvac = ""
                                    f.Par_DatumOD = New Date(2001, 10, 12)
                                    f.Par_DatumDO = New Date(2001, 10, 12)
                                    f.Show()
                                    Application.DoEvents()
                                    lines = Cells(f.DG, 1)
                                    f.Close()
                                End Sub)
                ' Waits for the unlock before the connection is disposed.
                release.Wait()
                Assert.Empty(msgs)
            End Using
            ' The form holds only this note's line.
            Assert.Equal({"T9961"}, lines)
            ' The other client's row is still in its table.
            Assert.Equal("T9962", CStr(Scalar("SELECT Mat_Isprat_Out_Sifra FROM mat_stavki_isprat_temp")))
        Finally
            ' Drops the work table, which this test created.
            Sql("DROP TABLE IF EXISTS mat_stavki_isprat_temp")
            Sql("DELETE FROM mat_stavki_isprat_out WHERE Mat_Isprat_Out_FID = @p0", fid)
            Sql("DELETE FROM art WHERE Art_ID = 'T9961'")
        End Try
    End Sub

    ' The delivery-note list (RB17): a month picked while "today" is ticked is the period shown; the
    ' description item of the menu that a right-click opens is written to the note right-clicked, not to the
    ' note the grid's cursor is on.
    <Fact>
    Public Sub DeliveryNoteListKeepsThePickedMonthAndDescribesTheRightClickedNote()
        Dim klient = NewClient("SalesIsprL" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Dim konto = CStr(Scalar("SELECT Klient_Konto_Sub FROM klient WHERE Klient_ID = @p0", klient))
        Dim fids As New List(Of String)
        Try
            OnUi(Sub()
                     ' Two notes of the same client, so the right-click can target the second
                     ' while the cursor is on the first.
                     For Each brDok In {9903, 9904}
                         Dim n = NoteOfTwoLines("663660", konto, New Date(2001, 10, 12), brDok, "Sales lista ")
                         n.Incizo_BTN_F9()
                         fids.Add(Jalvelix.Variables.Nacin_Print_Fid)
                         n.Close()
                         ' a note's id is the second it is saved in
                         Thread.Sleep(1100)
                     Next
                     ' the periods are written as the code's Macedonian dates (d.M.yyyy)
                     Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("mk-MK")
                     Dim f As New Jalvelix.MatEX_Prodazba_Ispratnica_Browse
                     f.Show()
                     Application.DoEvents()
                     ' With 'today' ticked, picking month 'M' is expected to move the from-date to
                     ' the first day of the current month.
                     f.chk_denes.Checked = True
                     f.cmb_odberi_meseci.Value = "M"
                     Assert.Equal(New Date(Today.Year, Today.Month, 1), CDate(f.cmb_OD.Value).Date)
                     f.cmb_OD.Value = New Date(2001, 10, 1)
                     f.cmb_Do.Value = New Date(2001, 10, 31)
                     f.refreshGrid()
                     ' Column 6 is the customer, so these are the rows of this test's two notes.
                     Dim rows = f.DG.Rows.Cast(Of DataGridViewRow)().Where(Function(r) CStr(r.Cells(6).Value) = konto).Select(Function(r) r.Index).ToArray()
                     Assert.Equal(2, rows.Length)
                     ' The grid's cursor is on the first note.
                     f.DG.CurrentCell = f.DG.Item(4, rows(0))
                     ' The private mouse-up handler is invoked as a right-click on cell 4 of the
                     ' second note's row, at 5,5.
                     f.GetType().GetMethod("DG_CellMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f.DG, New DataGridViewCellMouseEventArgs(4, rows(1), 5, 5, New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))})
                     ' Column 4 holds the note number of the right-clicked row.
                     Dim rightClicked = CInt(f.DG.Item(4, rows(1)).Value)
                     ' Closes the menu the handler opened, so the item can be clicked from code.
                     f.ContextMenuStrip1.Close()
                     ' The description item opens an input prompt; the text is typed into its box
                     ' and confirmed.
                     Answer(Of Jalvelix.Par_Input_Custom)(Sub() f.ToolStripMenuItem1.PerformClick(), Sub(d)
                                                                                                     d.txt_Pass.Text = "Right-clicked"
                                                                                                     d.btn_OK.PerformClick()
                                                                                                 End Sub)
                     ' The right-clicked note carries the text.
                     Assert.Equal("Right-clicked", CStr(Scalar("SELECT MAX(Mat_Isprat_Out_Opis) FROM mat_stavki_isprat_out WHERE Mat_Isprat_Out_Kupuvac = @p0 AND Mat_Isprat_Out_BrDok = @p1", konto, rightClicked)))
                     ' No other note of the client does.
                     Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM mat_stavki_isprat_out WHERE Mat_Isprat_Out_Kupuvac = @p0 AND Mat_Isprat_Out_Opis = 'Right-clicked' AND Mat_Isprat_Out_BrDok <> @p1", konto, rightClicked)))
                     f.Close()
                 End Sub)
        Finally
            ' Removes both notes' rows by their FIDs.
            For Each fid In fids
                Sql("DELETE FROM mat_stavki_isprat_out WHERE Mat_Isprat_Out_FID = @p0", fid)
                Sql("DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_FID = @p0", fid)
            Next
            Sql("DELETE FROM mat_promet WHERE MatProm_Klient_ID = @p0", klient)
            Sql("DELETE FROM klient WHERE Klient_ID = @p0", klient)
        End Try
    End Sub

    ' Delivery note (RB17), saved as the fiscal point of sale saves it: all its lines keep the
    ' one number that the note is printed under.
    <Fact>
    Public Sub FiscalDeliveryNoteKeepsOneNumberForAllItsLines()
        Dim klient = NewClient("SalesIsprF" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Dim konto = CStr(Scalar("SELECT Klient_Konto_Sub FROM klient WHERE Klient_ID = @p0", klient))
        Dim fid As String = Nothing
        Dim broj As Integer
        Try
            OnUi(Sub()
                     Dim f = NoteOfTwoLines("663660", konto, New Date(2003, 10, 12), 9903, "Sales fiskalna ")
                     ' The mode is set after the helper opened the form and before the save.
                     f.Par_llojForme = "insertPOSFis"
                     f.Incizo_BTN_F9()
                     fid = Jalvelix.Variables.Nacin_Print_Fid
                     ' The number the note was printed under.
                     broj = Jalvelix.Variables.Nacin_Print_IspratnicaBr
                     f.Close()
                 End Sub)
            ' Both lines carry that one number.
            Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM mat_stavki_isprat_out WHERE Mat_Isprat_Out_FID = @p0 AND Mat_Isprat_Out_BrDok = @p1", fid, broj)))
        Finally
            If fid IsNot Nothing Then Sql("DELETE FROM mat_stavki_isprat_out WHERE Mat_Isprat_Out_FID = @p0", fid)
            Sql("DELETE FROM klient WHERE Klient_ID = @p0", klient)
        End Try
    End Sub

    ' Delivery note (RB17), printed on the FP700 fiscal printer (type 7) under the Macedonian
    ' settings: each line goes to the printer with a decimal point, as the printer reads it. On the
    ' Razvigorec printer (type 5) with VAT, a 10 % line goes to group D, as the POS sends it.
    <Fact>
    Public Sub FiscalDeliveryNoteSendsTheFp700PrinterADecimalPoint()
        ' The printer routine is expected to write its output to fiscal.log beside the test
        ' binaries.
        Dim log = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "fiscal.log")
        ' Deleted first, so only this run's output is read.
        IO.File.Delete(log)
        OnUi(Sub()
                 Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("mk-MK")
                 ' Type 7 selects the first printer's format.
                 Jalvelix.My.Settings.Fiskalna_tip = CByte(7)
                 Dim f = NoteOfTwoLines("663660", "", New Date(2003, 10, 12), 9906, "Sales fp700 ")
                 f.Print_Fiskall()
                 f.Close()
             End Sub)
        ' Quantity 2 and price 59 are written with points, although mk-MK uses a comma.
        Assert.Contains("*2.000#59.00", IO.File.ReadAllText(log))
        IO.File.Delete(log)
        OnUi(Sub()
                 ' Saved and restored inside the body.
                 Dim edbMK = Jalvelix.My.Settings.Firma_EdbMK
                 Jalvelix.My.Settings.Fiskalna_tip = CByte(5)
                 Jalvelix.My.Settings.Firma_EdbMK = "1"
                 Dim f = NoteOfTwoLines("663660", "", New Date(2003, 10, 12), 9907, "Sales razv ")
                 ' The second line's rate is set to 10.
                 f.DG.Item(15, 1).Value = 10.0
                 f.Print_Fiskall()
                 f.Close()
                 Jalvelix.My.Settings.Fiskalna_tip = CByte(7)
                 Jalvelix.My.Settings.Firma_EdbMK = edbMK
             End Sub)
        ' The first line, at 18 %, goes to group A.
        Assert.Matches("Artikal=""Sales razv 1"".* DDV=A", IO.File.ReadAllText(log))
        ' The second line, at 10 %, goes to group D.
        Assert.Matches("Artikal=""Sales razv 2"".* DDV=D", IO.File.ReadAllText(log))
    End Sub

    ' Delivery note (RB17): a line's sale price typed in keeps the list price with VAT and a
    ' discount for the whole line, as a discount percent typed in does; under article 32 a price
    ' typed with VAT stays as typed.
    <Fact>
    Public Sub DeliveryNoteLineWithATypedSalePriceKeepsItsListPriceAndLineDiscount()
        OnUi(Sub()
                 Dim f = NoteOfTwoLines("663660", "", New Date(2003, 10, 12), 9905, "Sales cena ")
                 ' A list price of 100 without VAT and a sale price of 90 in column 9, on the line
                 ' of quantity 2.
                 f.DG.Item(5, 1).Value = 100.0
                 f.DG.Item(9, 1).Value = 90.0
                 ' Recomputes the row from the sale price.
                 f.Matematika_DDVMK_9(1)
                 ' The list price with VAT: 100 × 1.18 = 118.
                 Assert.Equal(118.0, CDbl(f.DG.Item(6, 1).Value), 2)
                 ' The discount for the whole line: 2 × (100 − 90) = 20.
                 Assert.Equal(20.0, CDbl(f.DG.Item(8, 1).Value), 2)
                 ' The line amount: 2 × 90 = 180.
                 Assert.Equal(180.0, CDbl(f.DG.Item(11, 1).Value), 2)
                 ' under article 32 (no VAT) the price typed with VAT is the line's price, however
                 ' often the line is worked out again
                 f.chk_clen32.Checked = True
                 ' 100 typed as the price with VAT on the first line.
                 f.DG.Item(6, 0).Value = 100.0
                 f.Matematika_DDVMK_6(0)
                 ' Recomputed a second time to show the result is stable: both price columns stay
                 ' 100.
                 f.Matematika_DDVMK_6(0)
                 Assert.Equal(100.0, CDbl(f.DG.Item(5, 0).Value), 2)
                 Assert.Equal(100.0, CDbl(f.DG.Item(6, 0).Value), 2)
                 f.Close()
             End Sub)
    End Sub

    ' Pro-forma invoice (RB18): two lines entered in the delivery-note form under the pro-forma
    ' type are refused by its Save button with the code's message while a cell holds no number (NaN);
    ' saved, they are kept as the note's lines only (no stock lines, nothing owed), and the
    ' pro-forma list shows the document with its total.
    <Fact>
    Public Sub ProFormaIsSavedAndListed()
        Dim klient = NewClient("SalesPF" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Dim konto = CStr(Scalar("SELECT Klient_Konto_Sub FROM klient WHERE Klient_ID = @p0", klient))
        Dim fid As String = Nothing
        Try
            Dim msgs = OnUi(Sub()
                     Dim f = NoteOfTwoLines("000111", konto, New Date(2001, 11, 12), 9904, "Sales profaktura ")
                     ' Cleared so a FID from an earlier save cannot pass the check below.
                     Jalvelix.Variables.Nacin_Print_Fid = Nothing
                     ' NaN in the second line's discount column, so Save is expected to refuse.
                     f.DG.Item(8, 1).Value = Double.NaN
                     f.Btn_Snimi.PerformClick()
                     ' Still Nothing, since nothing was saved.
                     Assert.Null(Jalvelix.Variables.Nacin_Print_Fid)
                     f.DG.Item(8, 1).Value = 0
                     ' Zeroed and recomputed before the second Save.
                     f.Matematika_DDVMK_4(1)
                     f.Btn_Snimi.PerformClick()
                     fid = Jalvelix.Variables.Nacin_Print_Fid
                     If Not f.IsDisposed Then f.Close()
                     Dim b As New Jalvelix.MatEX_Prodazba_ProFaktura_Browse
                     b.Show()
                     b.cmb_ProdMesto.Value = "663000"
                     b.cmb_OD.Value = New Date(2001, 11, 12)
                     b.cmb_Do.Value = New Date(2001, 11, 12)
                     b.refreshGrid()
                     Dim row = b.DG.Rows.Cast(Of DataGridViewRow)().Single(Function(x) CStr(x.Cells(8).Value) = fid)
                     ' 59 + 118 = 177.
                     Assert.Equal(177.0, CDbl(row.Cells(7).Value), 2)
                     b.Close()
                 End Sub)
            ' The message is matched as this form spells it, without the space the other forms
            ' have.
            Assert.Contains(msgs, Function(m) m.Contains("Проверетеги податоците"))
            ' Two note lines under the pro-forma type.
            Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM mat_stavki_isprat_out WHERE Mat_Isprat_Out_FID = @p0 AND Mat_Isprat_Out_TipDok = '000111'", fid)))
            ' No stock lines.
            Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM mat_stavki_out WHERE Mat_Stavki_Out_FID = @p0", fid)))
            ' Nothing owed.
            Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM mat_promet WHERE MatProm_Klient_ID = @p0 OR MatProm_Klient = @p1", klient, konto)))
        Finally
            If fid IsNot Nothing Then
                Sql("DELETE FROM mat_stavki_isprat_out WHERE Mat_Isprat_Out_FID = @p0", fid)
                Sql("DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_FID = @p0", fid)
            End If
            Sql("DELETE FROM mat_promet WHERE MatProm_Klient_ID = @p0 OR MatProm_Klient = @p1", klient, konto)
            Sql("DELETE FROM klient WHERE Klient_ID = @p0", klient)
        End Try
    End Sub

    ' Pro-forma invoice (RB18): two lines saved with the form's Print button (print chosen) open
    ' the pro-forma's print, which lists both lines of the document with their amounts.
    <Fact>
    Public Sub ProFormaPrintListsItsLines()
        Dim klient = NewClient("SalesPFp" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Dim konto = CStr(Scalar("SELECT Klient_Konto_Sub FROM klient WHERE Klient_ID = @p0", klient))
        Dim fid As String = Nothing
        Dim printed As New List(Of String)
        Try
            Dim msgs = OnUi(Sub()
                     Dim f = NoteOfTwoLines("000111", konto, New Date(2001, 11, 12), 9914, "Sales pf pecati ")
                     ' Keeps each window from being handled twice and lists them for disposal.
                     Dim dialogs As New List(Of Form)
                     Dim timer As New System.Windows.Forms.Timer With {.Interval = 300}
                     AddHandler timer.Tick, Sub()
                                                For Each w As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                                    If Not w.Visible OrElse dialogs.Contains(w) Then Continue For
                                                    If TypeOf w Is Jalvelix.MatEX_Prodazba_Select_PrintFisk Then
                                                        dialogs.Add(w)
                                                        ' The print-choice dialog; b_Pecati chooses to
                                                        ' print.
                                                        DirectCast(w, Jalvelix.MatEX_Prodazba_Select_PrintFisk).b_Pecati.PerformClick()
                                                    ElseIf TypeOf w Is Jalvelix.MatEX_Prodazba_Print Then
                                                        dialogs.Add(w)
                                                        ' Reads the report's lines and then closes the
                                                        ' viewer.
                                                        Dim rpt = DirectCast(DirectCast(DirectCast(w, Jalvelix.MatEX_Prodazba_Print).ReportViewer1.ReportSource, Telerik.Reporting.InstanceReportSource).ReportDocument, Jalvelix.Mat_EX_Print_Ispratnica)
                                                        For Each line As DataRow In rpt.RPT_SQL.GetData().Rows
                                                            ' Formatted with the invariant culture, so 59 reads
                                                            ' "59.00" whatever the thread's culture.
                                                            printed.Add(CStr(line("Mat_Isprat_Out_Naziv")) & " " & CDbl(line("Mat_Isprat_Out_ProdIznosSoDDV")).ToString("0.00", Globalization.CultureInfo.InvariantCulture))
                                                        Next
                                                        w.Close()
                                                    End If
                                                Next
                                            End Sub
                     timer.Start()
                     ' The Print button saves, then shows the choice dialog and the print modally;
                     ' the timer answers them in turn.
                     f.Btn_Print.PerformClick()
                     timer.Stop()
                     fid = Jalvelix.Variables.Nacin_Print_Fid
                     For Each d In dialogs : d.Dispose() : Next
                 End Sub)
            Assert.Equal({"Sales pf pecati 1 59.00", "Sales pf pecati 2 118.00"}, printed.ToArray())
            Assert.Empty(msgs)
        Finally
            If fid IsNot Nothing Then Sql("DELETE FROM mat_stavki_isprat_out WHERE Mat_Isprat_Out_FID = @p0", fid)
            ' Also removes by customer, in case the FID was never read.
            Sql("DELETE FROM mat_stavki_isprat_out WHERE Mat_Isprat_Out_Kupuvac = @p0", konto)
            Sql("DELETE FROM klient WHERE Klient_ID = @p0", klient)
        End Try
    End Sub

    ' Customer returns (RB127): two returned lines entered in the invoice form as the return
    ' header opens it (storno) are refused by its Save button with the code's message while a cell holds
    ' no number (NaN); saved, they are kept under one document with the opposite sign, the returns
    ' list shows it with its total and the customer's debt is reduced by it.
    ' Opened again as the list opens it, the return shows the lines as they were entered; saved again
    ' from its Print button it is stored and posted as before, once.
    <Fact>
    Public Sub CustomerReturnIsSavedAndListed()
        Dim klient = NewClient("SalesPov" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Dim konto = CStr(Scalar("SELECT Klient_Konto_Sub FROM klient WHERE Klient_ID = @p0", klient))
        ' Two articles at 118 with VAT, so the reopened form can look them up.
        Sql("INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Paket_Sasia, Art_Cmimi_Plan_Furn, Art_Cmimi_Pakic_DDV, Art_Cmimi_Pakic, Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV) VALUES ('T9206', 'T9206', 'Sales povrat 1', 'KOM', 0, 0, 118, 100, 0, 0), ('T9207', 'T9207', 'Sales povrat 2', 'KOM', 0, 0, 118, 100, 0, 0)")
        Dim opened As New List(Of String)
        Try
            Dim msgs = OnUi(Sub()
                     Jalvelix.My.Settings.Prg_Fin_Subanalitika = 1
                     Dim f As New Jalvelix.MatEX_Prodazba_Izlezni_Fakturi_Stavki
                     ' A storno opened as the return header opens it, with type 663552.
                     f.Par_llojForme = "InsertStorno"
                     f.Par_TipDok = "663552"
                     f.Par_ProdaznoMesto = "663000"
                     f.Par_Kupuvac = konto
                     f.Par_DatumOD = New Date(2001, 11, 14)
                     f.Par_DatumDO = New Date(2001, 11, 14)
                     f.Par_BrDok = 9905
                     f.Par_FakturaBr = "9905/2001"
                     f.Par_RokDena = 0
                     f.Par_Opis = "SalesTest"
                     f.Show()
                     Application.DoEvents()
                     f.DG.Rows.Clear()
                     For r = 0 To 1
                         f.DG.Rows.Add()
                         For c = 0 To f.DG.Columns.Count - 1
                             f.DG.Item(c, r).Value = 0
                         Next
                         ' Codes T9206 and T9207 by row.
                         f.DG.Item(1, r).Value = "T920" & (r + 6)
                         f.DG.Item(2, r).Value = "Sales povrat " & (r + 1)
                         f.DG.Item(3, r).Value = "KOM"
                         f.DG.CurrentCell = f.DG.Item(4, r)
                         f.DG.Item(4, r).Value = r + 1
                         f.DG.Item(6, r).Value = 118.0
                         f.DG.Item(15, r).Value = 18.0
                         f.Matematika_DDVMK_4(r)
                     Next
                     ' NaN in the second line's discount, so the first Save is refused.
                     f.DG.Item(8, 1).Value = Double.NaN
                     f.Btn_Snimi.PerformClick()
                     ' No lines have been written yet.
                     Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0", konto)))
                     f.DG.Item(8, 1).Value = 0
                     f.Matematika_DDVMK_4(1)
                     ' Totals are recomputed before the second save.
                     f.mat_Shumat_Gjithsej()
                     f.Btn_Snimi.PerformClick()
                     Dim b As New Jalvelix.MatEX__Povrat_Kupuvaci_Browse
                     b.Show()
                     b.cmb_ProdMesto.Value = "663000"
                     b.cmb_OD.Value = New Date(2001, 11, 14)
                     b.cmb_Do.Value = New Date(2001, 11, 14)
                     b.refreshGrid()
                     Dim row = b.DG.Rows.Cast(Of DataGridViewRow)().Single(Function(x) CStr(x.Cells(5).Value) = konto)
                     ' Column 9's total is −354: 118 + 236 with the opposite sign.
                     Assert.Equal(-354.0, CDbl(row.Cells(9).Value), 2)
                     ' Quantities −1 and −2.
                     Assert.Equal(-3.0, CDbl(Scalar("SELECT SUM(Mat_Stavki_Out_Kolicina) FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0", konto)), 2)
                     ' reopened as the list's update button opens it
                     Dim u As New Jalvelix.MatEX_Prodazba_Izlezni_Fakturi_Stavki
                     ' StornoUpdate, with the list row's cells passed as the list's update button
                     ' passes them.
                     u.Par_llojForme = "StornoUpdate"
                     u.Par_ProdaznoMesto = row.Cells(0).Value
                     u.Par_DatumOD = row.Cells(1).Value
                     u.Par_DatumDO = row.Cells(1).Value
                     u.Par_TipDok = row.Cells(2).Value
                     u.Par_BrDok = row.Cells(3).Value
                     u.Par_FakturaBr = row.Cells(4).Value
                     u.Par_Kupuvac = row.Cells(5).Value
                     ' Column 10 is the FID, passed as Par_OldFID so the save replaces that
                     ' document.
                     u.Par_OldFID = row.Cells(10).Value
                     u.Par_Opis = row.Cells(11).Value
                     b.Close()
                     u.Show()
                     Application.DoEvents()
                     ' Column 4 shows the quantities as entered, positive.
                     Assert.Equal({"1", "2"}, Cells(u.DG, 4))
                     ' The form's total is 354.
                     Assert.Equal(354.0, CDbl(u.VV_Vkupno.Value), 2)
                     Dim dialogs As New List(Of Form)
                     Dim timer As New System.Windows.Forms.Timer With {.Interval = 300}
                     AddHandler timer.Tick, Sub()
                                                For Each w In Application.OpenForms.OfType(Of Jalvelix.MatEX_Prodazba_Print)().ToList()
                                                    ' Records the print window and closes it.
                                                    If w.Visible Then opened.Add(w.GetType().Name) : dialogs.Add(w) : w.Close()
                                                Next
                                            End Sub
                     timer.Start()
                     ' Print saves the document again and opens the print.
                     u.Btn_Print.PerformClick()
                     timer.Stop()
                     For Each d In dialogs.Distinct().ToList() : d.Dispose() : Next
                 End Sub)
            Assert.Contains("MatEX_Prodazba_Print", opened)
            ' Still two lines under the return type.
            Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0 AND Mat_Stavki_Out_TipDok = '663552'", konto)))
            ' One document.
            Assert.Equal(1L, CLng(Scalar("SELECT COUNT(DISTINCT Mat_Stavki_Out_FID) FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0", konto)))
            ' The quantities still total −3.
            Assert.Equal(-3.0, CDbl(Scalar("SELECT SUM(Mat_Stavki_Out_Kolicina) FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0", konto)), 2)
            ' The amounts still total −354.
            Assert.Equal(-354.0, CDbl(Scalar("SELECT SUM(Mat_Stavki_Out_IznosSoDDV) FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0", konto)), 2)
            ' The customer's debt is reduced by 354 once, not twice.
            Assert.Equal(-354.0, CDbl(Scalar("SELECT SUM(MatProm_Dolzi) FROM mat_promet WHERE MatProm_Klient = @p0 AND MatProm_TipDok = '663552'", konto)), 2)
            ' The single message is the NaN refusal.
            Assert.Equal(1, msgs.Count)
            Assert.Contains("Проверете ги внесените податоци", msgs(0))
        Finally
            Sql("DELETE FROM art WHERE Art_ID IN ('T9206', 'T9207')")
            Sql("DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0", konto)
            Sql("DELETE FROM mat_findok_out WHERE Mat_FinDok_Out_Kupuvac = @p0", konto)
            Sql("DELETE FROM mat_promet WHERE MatProm_Klient_ID = @p0 OR MatProm_Klient = @p1", klient, konto)
            Sql("DELETE FROM klient WHERE Klient_ID = @p0", klient)
        End Try
    End Sub

    ' A return of services at both VAT rates, whose financial document holds the services
    ' alone (the firm's service setting), reverses each rate's service amount and VAT in its own column.
    <Fact>
    Public Sub ServiceReturnReversesEachRateInItsOwnColumns()
        Dim konto = "S" & New Random().Next(10000, 99999)
        Dim fid = "T9912FID" & konto
        Try
            OnUi(Sub()
                     Dim f As New Jalvelix.MatEX_Prodazba_Izlezni_Fakturi_Stavki
                     f.Par_llojForme = "InsertStorno"
                     f.Par_TipDok = "663552"
                     f.Par_ProdaznoMesto = "663000"
                     f.Par_Kupuvac = konto
                     f.Par_DatumOD = New Date(2001, 11, 15)
                     f.Par_DatumDO = New Date(2001, 11, 15)
                     f.Par_BrDok = 9912
                     f.Par_FakturaBr = "9912/2001"
                     f.Par_Opis = "SalesTest"
                     f.Show()
                     Application.DoEvents()
                     ' The first line: 1 at 118, rate 18.
                     OneLine(f, "T9361", "Sales usluga 18", 1)
                     f.DG.Rows.Add()
                     For c = 0 To f.DG.Columns.Count - 1
                         f.DG.Item(c, 1).Value = 0
                     Next
                     f.DG.Item(1, 1).Value = "T9362"
                     f.DG.CurrentCell = f.DG.Item(4, 1)
                     f.DG.Item(4, 1).Value = 2
                     ' The second line: 2 at 105 with VAT at 5 %, 100 net each, 200 net and 10 of
                     ' VAT.
                     f.DG.Item(6, 1).Value = 105.0
                     f.DG.Item(15, 1).Value = 5.0
                     For r = 0 To 1
                         ' Column 19 set to 1 on both lines before each row is recomputed.
                         f.DG.Item(19, r).Value = 1
                         f.Matematika_DDVMK_4(r)
                     Next
                     f.mat_Shumat_Gjithsej()
                     ' Par_VetUsluga 1: the document holds services only.
                     f.Par_VetUsluga = 1
                     ' Writes the storno's financial document directly with its number, FID and
                     ' two further arguments.
                     f.incizo_Fin_Dok_Faktura_Out_Storno(9912, fid, 1, 0)
                     f.Close()
                 End Sub)
            ' Service 5 % −200, service 18 % −100, and their VAT −10 and −18.
            Assert.Equal({-200.0, -100.0, -10.0, -18.0}, {"Usluga5", "Usluga18", "Usluga5ddv", "Usluga18ddv"}.Select(Function(c) Math.Round(CDbl(Scalar("SELECT Mat_FinDok_Out_" & c & " FROM mat_findok_out WHERE Mat_FinDok_Out_FID = @p0", fid)), 2)).ToArray())
        Finally
            Sql("DELETE FROM mat_findok_out WHERE Mat_FinDok_Out_FID = @p0", fid)
        End Try
    End Sub

    ' A VAT firm's return at a 351 sales point, posted by the bookkeeping edition through its
    ' posting dialog, reverses its goods at the 0 % rate on their own account, so the entry balances.
    <Fact>
    Public Sub ReturnAtA351SalesPointReversesItsZeroRateGoods()
        Dim klient = NewClient("SalesPov0" & Guid.NewGuid().ToString("N").Substring(0, 6))
        ' The account is '120' plus three random digits, set as the client's account.
        Dim konto = "120" & New Random().Next(100, 999)
        Sql("UPDATE klient SET Klient_Konto = @p0 WHERE Klient_ID = @p1", konto, klient)
        Dim fid As String = ""
        Try
            Dim msgs = OnUi(Sub()
                     Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("mk-MK")
                     Jalvelix.My.Settings.Prg_llojProgrami = "KNIG"
                     Jalvelix.My.Settings.Firma_EdbMK = 1
                     Jalvelix.My.Settings.Prg_Fin_Nalozi = 1
                     Dim f As New Jalvelix.MatEX_Prodazba_Izlezni_Fakturi_Stavki
                     f.Par_llojForme = "InsertStorno"
                     f.Par_TipDok = "663552"
                     f.Par_ProdaznoMesto = "351000"
                     ' The zero-rate account 741000 is passed in.
                     f.Par_Kont7_0 = "741000"
                     f.Par_Kupuvac = konto
                     f.Par_DatumOD = New Date(2001, 11, 16)
                     f.Par_DatumDO = New Date(2001, 11, 16)
                     f.Par_BrDok = 9913
                     f.Par_FakturaBr = "9913/2001"
                     f.Par_Opis = "SalesTest"
                     f.Show()
                     Application.DoEvents()
                     OneLine(f, "T9213", "Sales povrat 0", 2)
                     ' Price 100 at rate 0, quantity 2: 200.
                     f.DG.Item(6, 0).Value = 100.0
                     f.DG.Item(15, 0).Value = 0.0
                     f.Matematika_DDVMK_4(0)
                     f.mat_Shumat_Gjithsej()
                     ' Nested Answer: Save opens the posting dialog, whose continue opens the
                     ' order window; each is closed in turn.
                     Answer(Of Jalvelix.Mat_Izlezni_Fakturi_Par_PosleStavki)(Sub() f.Btn_Snimi.PerformClick(),
                         Sub(d) Answer(Of Jalvelix.Fin_NewLook_Stavki)(Sub() d.btn_prodolzi.PerformClick(), Sub(k) Return))
                 End Sub)
            Assert.Empty(msgs)
            fid = CStr(Scalar("SELECT MAX(Mat_Stavki_Out_FID) FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0", konto))
            ' −200 on 741000.
            Assert.Equal(-200.0, CDbl(Scalar("SELECT COALESCE(SUM(Fin_Stav_Pobaruva), 0) FROM fin_stav WHERE Fin_Stav_pershkrim = @p0 AND Fin_Stav_KonPlan_Anal_ID = '741000'", fid)), 2)
            ' The order balances.
            Assert.Equal(CDbl(Scalar("SELECT SUM(Fin_Stav_Dolzi) FROM fin_stav WHERE Fin_Stav_pershkrim = @p0", fid)), CDbl(Scalar("SELECT SUM(Fin_Stav_Pobaruva) FROM fin_stav WHERE Fin_Stav_pershkrim = @p0", fid)), 2)
        Finally
            Sql("DELETE FROM fin_stav WHERE Fin_Stav_pershkrim = @p0", fid)
            Sql("DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0", konto)
            Sql("DELETE FROM mat_findok_out WHERE Mat_FinDok_Out_Kupuvac = @p0", konto)
            Sql("DELETE FROM mat_promet WHERE MatProm_Klient_ID = @p0 OR MatProm_Klient = @p1", klient, konto)
            Sql("DELETE FROM klient WHERE Klient_ID = @p0", klient)
        End Try
    End Sub

    ' Work orders (RB95): a work order of two lines, opened as the work-order list opens a new
    ' one, is refused with the code's message while a cell holds no number (NaN), then saved with its
    ' Save button under the work-order type and listed with its total.
    <Fact>
    Public Sub WorkOrderIsSavedAndListed()
        Dim klient = NewClient("SalesRN" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Dim konto = CStr(Scalar("SELECT Klient_Konto_Sub FROM klient WHERE Klient_ID = @p0", klient))
        Dim fid As String = Nothing
        Try
            Dim msgs = OnUi(Sub()
                     ' Cleared, so the NaN check below reads a value only this form could set.
                     Jalvelix.Variables.Nacin_Print_Fid = Nothing
                     Dim f As New Jalvelix.MatEX_Prodazba_Raboten_Nalog_Stavki
                     f.Par_llojForme = "insert"
                     f.Par_llojDok = "000212"
                     f.Par_ProdMesto = "663000"
                     f.Par_Data = New Date(2001, 11, 16)
                     f.Par_BrDok = 9906
                     f.Par_Kupuvac = konto
                     f.Par_Opis = "SalesTest"
                     f.Show()
                     Application.DoEvents()
                     f.DG.Rows.Clear()
                     For r = 0 To 1
                         f.DG.Rows.Add()
                         For c = 0 To f.DG.Columns.Count - 1
                             f.DG.Item(c, r).Value = 0
                         Next
                         f.DG.Item(1, r).Value = "T921" & r
                         f.DG.Item(2, r).Value = "Sales nalog " & (r + 1)
                         f.DG.Item(3, r).Value = "KOM"
                         f.DG.Item(4, r).Value = r + 1
                         f.DG.Item(6, r).Value = 59.0
                         f.DG.Item(15, r).Value = 18.0
                         f.DG.CurrentCell = f.DG.Item(4, r)
                         f.Matematika_DDVMK_4(r)
                     Next
                     ' NaN in the second line's discount.
                     f.DG.Item(8, 1).Value = Double.NaN
                     f.Btn_Snimi.PerformClick()
                     ' The refused form stays open.
                     Assert.False(f.IsDisposed)
                     ' Nothing was saved.
                     Assert.Null(Jalvelix.Variables.Nacin_Print_Fid)
                     f.DG.Item(8, 1).Value = 0
                     f.Matematika_DDVMK_4(1)
                     f.Btn_Snimi.PerformClick()
                     fid = Jalvelix.Variables.Nacin_Print_Fid
                     Dim b As New Jalvelix.MatEX_Prodazba_Raboten_Nalog_Browse
                     b.Show()
                     b.cmb_ProdMesto.Value = "663000"
                     b.cmb_OD.Value = New Date(2001, 11, 16)
                     b.cmb_Do.Value = New Date(2001, 11, 16)
                     b.refreshGrid()
                     Dim row = b.DG.Rows.Cast(Of DataGridViewRow)().Single(Function(x) CStr(x.Cells(8).Value) = fid)
                     ' 59 + 118 = 177.
                     Assert.Equal(177.0, CDbl(row.Cells(7).Value), 2)
                     b.Close()
                 End Sub)
            Assert.Contains(msgs, Function(m) m.Contains("Проверете ги внесените податоци"))
            ' Two lines under the work-order type.
            Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM mat_stavki_isprat_out WHERE Mat_Isprat_Out_FID = @p0 AND Mat_Isprat_Out_TipDok = '000212'", fid)))
        Finally
            If fid IsNot Nothing Then
                Sql("DELETE FROM mat_stavki_isprat_out WHERE Mat_Isprat_Out_FID = @p0", fid)
                Sql("DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_FID = @p0", fid)
            End If
            Sql("DELETE FROM mat_promet WHERE MatProm_Klient_ID = @p0 OR MatProm_Klient = @p1", klient, konto)
            Sql("DELETE FROM klient WHERE Klient_ID = @p0", klient)
        End Try
    End Sub

    ' Work orders: a line whose article has no service flag (Art_Sherbim NULL) is taken as
    ' goods: it goes out of stock and its purchase value is booked with the order's total.
    <Fact>
    Public Sub WorkOrderLineWithoutServiceFlagIsIssuedAndCosted()
        ' INSERT IGNORE, since another test may already have added this tax row.
        Sql("INSERT IGNORE INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (9901, 'SalesTest 18', 18)")
        ' Retail price 50 net and 59 gross, supplier price 10 net and 11.8 gross, service flag
        ' NULL.
        Sql("INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Tatim_ID, Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV, Art_Sherbim) VALUES ('993403', '993403', 'SalesRN bez usluga', 'KOM', 9901, 50, 59, 10, 11.8, NULL)")
        Dim fid As String = Nothing
        Try
            Dim msgs = OnUi(Sub()
                     ' This setting makes work orders take goods from stock.
                     Jalvelix.My.Settings.Prg_RabNal_Zaliha = "1"
                     Dim f As New Jalvelix.MatEX_Prodazba_Raboten_Nalog_Stavki
                     f.Par_llojForme = "insert"
                     f.Par_llojDok = "000212"
                     f.Par_ProdMesto = "663000"
                     f.Par_Data = New Date(2001, 11, 16)
                     f.Par_BrDok = 9907
                     f.Show()
                     Application.DoEvents()
                     f.DG.Rows.Clear()
                     f.DG.Rows.Add()
                     ' DG_CellEndEdit is private, so it is invoked by reflection as if the user
                     ' had finished typing.
                     Dim edit = GetType(Jalvelix.MatEX_Prodazba_Raboten_Nalog_Stavki).GetMethod("DG_CellEndEdit", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                     ' The code first, then quantity 2, each followed by the end-edit handler.
                     For Each cell In {(1, "993403"), (4, "2")}
                         f.DG.CurrentCell = f.DG.Item(cell.Item1, 0)
                         f.DG.Item(cell.Item1, 0).Value = cell.Item2
                         edit.Invoke(f, {f.DG, New DataGridViewCellEventArgs(cell.Item1, 0)})
                     Next
                     f.Btn_Snimi.PerformClick()
                     fid = Jalvelix.Variables.Nacin_Print_Fid
                 End Sub)
            ' 2 pieces out of stock.
            Assert.Equal(2.0, CDbl(Scalar("SELECT SUM(Mat_Stavki_Out_Kolicina) FROM mat_stavki_out WHERE Mat_Stavki_Out_FID = @p0", fid)))
            ' The purchase side 2 × 11.8 = 23.6 is expected as −24, and the sale side 2 × 59 = 118
            ' as −118.
            Assert.Equal("-24|-118", CStr(Scalar("SELECT CONCAT_WS('|', Mat_Knig_ETnabvredSoDDV, Mat_Knig_ETprodvredsoDDV) FROM mat_knig_etu WHERE Mat_Knig_FID = @p0", fid)))
        Finally
            If fid IsNot Nothing Then
                Sql("DELETE FROM mat_stavki_isprat_out WHERE Mat_Isprat_Out_FID = @p0", fid)
                Sql("DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_FID = @p0", fid)
                Sql("DELETE FROM mat_knig_etu WHERE Mat_Knig_FID = @p0", fid)
            End If
            Sql("DELETE FROM art WHERE Art_ID = '993403'")
            Sql("DELETE FROM llojtatimesh WHERE Tatim_ID = 9901")
        End Try
    End Sub

    ' Work orders: a quantity typed on a line is checked against the stock of that line's
    ' article, not of the article entered last on another line.
    <Fact>
    Public Sub WorkOrderLineWarnsOfTheStockOfItsOwnArticle()
        Sql("INSERT IGNORE INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (9901, 'SalesTest 18', 18)")
        Sql("INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Tatim_ID) VALUES ('993401', '993401', 'SalesRN zaliha A', 'KOM', 9901), ('993402', '993402', 'SalesRN zaliha B', 'KOM', 9901)")
        ' Stock only for 993402: 10 at unit 999034.
        Sql("INSERT INTO mat_stavki_in (Mat_ST_IN_Pr1, Mat_ST_IN_Sifra, Mat_ST_IN_Kol, Mat_ST_IN_Datum) VALUES ('999034', '993402', 10, '2001-11-16')")
        Try
            Dim msgs = OnUi(Sub()
                     ' The UI culture mk makes the warning text Macedonian, as matched below.
                     Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("mk")
                     Dim f As New Jalvelix.MatEX_Prodazba_Raboten_Nalog_Stavki
                     f.Par_llojForme = "insert"
                     f.Par_llojDok = "000212"
                     f.Par_ProdMesto = "999034"
                     f.Par_Data = New Date(2001, 11, 16)
                     f.Show()
                     Application.DoEvents()
                     f.DG.Rows.Clear()
                     ' Two rows.
                     f.DG.Rows.Add(2)
                     Dim edit = GetType(Jalvelix.MatEX_Prodazba_Raboten_Nalog_Stavki).GetMethod("DG_CellEndEdit", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                     ' Both codes first, then quantity 5 on each.
                     For Each cell In {(1, 0, "993401"), (1, 1, "993402"), (4, 0, "5"), (4, 1, "5")}
                         f.DG.CurrentCell = f.DG.Item(cell.Item1, cell.Item2)
                         f.DG.Item(cell.Item1, cell.Item2).Value = cell.Item3
                         edit.Invoke(f, {f.DG, New DataGridViewCellEventArgs(cell.Item1, cell.Item2)})
                     Next
                     f.Close()
                 End Sub)
            ' Only one stock warning.
            Assert.Equal(1, msgs.Where(Function(m) m.Contains("Нема залиха")).Count())
            ' It names 993401, which has no stock; 993402 has 10.
            Assert.Contains(msgs, Function(m) m.Contains("Нема залиха за артиклот: 993401"))
        Finally
            Sql("DELETE FROM mat_stavki_in WHERE Mat_ST_IN_Pr1 = '999034'")
            Sql("DELETE FROM art WHERE Art_ID IN ('993401', '993402')")
            Sql("DELETE FROM llojtatimesh WHERE Tatim_ID = 9901")
        End Try
    End Sub

    ' Monthly invoicing (RB145): the list's New button makes a monthly invoice (663556) for
    ' each of two customers through the invoice header and lines, the second with a service and goods
    ' at the zero rate besides; one opened from the list is changed (quantity 1 to 2) and saved; Книжи
    ' posts the month of the list's last day: each invoice to its customer under journal type 146, the
    ' zero-rate amounts credited to their accounts, so the entry balances. None of them is posted as an
    ' invoice of its own.
    <Fact>
    Public Sub MonthlyInvoicesAreMadeChangedAndPostedForTheListsMonth()
        ' Two accounts, starting with 9 and 8.
        Dim konta = {"9" & New Random().Next(10000, 99999), "8" & New Random().Next(10000, 99999)}
        For Each konto In konta
            ' @p0 is used twice, so name and sub-account are the same.
            Sql("INSERT INTO klient (Klient_Emri, Klient_Konto_Sub, Klient_KD, Klient_Konto_Zemja, Klient_Vendi) VALUES (@p0, @p0, 'K', 'D', 'Skopje')", konto)
        Next
        Try
            Dim msgs = OnUi(Sub()
                     Jalvelix.My.Settings.Prg_Fin_Subanalitika = 1
                     Dim b As New Jalvelix.Mat_EX_Mesecna_Faktura_Browse
                     b.Show()
                     ' The period covers one whole month.
                     b.cmb_OD.Value = New Date(1999, 3, 1)
                     b.cmb_Do.Value = New Date(1999, 3, 31)
                     For Each konto In konta
                         ' an invoice's FID is the second it is saved in (Krijo_FID): the two are made a second apart
                         Threading.Thread.Sleep(1000)
                         ' New opens the header, whose continue opens the lines form; both are
                         ' answered in nested calls.
                         Answer(Of Jalvelix.MatEX_Prodazba_Izlezna_Faktura_Par)(Sub() b.btn_new.PerformClick(),
                             Sub(h)
                                 h.cmb_ProdMesto.Value = "663000"
                                 h.cmb_Kupuvac.Value = konto
                                 h.cmb_data.Value = New Date(1999, 3, 15)
                                 Answer(Of Jalvelix.MatEX_Prodazba_Izlezni_Fakturi_Stavki)(Sub() h.btn_prodolzi.PerformClick(),
                                     Sub(f)
                                         ' First line: 1 at 118.
                                         OneLine(f, "T9301", "Sales mesecno", 1)
                                         If konto = konta(1) Then
                                             ' the second invoice also sells a service and goods at the zero rate, 50 each
                                             For Each usluga In {True, False}
                                                 ' Rows.Add returns the new row's index.
                                                 Dim r = f.DG.Rows.Add()
                                                 For c = 0 To f.DG.Columns.Count - 1
                                                     f.DG.Item(c, r).Value = 0
                                                 Next
                                                 f.DG.Item(1, r).Value = "T9302"
                                                 f.DG.Item(2, r).Value = "Sales mesecno 0%"
                                                 f.DG.Item(3, r).Value = "KOM"
                                                 f.DG.Item(4, r).Value = 1
                                                 f.DG.Item(6, r).Value = 50.0
                                                 f.Matematika_DDVMK_4(r)
                                                 ' The service flag is set after the recompute: True
                                                 ' for one line, False for the other.
                                                 f.DG.Item(14, r).Value = usluga
                                             Next
                                         End If
                                         f.mat_Shumat_Gjithsej()
                                         f.Btn_Snimi.PerformClick()
                                     End Sub)
                             End Sub)
                     Next
                     ' Both customers are listed; column 5 holds the customer.
                     Assert.Equal(2, b.DG.Rows.Cast(Of DataGridViewRow)().Count(Function(r) konta.Contains(CStr(r.Cells(5).Value))))
                     ' Selects the first customer's row.
                     b.DG.CurrentCell = b.DG.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(5).Value) = konta(0)).Cells(1)
                     Answer(Of Jalvelix.MatEX_Prodazba_Izlezni_Fakturi_Stavki)(Sub() b.btn_update.PerformClick(),
                         Sub(f)
                             ' The reopened line shows quantity 1, changed to 2.
                             Assert.Equal(1.0, CDbl(f.DG.Item(4, 0).Value))
                             f.DG.CurrentCell = f.DG.Item(4, 0)
                             f.DG.Item(4, 0).Value = 2
                             f.Matematika_DDVMK_4(0)
                             f.mat_Shumat_Gjithsej()
                             f.Btn_Snimi.PerformClick()
                         End Sub)
                     Answer(Of Jalvelix.Mat_EX_Mesecna_Faktura_Fin_Par)(Sub() b.btn_post.PerformClick(),
                         Sub(f)
                             ' The posting dialog's unit and accounts.
                             f.cmb_ProdMesto.Value = "663000"
                             f.cmb_subAnal.Value = "120000"
                             f.cmb_7_18.Value = "740018"
                             f.cmb_7_0.Value = "740000"
                             f.cmb_Usluga0.Value = "740200"
                             f.btn_prodolzi.PerformClick()
                         End Sub)
                     b.Close()
                 End Sub)
            Assert.Empty(msgs)
            ' The first customer's line: 2 × 118 = 236.
            Assert.Equal(236.0, CDbl(Scalar("SELECT SUM(Mat_Stavki_Out_IznosSoDDV) FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0 AND Mat_Stavki_Out_TipDok = '663556' AND Mat_Stavki_Out_ProdMesto = '663000'", konta(0))), 2)
            ' No movements: neither invoice was posted as an invoice of its own.
            Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM mat_promet WHERE MatProm_Klient IN (@p0, @p1)", konta(0), konta(1))))
            ' Two customer rows under journal type 146.
            Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM fin_stav WHERE Fin_Stav_tip_nal_ID = 146 AND Fin_Stav_Godina = 1999 AND Fin_Stav_Mesec = 3 AND Fin_Stav_SubAnal IN (@p0, @p1) AND Fin_Stav_KonPlan_Anal_ID = '120000'", konta(0), konta(1))))
            ' The first customer owes 236.
            Assert.Equal(236.0, CDbl(Scalar("SELECT SUM(Fin_Stav_Dolzi) FROM fin_stav WHERE Fin_Stav_tip_nal_ID = 146 AND Fin_Stav_Godina = 1999 AND Fin_Stav_SubAnal = @p0 AND Fin_Stav_KonPlan_Anal_ID = '120000'", konta(0))), 2)
            ' 740018: 200 from the first customer and 100 from the second, 300 in all.
            Assert.Equal(300.0, CDbl(Scalar("SELECT SUM(Fin_Stav_Pobaruva) FROM fin_stav WHERE Fin_Stav_tip_nal_ID = 146 AND Fin_Stav_Godina = 1999 AND Fin_Stav_SubAnal IN (@p0, @p1) AND Fin_Stav_KonPlan_Anal_ID = '740018'", konta(0), konta(1))), 2)
            ' the zero-rate goods and service are credited to the accounts chosen for them, so the month's entry balances
            Assert.Equal("50/50", CStr(Scalar("SELECT CONCAT(SUM(IF(Fin_Stav_KonPlan_Anal_ID = '740000', Fin_Stav_Pobaruva, 0)), '/', SUM(IF(Fin_Stav_KonPlan_Anal_ID = '740200', Fin_Stav_Pobaruva, 0))) FROM fin_stav WHERE Fin_Stav_tip_nal_ID = 146 AND Fin_Stav_Godina = 1999")))
            ' The month's entry balances to two decimal places.
            Assert.Equal(0.0, CDbl(Scalar("SELECT ROUND(SUM(Fin_Stav_Dolzi) - SUM(Fin_Stav_Pobaruva), 2) FROM fin_stav WHERE Fin_Stav_tip_nal_ID = 146 AND Fin_Stav_Godina = 1999")))
        Finally
            ' Cleanup by journal type and year.
            Sql("DELETE FROM fin_stav WHERE Fin_Stav_tip_nal_ID = 146 AND Fin_Stav_Godina = 1999")
            Sql("DELETE FROM mat_knig_etu WHERE Mat_knig_TipDok = '663556' AND YEAR(Mat_Knig_Datum) = 1999")
            Sql("DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac IN (@p0, @p1)", konta(0), konta(1))
            Sql("DELETE FROM klient WHERE Klient_Konto_Sub IN (@p0, @p1)", konta(0), konta(1))
        End Try
    End Sub

    ' Online transfer (RB143): a transfer of two lines from the list's unit to the receiving
    ' unit, started from the list's New button, is refused with the code's message while a cell holds
    ' no number (NaN); saved, it issues the goods from the sending unit, receives them into the other
    ' and the sending unit's list shows it with its total. A third line whose margin is no number stops the
    ' save there with its message, after its outgoing line was written: that line is removed again (it stayed
    ' without its incoming one), and no trade book entries are booked for the lines that were not all
    ' saved (they were, with the full total). With VAT and prices kept per unit, an article
    ' that the sending unit keeps no price for comes in at its retail price, net in column 5 and gross in 6.
    ' A sending or receiving unit whose account is none of the five that the line recalculation knows keeps
    ' each line's own columns of that side.
    <Fact>
    Public Sub OnlineTransferIssuesAndReceivesTheGoods()
        ' Receiving unit '6639' plus two random digits.
        Dim prima = "6639" & New Random().Next(10, 99)
        Sql("INSERT INTO njesia_pune (NjesiaPune_Konto, NjesiaPune_Emri) VALUES (@p0, 'SalesOE')", prima)
        Dim ceni As Double() = Nothing, prodazni As New List(Of Double)
        Try
            Sql("INSERT IGNORE INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (9901, 'SalesTest 18', 18)")
            Sql("INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Tatim_ID, Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV) VALUES ('993444', '993444', 'Sales prenos OE', 'KOM', 9901, 100, 118)")
            Dim msgs = OnUi(Sub()
                     Dim b As New Jalvelix.MatEX_PrenosOnline_Browse
                     b.Show()
                     Application.DoEvents()
                     b.cmb_ProdMesto.Value = "663000"
                     b.cmb_Prima.Value = prima
                     b.cmb_OD.Value = Today
                     b.cmb_Do.Value = Today
                     Dim dialogs As New List(Of Form)
                     Dim timer As New System.Windows.Forms.Timer With {.Interval = 300}
                     AddHandler timer.Tick, Sub()
                                                ' The transfer's lines window.
                                                For Each f In Application.OpenForms.OfType(Of Jalvelix.MatEX_PLT_Stavki)().ToList()
                                                    timer.Stop()
                                                    dialogs.Add(f)
                                                    f.DG.Rows.Clear()
                                                    ' Three lines, quantities 2, 3 and 4 at 100:
                                                    ' 200/236, 300/354 and 400/472.
                                                    For r = 0 To 2
                                                        f.DG.Rows.Add()
                                                        For c = 0 To f.DG.Columns.Count - 1
                                                            f.DG.Item(c, r).Value = 0
                                                        Next
                                                        f.DG.Item(0, r).Value = r + 1
                                                        f.DG.Item(1, r).Value = "T931" & r
                                                        f.DG.Item(2, r).Value = "Sales prenos " & (r + 1)
                                                        f.DG.Item(3, r).Value = "KOM"
                                                        f.DG.Item(4, r).Value = r + 2
                                                        f.DG.Item(5, r).Value = 100.0
                                                        f.DG.Item(9, r).Value = 100.0
                                                        f.DG.Item(11, r).Value = 100.0 * (r + 2)
                                                        f.DG.Item(12, r).Value = 118.0 * (r + 2)
                                                        f.DG.Item(15, r).Value = 18.0
                                                    Next
                                                    ' The third line's column 16 is 'x', a margin that
                                                    ' is no number, which stops the save at that line.
                                                    f.DG.Item(16, 2).Value = "x"
                                                    ' NaN in the second line's discount.
                                                    f.DG.Item(8, 1).Value = Double.NaN
                                                    f.Btn_Snimi.PerformClick()
                                                    ' Zeroed before the second Save.
                                                    f.DG.Item(8, 1).Value = 0
                                                    f.Btn_Snimi.PerformClick()
                                                Next
                                            End Sub
                     timer.Start()
                     b.btn_new.PerformClick()
                     timer.Stop()
                     For Each d In dialogs.Distinct().ToList() : d.Dispose() : Next
                     b.refreshGrid()
                     ' One transfer row for the receiving unit.
                     Assert.Equal(1, b.DG.Rows.Cast(Of DataGridViewRow)().Count(Function(x) CStr(x.Cells(5).Value) = prima))
                     Dim row = b.DG.Rows.Cast(Of DataGridViewRow)().Single(Function(x) CStr(x.Cells(5).Value) = prima)
                     ' The total is 590 = 236 + 354, from the first two lines.
                     Assert.Equal(590.0, CDbl(row.Cells(9).Value), 2)
                     b.Close()
                     ' the schema upgrade that the login runs makes the per-unit price and stock tables
                     Jalvelix.Mod_Ndrime_Ne_Baze.Ndro_Databazat()
                     Dim edbMK = Jalvelix.My.Settings.Firma_EdbMK, cenaOE = Jalvelix.My.Settings.Prg_Cena_Org_ED
                     Jalvelix.My.Settings.Firma_EdbMK = "1"
                     Jalvelix.My.Settings.Prg_Cena_Org_ED = "1"
                     ' The transfer lines window, made directly.
                     Dim p As New Jalvelix.MatEX_PLT_Stavki With {.Par_llojFormulari = "ONLINEprenos", .Par_llojforme = "Insert", .Par_TipDok = "663444", .Par_dobavuvac = prima, .Par_Pr1 = "663000", .Par_Datanal = Now, .Par_FakturaBr = ""}
                     p.Show()
                     p.DG.Rows.Clear()
                     p.DG.Rows.Add()
                     p.DG.CurrentCell = p.DG.Item(1, 0)
                     ' An article the sending unit keeps no price for.
                     p._Art_ID_Prenos("993444")
                     ' Net 100 and gross 118, from its retail price.
                     ceni = {Math.Round(CDbl(p.DG.Item(5, 0).Value), 2), Math.Round(CDbl(p.DG.Item(6, 0).Value), 2)}
                     p.Close()
                     Jalvelix.My.Settings.Firma_EdbMK = edbMK
                     Jalvelix.My.Settings.Prg_Cena_Org_ED = cenaOE
                     ' Two pairs: 663000 to 351000, then 351000 to the receiving unit.
                     For Each par In {({"663000", "351000"}), ({"351000", prima})}
                         Dim q As New Jalvelix.MatEX_PLT_Stavki With {.Par_llojFormulari = "ONLINEprenos", .Par_llojforme = "Insert", .Par_TipDok = "663444", .Par_dobavuvac = par(1), .Par_Pr1 = par(0), .Par_Datanal = Now, .Par_FakturaBr = ""}
                         q.Show()
                         q.DG.Rows.Clear()
                         For r = 0 To 1
                             q.DG.Rows.Add()
                             For c = 0 To q.DG.Columns.Count - 1 : q.DG.Item(c, r).Value = 0 : Next
                             q.DG.Item(4, r).Value = 2
                             q.DG.Item(5, r).Value = 100.0
                             ' Sale price 150 and 300 by row.
                             q.DG.Item(11, r).Value = 150.0 * (r + 1)
                             ' Column 18 120 and 240 by row.
                             q.DG.Item(18, r).Value = 120.0 * (r + 1)
                             q.Matematika_DDVMK_4_5_7(r)
                         Next
                         ' The first line's column 18 typed as 150 and recomputed.
                         q.DG.Item(18, 0).Value = 150.0
                         q.Matematika_DDVMK_18(0)
                         ' Collects column 18 and then column 11 for rows 0 and 1: four values per
                         ' pair.
                         prodazni.AddRange({18, 11}.SelectMany(Function(c) {CDbl(q.DG.Item(c, 0).Value), CDbl(q.DG.Item(c, 1).Value)}))
                         q.Close()
                     Next
                 End Sub)
            Assert.Equal({100.0, 118.0}, ceni)
            ' a receiving unit whose account is none of the five the recalculation knows: each line keeps its own sale price,
            ' also one typed (150), while its cost columns follow its quantity; a sending unit of such an account: each line
            ' keeps its own cost columns (they got those of the line computed before, or 0 in a window just opened)
            Assert.Equal({150.0, 240.0, 200.0, 200.0, 150.0, 0.0, 150.0, 300.0}, prodazni.ToArray())
            ' The NaN refusal.
            Assert.Contains(msgs, Function(m) m.Contains("Проверете ги внесените податоците"))
            ' Two outgoing lines; the third was removed.
            Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM mat_stavki_out WHERE Mat_Stavki_Out_TipDok = '663444' AND Mat_Stavki_Out_ProdMesto = '663000' AND Mat_Stavki_Out_Kupuvac = @p0", prima)))
            ' 2 + 3 = 5 received.
            Assert.Equal(5.0, CDbl(Scalar("SELECT SUM(Mat_ST_IN_Kol) FROM mat_stavki_in WHERE Mat_ST_IN_TipDok = '663444' AND Mat_ST_IN_Pr1 = @p0", prima)))
            ' No trade-book entries.
            Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM mat_knig_etu WHERE Mat_knig_TipDok = '663444' AND Mat_Knig_ProdMesto = @p0", prima)))
        Finally
            Sql("DELETE FROM mat_knig_etu WHERE Mat_knig_TipDok = '663444' AND Mat_Knig_ProdMesto IN ('663000', @p0)", prima)
            Sql("DELETE FROM mat_stavki_in WHERE Mat_ST_IN_TipDok = '663444' AND Mat_ST_IN_Pr1 = @p0", prima)
            Sql("DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_TipDok = '663444' AND Mat_Stavki_Out_Kupuvac = @p0", prima)
            Sql("DELETE FROM njesia_pune WHERE NjesiaPune_Konto = @p0", prima)
            Sql("DELETE FROM art WHERE Art_ID = '993444'")
            Sql("DELETE FROM llojtatimesh WHERE Tatim_ID = 9901")
        End Try
    End Sub

    ' Outgoing invoice (RB16): an invoice of two lines saved with the form's Print button asks how
    ' to print, shows the print, and then is posted: the customer owes the total and the till has it.
    <Fact>
    Public Sub InvoiceSavedFromItsPrintButtonIsPosted()
        Dim klient = NewClient("SalesPrn" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Dim konto = CStr(Scalar("SELECT Klient_Konto_Sub FROM klient WHERE Klient_ID = @p0", klient))
        Dim opened As New List(Of String)
        Try
            Dim msgs = OnUi(Sub()
                     Jalvelix.My.Settings.Prg_Fin_Subanalitika = 1
                     Dim f As New Jalvelix.MatEX_Prodazba_Izlezni_Fakturi_Stavki
                     f.Par_llojForme = "Insert"
                     f.Par_TipDok = "663550"
                     f.Par_ProdaznoMesto = "663000"
                     f.Par_Kupuvac = konto
                     f.Par_DatumOD = New Date(2001, 11, 20)
                     f.Par_DatumDO = New Date(2001, 11, 30)
                     f.Par_BrDok = 9907
                     f.Par_FakturaBr = "9907/2001"
                     f.Par_RokDena = 10
                     f.Par_Opis = "SalesTest"
                     f.Show()
                     Application.DoEvents()
                     f.DG.Rows.Clear()
                     For r = 0 To 1
                         f.DG.Rows.Add()
                         For c = 0 To f.DG.Columns.Count - 1
                             f.DG.Item(c, r).Value = 0
                         Next
                         f.DG.Item(1, r).Value = "T932" & r
                         f.DG.Item(2, r).Value = "Sales pecati " & (r + 1)
                         f.DG.Item(3, r).Value = "KOM"
                         f.DG.CurrentCell = f.DG.Item(4, r)
                         f.DG.Item(4, r).Value = r + 1
                         f.DG.Item(6, r).Value = 118.0
                         f.DG.Item(15, r).Value = 18.0
                         f.Matematika_DDVMK_4(r)
                     Next
                     f.mat_Shumat_Gjithsej()
                     Dim dialogs As New List(Of Form)
                     Dim timer As New System.Windows.Forms.Timer With {.Interval = 300}
                     AddHandler timer.Tick, Sub()
                                                For Each w As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                                    If Not w.Visible Then Continue For
                                                    If TypeOf w Is Jalvelix.MatEX_Prodazba_Select_PrintFisk Then
                                                        opened.Add(w.GetType().Name)
                                                        dialogs.Add(w)
                                                        DirectCast(w, Jalvelix.MatEX_Prodazba_Select_PrintFisk).b_Pecati.PerformClick()
                                                    ElseIf TypeOf w Is Jalvelix.MatEX_Prodazba_Print Then
                                                        opened.Add(w.GetType().Name)
                                                        dialogs.Add(w)
                                                        w.Close()
                                                    End If
                                                Next
                                            End Sub
                     timer.Start()
                     f.Btn_Print.PerformClick()
                     timer.Stop()
                     For Each d In dialogs.Distinct().ToList() : d.Dispose() : Next
                 End Sub)
            ' The choice dialog first, then the print.
            Assert.Equal({"MatEX_Prodazba_Select_PrintFisk", "MatEX_Prodazba_Print"}, opened.ToArray())
            Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0 AND Mat_Stavki_Out_TipDok = '663550'", konto)))
            ' 118 + 236 = 354 owed.
            Assert.Equal(354.0, CDbl(Scalar("SELECT SUM(MatProm_Dolzi) FROM mat_promet WHERE MatProm_Klient = @p0 AND MatProm_TipDok = '663550'", konto)), 2)
            ' 354 credited under 102550.
            Assert.Equal(354.0, CDbl(Scalar("SELECT SUM(MatProm_Pobaruva) FROM mat_promet WHERE MatProm_Klient = @p0 AND MatProm_TipDok = '102550'", konto)), 2)
        Finally
            Sql("DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0", konto)
            Sql("DELETE FROM mat_findok_out WHERE Mat_FinDok_Out_Kupuvac = @p0", konto)
            Sql("DELETE FROM mat_promet WHERE MatProm_Klient_ID = @p0 OR MatProm_Klient = @p1", klient, konto)
            Sql("DELETE FROM klient WHERE Klient_ID = @p0", klient)
        End Try
    End Sub

    ' Outgoing invoice (RB16): an invoice saved (Print button, save only) and opened again as the
    ' invoice list opens it for an update shows its two lines; a quantity changed and saved again
    ' replaces the lines and the customer's debt instead of adding to them.
    <Fact>
    Public Sub UpdatedInvoiceReplacesItsLinesAndDebt()
        Dim klient = NewClient("SalesUpd" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Dim konto = CStr(Scalar("SELECT Klient_Konto_Sub FROM klient WHERE Klient_ID = @p0", klient))
        Sql("INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Paket_Sasia, Art_Cmimi_Plan_Furn, Art_Cmimi_Pakic_DDV, Art_Cmimi_Pakic, Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV) VALUES ('T9330', 'T9330', 'Sales update 1', 'KOM', 0, 0, 118, 100, 0, 0), ('T9331', 'T9331', 'Sales update 2', 'KOM', 0, 0, 118, 100, 0, 0)")
        Try
            Dim msgs = OnUi(Sub()
                     Jalvelix.My.Settings.Prg_Fin_Subanalitika = 1
                     Dim dialogs As New List(Of Form)
                     Dim timer As New System.Windows.Forms.Timer With {.Interval = 300}
                     AddHandler timer.Tick, Sub()
                                                For Each w In Application.OpenForms.OfType(Of Jalvelix.MatEX_Prodazba_Select_PrintFisk)().ToList()
                                                    ' b_Snimi chooses to save only.
                                                    If w.Visible Then dialogs.Add(w) : w.b_Snimi.PerformClick()
                                                Next
                                            End Sub
                     timer.Start()
                     Dim fid As String = Nothing
                     For Each mode In {"Insert", "Update"}
                         Dim f As New Jalvelix.MatEX_Prodazba_Izlezni_Fakturi_Stavki
                         f.Par_llojForme = mode
                         ' Nothing on the first pass, the first save's FID on the second.
                         f.Par_OldFID = fid
                         f.Par_TipDok = "663550"
                         f.Par_ProdaznoMesto = "663000"
                         f.Par_Kupuvac = konto
                         f.Par_DatumOD = New Date(2001, 11, 22)
                         f.Par_DatumDO = New Date(2001, 11, 30)
                         f.Par_BrDok = 9908
                         f.Par_FakturaBr = "9908/2001"
                         f.Par_RokDena = 8
                         f.Par_Opis = "SalesTest"
                         f.Show()
                         Application.DoEvents()
                         If mode = "Insert" Then
                             f.DG.Rows.Clear()
                             For r = 0 To 1
                                 f.DG.Rows.Add()
                                 For c = 0 To f.DG.Columns.Count - 1
                                     f.DG.Item(c, r).Value = 0
                                 Next
                                 f.DG.Item(0, r).Value = r + 1
                                 f.DG.Item(1, r).Value = "T933" & r
                                 f.DG.Item(2, r).Value = "Sales update " & (r + 1)
                                 f.DG.Item(3, r).Value = "KOM"
                                 f.DG.Item(22, r).Value = ""
                                 f.DG.CurrentCell = f.DG.Item(4, r)
                                 f.DG.Item(4, r).Value = r + 1
                                 f.DG.Item(6, r).Value = 118.0
                                 f.DG.Item(15, r).Value = 18.0
                                 f.Matematika_DDVMK_4(r)
                             Next
                         Else
                             ' The reloaded codes T9330 and T9331.
                             Assert.Equal({"T9330", "T9331"}, Cells(f.DG, 1))
                             f.DG.CurrentCell = f.DG.Item(4, 1)
                             ' Quantity 3: 118 + 354 = 472.
                             f.DG.Item(4, 1).Value = 3
                             f.Matematika_DDVMK_4(1)
                         End If
                         f.mat_Shumat_Gjithsej()
                         f.Btn_Print.PerformClick()
                         ' The newest FID, for the next pass.
                         fid = CStr(Scalar("SELECT MAX(Mat_Stavki_Out_FID) FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0", konto))
                     Next
                     timer.Stop()
                     For Each d In dialogs.Distinct().ToList() : d.Dispose() : Next
                 End Sub)
            ' Two lines.
            Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0", konto)))
            ' 472 with VAT.
            Assert.Equal(472.0, CDbl(Scalar("SELECT SUM(Mat_Stavki_Out_IznosSoDDV) FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0", konto)), 2)
            ' A debt of 472, not 354 + 472.
            Assert.Equal(472.0, CDbl(Scalar("SELECT SUM(MatProm_Dolzi) FROM mat_promet WHERE MatProm_Klient = @p0 AND MatProm_TipDok = '663550'", konto)), 2)
        Finally
            Sql("DELETE FROM art WHERE Art_ID IN ('T9330', 'T9331')")
            Sql("DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0", konto)
            Sql("DELETE FROM mat_findok_out WHERE Mat_FinDok_Out_Kupuvac = @p0", konto)
            Sql("DELETE FROM mat_promet WHERE MatProm_Klient_ID = @p0 OR MatProm_Klient = @p1", klient, konto)
            Sql("DELETE FROM klient WHERE Klient_ID = @p0", klient)
        End Try
    End Sub

    ' Outgoing invoice paid in cash (RB16): an invoice of two lines saved from its
    ' Print button as paid in cash opens the cash-book entry with the invoice's amount and customer;
    ' saved, the cash book has the receipt, the invoice is marked paid and the customer owes nothing.
    <Fact>
    Public Sub InvoicePaidInCashAtSaveGoesToTheCashBook()
        Dim klient = NewClient("SalesGot" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Dim konto = CStr(Scalar("SELECT Klient_Konto_Sub FROM klient WHERE Klient_ID = @p0", klient))
        Dim fid As String = Nothing
        Try
            Dim msgs = OnUi(Sub()
                     Jalvelix.My.Settings.Prg_Fin_Subanalitika = 1
                     Dim f As New Jalvelix.MatEX_Prodazba_Izlezni_Fakturi_Stavki
                     f.Par_llojForme = "Insert"
                     f.Par_TipDok = "663550"
                     f.Par_ProdaznoMesto = "663000"
                     f.Par_Kupuvac = konto
                     f.Par_DatumOD = New Date(2001, 11, 24)
                     f.Par_DatumDO = New Date(2001, 11, 24)
                     f.Par_BrDok = 9909
                     f.Par_FakturaBr = "9909/2001"
                     f.Par_RokDena = 0
                     f.Par_Opis = "SalesTest"
                     f.Show()
                     Application.DoEvents()
                     f.DG.Rows.Clear()
                     For r = 0 To 1
                         f.DG.Rows.Add()
                         For c = 0 To f.DG.Columns.Count - 1
                             f.DG.Item(c, r).Value = 0
                         Next
                         f.DG.Item(1, r).Value = "T934" & r
                         f.DG.Item(2, r).Value = "Sales gotovina " & (r + 1)
                         f.DG.Item(3, r).Value = "KOM"
                         f.DG.CurrentCell = f.DG.Item(4, r)
                         f.DG.Item(4, r).Value = r + 1
                         f.DG.Item(6, r).Value = 118.0
                         f.DG.Item(15, r).Value = 18.0
                         f.Matematika_DDVMK_4(r)
                     Next
                     f.mat_Shumat_Gjithsej()
                     Dim dialogs As New List(Of Form)
                     Dim timer As New System.Windows.Forms.Timer With {.Interval = 300}
                     AddHandler timer.Tick, Sub()
                                                For Each w As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                                    If Not w.Visible Then Continue For
                                                    If TypeOf w Is Jalvelix.MatEX_Prodazba_Select_PrintFisk Then
                                                        dialogs.Add(w)
                                                        ' b_Deviza, the button this flow uses for paid in
                                                        ' cash.
                                                        DirectCast(w, Jalvelix.MatEX_Prodazba_Select_PrintFisk).b_Deviza.PerformClick()
                                                    ElseIf TypeOf w Is Jalvelix.MatEX_Financii_Blagajna_Par Then
                                                        dialogs.Add(w)
                                                        Dim blg = DirectCast(w, Jalvelix.MatEX_Financii_Blagajna_Par)
                                                        ' 354.
                                                        Assert.Equal(354.0, CDbl(blg.t_iznos.Value), 2)
                                                        blg.btn_save.PerformClick()
                                                        If w.Visible Then w.Close()
                                                    End If
                                                Next
                                            End Sub
                     timer.Start()
                     f.Btn_Print.PerformClick()
                     timer.Stop()
                     For Each d In dialogs.Distinct().ToList() : d.Dispose() : Next
                     fid = CStr(Scalar("SELECT MAX(Mat_Stavki_Out_FID) FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0", konto))
                 End Sub)
            Assert.Empty(msgs)
            ' The receipt of 354 under 663801 with the invoice's FID.
            Assert.Equal(354.0, CDbl(Scalar("SELECT SUM(MatProm_Dolzi) FROM mat_promet WHERE MatProm_TipDok = '663801' AND MatProm_FID = @p0", fid)), 2)
            ' Both lines are marked paid.
            Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM mat_stavki_out WHERE Mat_Stavki_Out_FID = @p0 AND Mat_Stavki_Out_Plateno = 1", fid)))
            ' Debt and credit cancel to 0.
            Assert.Equal(0.0, CDbl(Scalar("SELECT SUM(MatProm_Dolzi - MatProm_Pobaruva) FROM mat_promet WHERE MatProm_Klient = @p0 AND MatProm_TipDok = '663550'", konto)), 2)
        Finally
            Sql("DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0", konto)
            Sql("DELETE FROM mat_findok_out WHERE Mat_FinDok_Out_Kupuvac = @p0", konto)
            If fid IsNot Nothing Then Sql("DELETE FROM mat_promet WHERE MatProm_FID = @p0", fid)
            Sql("DELETE FROM mat_promet WHERE MatProm_Klient_ID = @p0 OR MatProm_Klient = @p1", klient, konto)
            Sql("DELETE FROM klient WHERE Klient_ID = @p0", klient)
        End Try
    End Sub

    ' Foreign-currency invoice (RB130): each line's price after discount is carried into the
    ' currency by the rate; the lines are saved with both amounts and the customer owes the total.
    <Fact>
    Public Sub ForeignCurrencyInvoiceIsSavedInBothCurrencies()
        Dim klient = NewClient("SalesDev" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Dim konto = CStr(Scalar("SELECT Klient_Konto_Sub FROM klient WHERE Klient_ID = @p0", klient))
        Try
            Dim msgs = OnUi(Sub()
                     Jalvelix.My.Settings.Prg_Fin_Subanalitika = 1
                     Dim f As New Jalvelix.MatEX_DeviznaFakturi_Stavki
                     f.Par_llojForme = "Insert"
                     f.Par_TipDok = "663700"
                     f.Par_ProdaznoMesto = "663000"
                     f.Par_Kupuvac = konto
                     f.Par_DatumOD = New Date(2001, 10, 15)
                     f.Par_BrDok = 9903
                     f.Par_FakturaBr = "9903/2001"
                     f.Par_Valuta = "EUR"
                     ' Rate 61.5.
                     f.Par_Kurs = 61.5
                     f.Par_Opis = "SalesTest"
                     f.Show()
                     Application.DoEvents()
                     f.DG.Rows.Clear()
                     For r = 0 To 1
                         f.DG.Rows.Add()
                         For c = 0 To f.DG.Columns.Count - 1
                             f.DG.Item(c, r).Value = 0
                         Next
                         f.DG.Item(1, r).Value = "T930" & r
                         f.DG.Item(2, r).Value = "Sales devizna " & (r + 1)
                         f.DG.Item(3, r).Value = "KOM"
                         ' Quantity 3 and price 100; discount 0 % on the first line and 10 % on
                         ' the second.
                         f.DG.Item(4, r).Value = 3
                         f.DG.Item(5, r).Value = 100.0
                         f.DG.Item(6, r).Value = 10.0 * r
                         f.DG.CurrentCell = f.DG.Item(4, r)
                         f.Matematika_DDVMK_4(r)
                     Next
                     ' 100 less 10% is 90 a piece: 1.4634 EUR at 61.5
                     Assert.Equal(1.4634, CDbl(f.DG.Item(9, 1).Value), 4)
                     ' 3 × 90 = 270.
                     Assert.Equal(270.0, CDbl(f.DG.Item(10, 1).Value), 4)
                     f.mat_Shumat_Gjithsej()
                     ' 300 + 270 = 570.
                     Assert.Equal(570.0, CDbl(f.VV_Vkupno.Value), 2)
                     f.Incizo_BTN_F9()
                     f.Close()
                     ' the list shows it with its currency, VAT-free
                     Dim b As New Jalvelix.MatEX_DeviznaFakturi_Browse
                     b.Show()
                     b.cmb_OD.Value = New Date(2001, 10, 15)
                     b.cmb_Do.Value = New Date(2001, 10, 15)
                     b.refreshGrid()
                     Dim red = b.DG.Rows.Cast(Of DataGridViewRow)().Single(Function(x) CStr(x.Cells(5).Value) = konto)
                     ' Column 8 VAT 0, column 9 total 570.
                     Assert.Equal({0.0, 570.0}, {CDbl(red.Cells(8).Value), Math.Round(CDbl(red.Cells(9).Value), 2)})
                     ' Column 16 the currency.
                     Assert.Equal("EUR", CStr(red.Cells(16).Value))
                     b.Close()
                 End Sub)
            Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0 AND Mat_Stavki_Out_TipDok = '663700'", konto)))
            Assert.Equal(570.0, CDbl(Scalar("SELECT SUM(Mat_Stavki_Out_IznosBezDDV) FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0", konto)), 2)
            ' 300 / 61.5 + 270 / 61.5 = 4.8780 + 4.3902 = 9.2683.
            Assert.Equal(9.2683, CDbl(Scalar("SELECT SUM(Mat_Stavki_Out_Dev_Iznos) FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0", konto)), 3)
            Assert.Equal(570.0, CDbl(Scalar("SELECT SUM(MatProm_Dolzi) FROM mat_promet WHERE MatProm_Klient = @p0 AND MatProm_TipDok = '663700'", konto)), 2)
            Assert.Empty(msgs)
            ' a new one with the database out of reach: the first line's error is the only line error shown and nothing is
            ' posted; opened to change, with the second line's price no number: the save stops there, posting no total
            Dim fid = CStr(Scalar("SELECT MAX(Mat_Stavki_Out_FID) FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0", konto))
            ' OnUi resets DBConnStr at the start of each pass, so the unreachable port of the
            ' Insert pass does not carry over.
            For Each pass In {"Insert", "Update"}
                msgs = OnUi(Sub()
                         Dim f As New Jalvelix.MatEX_DeviznaFakturi_Stavki With {.Par_llojForme = pass, .Par_TipDok = "663700", .Par_ProdaznoMesto = "663000", .Par_Kupuvac = konto, .Par_DatumOD = New Date(2001, 10, 15), .Par_BrDok = 9903, .Par_OldFID = fid, .Par_Kurs = 61.5}
                         f.Show()
                         Application.DoEvents()
                         ' Update: the second line's price is 'x'. Insert: two rows of quantity 1,
                         ' then the port is switched to 1 for the save.
                         If pass = "Update" Then f.DG.Item(5, 1).Value = "x" Else f.DG.Rows.Add(2) : f.DG.Item(4, 0).Value = 1 : f.DG.Item(4, 1).Value = 1 : Jalvelix.My.Settings.DBConnStr = Db.Replace("Port=3306", "Port=1")
                         f.Incizo_BTN_F9()
                         f.Close()
                     End Sub)
                ' Insert: exactly one message naming Insert_Incizo_Stavki.
                If pass = "Insert" Then Assert.Single(msgs.Where(Function(m) m.Contains("Insert_Incizo_Stavki")))
            Next
            ' One line remains.
            Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0", konto)))
            ' No 663700 movement for the customer.
            Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM mat_promet WHERE MatProm_Klient = @p0 AND MatProm_TipDok = '663700'", konto)))
        Finally
            Sql("DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_Kupuvac = @p0", konto)
            Sql("DELETE FROM mat_promet WHERE MatProm_Klient = @p0 OR MatProm_Klient_ID = @p1", konto, klient)
            Sql("DELETE FROM klient WHERE Klient_ID = @p0", klient)
        End Try
    End Sub

    ' A foreign-currency invoice made from a goods receipt (the purchase calculation's menu)
    ' takes over the receipt's lines, each showing the article's stock at the sales point.
    <Fact>
    Public Sub ForeignCurrencyInvoiceFromAReceiptShowsTheStockOfEachLine()
        Sql("INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia) VALUES ('T9931', 'T9931', 'SalesDevStock', 'KOM')")
        Sql("INSERT INTO mat_stavki_in (Mat_ST_IN_Pr1, Mat_ST_IN_FID, Mat_ST_IN_Rbr, Mat_ST_IN_Sifra, Mat_ST_IN_Kol, Mat_ST_IN_PCenaBezDDV, Mat_ST_IN_DDVStapka, Mat_ST_IN_Datum) VALUES ('999031', 'T9931FID', 1, 'T9931', 5, 123, 18, '2001-10-15')")
        Try
            Dim msgs = OnUi(Sub()
                     Dim f As New Jalvelix.MatEX_DeviznaFakturi_Stavki
                     f.Par_llojForme = "faktura-plt"
                     ' The receipt's FID, followed by Nothing.
                     f.Par_ispfakt = {"T9931FID", Nothing}
                     f.Par_TipDok = "663700"
                     f.Par_ProdaznoMesto = "999031"
                     f.Par_Kupuvac = ""
                     f.Par_DatumOD = New Date(2001, 10, 15)
                     f.Par_Kurs = 61.5
                     f.Show()
                     Application.DoEvents()
                     Assert.Equal("T9931", CStr(f.DG.Item(1, 0).Value))
                     ' 123 a piece is 2 EUR at 61.5; the 5 received are in stock
                     Assert.Equal(2.0, CDbl(f.DG.Item(9, 0).Value), 4)
                     ' Column 15 shows stock 5.
                     Assert.Equal(5.0, CDbl(f.DG.Item(15, 0).Value))
                     f.Close()
                 End Sub)
            Assert.Empty(msgs)
        Finally
            Sql("DELETE FROM mat_stavki_in WHERE Mat_ST_IN_FID = 'T9931FID'")
            Sql("DELETE FROM art WHERE Art_ID = 'T9931'")
        End Try
    End Sub

    ' The quantity of a FIFO-priced article entered in a line is split over the receipts it
    ' comes from, one line a receipt at that receipt's price, and no empty line is left behind;
    ' a second quantity in the line replaces the first one's lines.
    <Fact>
    Public Sub ForeignCurrencyInvoiceSplitsAFifoQuantityOverItsReceipts()
        ' Two receipts of 5: 118, then 236 with VAT.
        Sql("INSERT INTO mat_stavki_in (Mat_ST_IN_Pr1, Mat_ST_IN_Sifra, Mat_ST_IN_Kol, Mat_ST_IN_PCenaSoDDV, Mat_ST_IN_Datum) VALUES ('999032', 'T9932', 5, 118, '2001-01-01'), ('999032', 'T9932', 5, 236, '2001-02-01')")
        Try
            Dim msgs = OnUi(Sub()
                     Dim f As New Jalvelix.MatEX_DeviznaFakturi_Stavki
                     f.Par_llojForme = "Insert"
                     f.Par_TipDok = "663700"
                     f.Par_ProdaznoMesto = "999032"
                     f.Par_Kupuvac = ""
                     f.Par_DatumOD = New Date(2001, 10, 15)
                     f.Par_Kurs = 61.5
                     f.Show()
                     Application.DoEvents()
                     f.DG.Rows.Clear()
                     f.DG.Rows.Add()
                     For c = 0 To f.DG.Columns.Count - 1
                         f.DG.Item(c, 0).Value = 0
                     Next
                     f.DG.Item(1, 0).Value = "T9932"
                     f.DG.Item(4, 0).Value = 7
                     ' Column 19 'FIFO', column 20 rate 18.
                     f.DG.Item(19, 0).Value = "FIFO"
                     f.DG.Item(20, 0).Value = 18
                     f.DG.CurrentCell = f.DG.Item(4, 0)
                     Dim timer As New System.Windows.Forms.Timer With {.Interval = 300}
                     AddHandler timer.Tick, Sub()
                                                For Each w In Application.OpenForms.OfType(Of Jalvelix.Mat_EX_Prodazba_FIFO_ceni)().ToList()
                                                    ' OK accepts the split.
                                                    If w.Visible Then w.btn_ok.PerformClick()
                                                Next
                                            End Sub
                     timer.Start()
                     Dim edit = GetType(Jalvelix.MatEX_DeviznaFakturi_Stavki).GetMethod("DG_CellEndEdit", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                     edit.Invoke(f, {f.DG, New DataGridViewCellEventArgs(4, 0)})
                     ' 5 from the first receipt at 118 less 18% VAT, 2 from the second at 236 less VAT
                     Assert.Equal({"5 100", "2 200"}, f.DG.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CDbl(r.Cells(4).Value) & " " & CDbl(r.Cells(18).Value)).ToArray())
                     ' The same line's quantity changed to 8: its new lines replace those of the first split.
                     f.DG.Item(4, 0).Value = 8
                     edit.Invoke(f, {f.DG, New DataGridViewCellEventArgs(4, 0)})
                     timer.Stop()
                     ' 8: 5 + 3.
                     Assert.Equal({"5 100", "3 200"}, f.DG.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CDbl(r.Cells(4).Value) & " " & CDbl(r.Cells(18).Value)).ToArray())
                     ' Its quantity cleared: the line sells none, and no lots of the dialog before come back.
                     f.DG.Item(4, 0).Value = ""
                     edit.Invoke(f, {f.DG, New DataGridViewCellEventArgs(4, 0)})
                     ' One line of quantity 0 at the first lot's price.
                     Assert.Equal({"0 100"}, f.DG.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CDbl(r.Cells(4).Value) & " " & CDbl(r.Cells(18).Value)).ToArray())
                     f.Close()
                 End Sub)
            Assert.Empty(msgs)
        Finally
            Sql("DELETE FROM mat_stavki_in WHERE Mat_ST_IN_Pr1 = '999032'")
        End Try
    End Sub

    ' Outgoing invoice (RB16): an article name typed into an invoice line that more than one
    ' article starts with opens the article list on the catalogue's matches; the one picked there
    ' goes into the line.
    <Fact>
    Public Sub InvoiceLineFindsTheArticleByName()
        Sql("INSERT IGNORE INTO llojtatimesh (Tatim_ID, Tatim_Emri, Tatim_Perqin) VALUES (9901, 'SalesTest 18', 18)")
        Sql("INSERT IGNORE INTO artgrup (ArtGrup_ID, ArtGrup_Emri) VALUES (9901, 'SalesTest')")
        Sql("INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, Art_Tatim_ID, Art_Grup_ID) VALUES ('T9951', 'T9951', 'SalesBarano 1', 'KOM', 9901, 9901), ('T9952', 'T9952', 'SalesBarano 2', 'KOM', 9901, 9901)")
        Dim listed As String() = Nothing
        Try
            OnUi(Sub()
                     Dim f As New Jalvelix.MatEX_Prodazba_Izlezni_Fakturi_Stavki
                     f.Par_llojForme = "Insert"
                     f.Par_TipDok = "663550"
                     f.Par_ProdaznoMesto = "663000"
                     f.Par_DatumOD = New Date(2001, 11, 24)
                     f.Par_DatumDO = New Date(2001, 11, 24)
                     f.Show()
                     Application.DoEvents()
                     f.DG.Rows.Clear()
                     f.DG.Rows.Add()
                     f.DG.CurrentCell = f.DG.Item(1, 0)
                     Dim timer As New System.Windows.Forms.Timer With {.Interval = 300}
                     AddHandler timer.Tick, Sub()
                                                For Each w In Application.OpenForms.OfType(Of Jalvelix.Mat_VlezniFakturi_Art_Browse)().ToList()
                                                    If Not w.Visible OrElse listed IsNot Nothing Then Continue For
                                                    ' The listed names are recorded once.
                                                    listed = Cells(w.DG, 2)
                                                    ' Picks T9952.
                                                    w.DG.CurrentCell = w.DG.Item(1, w.DG.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = "T9952").Index)
                                                    ' The double-click handler is invoked by reflection
                                                    ' with Nothing as its event arguments.
                                                    GetType(Jalvelix.Mat_VlezniFakturi_Art_Browse).GetMethod("DG_MouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(w, {w.DG, Nothing})
                                                Next
                                            End Sub
                     timer.Start()
                     ' Called with the typed prefix.
                     f.Art_Emri_Nuk_Egziston("SalesBarano")
                     timer.Stop()
                     Assert.Equal("T9952", CStr(f.DG.Item(1, 0).Value))
                     f.Close()
                 End Sub)
            ' Both articles that start with the prefix.
            Assert.Equal({"SalesBarano 1", "SalesBarano 2"}, listed.OrderBy(Function(n) n).ToArray())
        Finally
            Sql("DELETE FROM art WHERE Art_ID IN ('T9951', 'T9952')")
            Sql("DELETE FROM llojtatimesh WHERE Tatim_ID = 9901")
            Sql("DELETE FROM artgrup WHERE ArtGrup_ID = 9901")
        End Try
    End Sub

    ' Outgoing invoice: a line's prices and amounts as the invoice computes them from the price
    ' with VAT, the quantity, the discount and the rate; under article 32 the line carries no VAT.
    <Fact>
    Public Sub InvoiceLineComputesDiscountAndVat()
        OnUi(Sub()
                 Dim f As New Jalvelix.MatEX_Prodazba_Izlezni_Fakturi_Stavki
                 f.DG.Rows.Add()
                 ' Zeroes only the cells the recalculation reads beyond the inputs.
                 For Each c In {5, 8, 9, 10, 11, 12, 13, 17, 19, 31, 36}
                     f.DG.Item(c, 0).Value = 0
                 Next
                 f.DG.CurrentCell = f.DG.Item(4, 0)
                 f.DG.Item(4, 0).Value = 2
                 f.DG.Item(6, 0).Value = 118.0
                 f.DG.Item(7, 0).Value = 10.0
                 f.DG.Item(15, 0).Value = 18.0
                 ' 118 / 1.18 = 100 net; 10 % off 2 × 100 is 20; 90 net each; 90 × 1.18 = 106.2; 2
                 ' × 90 = 180; 180 × 1.18 = 212.4; VAT 32.4.
                 f.Matematika_DDVMK_4(0)
                 Assert.Equal(100.0, CDbl(f.DG.Item(5, 0).Value), 6)
                 Assert.Equal(20.0, CDbl(f.DG.Item(8, 0).Value), 6)
                 Assert.Equal(90.0, CDbl(f.DG.Item(9, 0).Value), 6)
                 Assert.Equal(106.2, CDbl(f.DG.Item(10, 0).Value), 6)
                 Assert.Equal(180.0, CDbl(f.DG.Item(11, 0).Value), 6)
                 Assert.Equal(212.4, CDbl(f.DG.Item(12, 0).Value), 6)
                 Assert.Equal(32.4, CDbl(f.DG.Item(13, 0).Value), 6)
                 f.chkbox_clen32.Checked = True
                 f.DG.Item(6, 0).Value = 118.0
                 f.DG.Item(7, 0).Value = 0.0
                 f.Matematika_DDVMK_4(0)
                 ' Article 32: 2 × 118 = 236, with VAT 0.
                 Assert.Equal(236.0, CDbl(f.DG.Item(11, 0).Value), 6)
                 Assert.Equal(0.0, CDbl(f.DG.Item(13, 0).Value), 6)
                 f.Dispose()
             End Sub)
    End Sub

    ' Outgoing invoice: a line of two held at the article's guaranteed price carries the whole
    ' line's discount, whether its price with VAT or its sale price was entered.
    <Fact>
    Public Sub InvoiceLineHeldAtTheGuaranteedPriceCarriesTheLinesDiscount()
        OnUi(Sub()
                 Dim f As New Jalvelix.MatEX_Prodazba_Izlezni_Fakturi_Stavki
                 f.DG.Rows.Add()
                 For Each c In {5, 8, 9, 10, 11, 12, 13, 17, 19, 31}
                     f.DG.Item(c, 0).Value = 0
                 Next
                 f.DG.CurrentCell = f.DG.Item(4, 0)
                 f.DG.Item(4, 0).Value = 2
                 f.DG.Item(6, 0).Value = 118.0
                 f.DG.Item(7, 0).Value = 10.0
                 f.DG.Item(15, 0).Value = 18.0
                 ' Column 36 holds a guaranteed price of 110.
                 f.DG.Item(36, 0).Value = 110.0
                 f.Matematika_DDVMK_4(0)
                 ' The price with VAT after discount is held at 110.
                 Assert.Equal(110.0, CDbl(f.DG.Item(10, 0).Value), 6)
                 ' The discount equals 200 less the net amount: one discount for the whole line.
                 Assert.Equal(200.0 - CDbl(f.DG.Item(11, 0).Value), CDbl(f.DG.Item(8, 0).Value), 6)
                 ' A sale price of 80 typed.
                 f.DG.Item(9, 0).Value = 80.0
                 f.Matematika_DDVMK_9(0)
                 Assert.Equal(110.0, CDbl(f.DG.Item(10, 0).Value), 3)
                 Assert.Equal(200.0 - CDbl(f.DG.Item(11, 0).Value), CDbl(f.DG.Item(8, 0).Value), 3)
                 f.Dispose()
             End Sub)
    End Sub

    ' Outgoing invoice: for a firm outside the VAT system a 0 % line counts with the 5 % lines,
    ' and the VAT of the 5 % lines before it stays in the invoice's 5 % VAT.
    <Fact>
    Public Sub InvoiceFivePercentVatKeepsItsLinesBeforeAZeroRateLine()
        OnUi(Sub()
                 Jalvelix.My.Settings.Firma_EdbMK = 0
                 Dim f As New Jalvelix.MatEX_Prodazba_Izlezni_Fakturi_Stavki
                 For Each red In {({5.0, 100.0, 105.0}), ({0.0, 50.0, 50.0})}
                     Dim r = f.DG.Rows.Add()
                     f.DG.Item(1, r).Value = "T996" & r
                     f.DG.Item(8, r).Value = 0
                     f.DG.Item(14, r).Value = False
                     f.DG.Item(15, r).Value = red(0)
                     f.DG.Item(11, r).Value = red(1)
                     f.DG.Item(12, r).Value = red(2)
                     f.DG.Item(13, r).Value = red(2) - red(1)
                 Next
                 f.mat_Shumat_Gjithsej()
                 ' VAT 5 from the first line.
                 Assert.Equal(5.0, CDbl(f.VV_DDV5.Value), 6)
                 ' The 5 % base: 100 + 50 = 150.
                 Assert.Equal(150.0, CDbl(f.VV_Pro5.Value), 6)
                 f.Dispose()
             End Sub)
    End Sub

    ' Outgoing invoice, the database out of reach: the cash document of a fiscal receipt (Incizo_Kasa) and the next delivery
    ' note's number stop with the database's error after its message (they read the table that was never filled and threw
    ' an index error).
    <Fact>
    Public Sub InvoiceNumbersStopWithTheDatabasesError()
        Dim msgs = OnUi(Sub()
                     Dim f As New Jalvelix.MatEX_Prodazba_Izlezni_Fakturi_Stavki
                     ' Port 1, unreachable.
                     Jalvelix.My.Settings.DBConnStr = "server=127.0.0.1;Port=1;User Id=appuser;password=jalvelix;database=2019_demo_web;SslMode=none"
                     Try
                         Assert.Throws(Of MySqlException)(Sub() f.Incizo_Kasa())
                         Assert.Throws(Of MySqlException)(Sub() f.Krijo_BrojDok_Ispratnica("663660"))
                     Finally
                         ' Restored in Finally, so Dispose and any later step use the test
                         ' database.
                         Jalvelix.My.Settings.DBConnStr = Db & ";respect binary flags=false;Persist Security Info=True"
                     End Try
                     f.Dispose()
                 End Sub)
        ' Two messages, one shown by each call before it throws.
        Assert.Equal(2, msgs.Count)
    End Sub

    ' Outgoing invoice: a FIFO quantity entered in a line is split over the receipts it comes
    ' from, one line a receipt at that receipt's price, and no empty line is left behind; a
    ' second quantity in the line replaces the first one's lines.
    <Fact>
    Public Sub InvoiceSplitsAFifoQuantityOverItsReceipts()
        ' Two receipts of 5: 118, then 236 with VAT.
        Sql("INSERT INTO mat_stavki_in (Mat_ST_IN_Pr1, Mat_ST_IN_Sifra, Mat_ST_IN_Kol, Mat_ST_IN_PCenaSoDDV, Mat_ST_IN_Datum) VALUES ('999033', 'T9933', 5, 118, '2001-01-01'), ('999033', 'T9933', 5, 236, '2001-02-01')")
        Try
            Dim msgs = OnUi(Sub()
                     Dim f As New Jalvelix.MatEX_Prodazba_Izlezni_Fakturi_Stavki
                     f.txt_PR1_konto.Text = "999033"
                     f.DG.Rows.Add()
                     For c = 0 To f.DG.Columns.Count - 1
                         f.DG.Item(c, 0).Value = 0
                     Next
                     f.DG.Item(1, 0).Value = "T9933"
                     f.DG.Item(4, 0).Value = 7
                     f.DG.Item(15, 0).Value = 18
                     ' Column 37 'FIFO'.
                     f.DG.Item(37, 0).Value = "FIFO"
                     f.DG.CurrentCell = f.DG.Item(4, 0)
                     Dim timer As New System.Windows.Forms.Timer With {.Interval = 300}
                     AddHandler timer.Tick, Sub()
                                                For Each w In Application.OpenForms.OfType(Of Jalvelix.Mat_EX_Prodazba_FIFO_ceni)().ToList()
                                                    If w.Visible Then w.btn_ok.PerformClick()
                                                Next
                                            End Sub
                     timer.Start()
                     Dim edit = GetType(Jalvelix.MatEX_Prodazba_Izlezni_Fakturi_Stavki).GetMethod("DG_CellEndEdit", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                     edit.Invoke(f, {f.DG, New DataGridViewCellEventArgs(4, 0)})
                     ' 5 at 118 and 2 at 236, gross in column 18.
                     Assert.Equal({"5 118", "2 236"}, f.DG.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CDbl(r.Cells(4).Value) & " " & CDbl(r.Cells(18).Value)).ToArray())
                     ' The same line's quantity changed to 8: its new layers replace those of the first split.
                     f.DG.Item(4, 0).Value = 8
                     edit.Invoke(f, {f.DG, New DataGridViewCellEventArgs(4, 0)})
                     timer.Stop()
                     ' 8: 5 + 3.
                     Assert.Equal({"5 118", "3 236"}, f.DG.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CDbl(r.Cells(4).Value) & " " & CDbl(r.Cells(18).Value)).ToArray())
                     ' Its quantity cleared: the line sells none, and no lots of the dialog before come back.
                     f.DG.Item(4, 0).Value = ""
                     edit.Invoke(f, {f.DG, New DataGridViewCellEventArgs(4, 0)})
                     ' One line of quantity 0 at the first lot's price.
                     Assert.Equal({"0 118"}, f.DG.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CDbl(r.Cells(4).Value) & " " & CDbl(r.Cells(18).Value)).ToArray())
                     f.Dispose()
                 End Sub)
            Assert.Empty(msgs)
        Finally
            Sql("DELETE FROM mat_stavki_in WHERE Mat_ST_IN_Pr1 = '999033'")
        End Try
    End Sub

    ' ObveLix invoices (O RB2): a building's month is invoiced from its charges (two clients),
    ' each with the client's debt so far and posted to the client; the same month is not invoiced twice.
    <Fact>
    Public Sub ObveLixMonthIsInvoicedOnceWithTheDebt()
        Dim konto = "S" & New Random().Next(10000, 99999)
        Dim klient = 0
        Sql("INSERT INTO klient (Klient_Emri, Klient_Konto_Sub, Klient_KD) VALUES ('SalesObv', @p0, 'K')", konto)
        klient = CInt(Scalar("SELECT Klient_ID FROM klient WHERE Klient_Konto_Sub = @p0", konto))
        ' The first five characters of the first account plus 'X'.
        Dim konto2 = konto.Substring(0, 5) & "X"
        Sql("INSERT INTO klient (Klient_Emri, Klient_Konto_Sub, Klient_KD) VALUES ('SalesObv2', @p0, 'K')", konto2)
        Dim klient2 = CInt(Scalar("SELECT Klient_ID FROM klient WHERE Klient_Konto_Sub = @p0", konto2))
        Try
            ' An earlier debt: 300 owed, 100 paid, 200 left.
            Sql("INSERT INTO mat_promet (MatProm_TipDok, MatProm_ProdMesto, MatProm_VidPlac, MatProm_DataEvd, MatProm_Dolzi, MatProm_Pobaruva, MatProm_Klient_ID) VALUES ('663556', '663000', 'D', '2019-12-01', 300, 100, @p0)", klient)
            ' Charges for building Z999: 1000/1180 and 500/590.
            Sql("INSERT INTO mat_clean_art_par (mat_out_Clean_Zgrada, mat_out_Clean_Konto, mat_out_Clean_Emri, mat_out_Clean_IznosBezDDV, mat_out_Clean_IznosSoDDV, mat_out_Clean_DDVIzlez, mat_out_Clean_Mesec, mat_out_Clean_Godina) VALUES ('Z999', @p0, 'SalesObv', 1000, 1180, 180, 1, 2020), ('Z999', @p1, 'SalesObv2', 500, 590, 90, 1, 2020)", konto, konto2)
            Dim msgs = OnUi(Sub()
                                Dim b As New Jalvelix.MatEX_Prodazba_Izlezni_Fakturi_Browse_ObveLix
                                ' Two invoices.
                                Assert.Equal(2, b.Presmetaj("Z999", 1, 2020, "663000"))
                                ' The second call makes none and shows the 'already computed'
                                ' message.
                                Assert.Equal(0, b.Presmetaj("Z999", 1, 2020, "663000"))
                            End Sub)
            Assert.Contains(msgs, Function(m) m.Contains("веќе пресметани"))
            ' Debt so far 200.
            Assert.Equal(200.0, CDbl(Scalar("SELECT mat_clean_fakt_Dolg FROM mat_clean_faktura WHERE mat_clean_fakt_Konto = @p0", konto)))
            ' 1180 + 200 = 1380.
            Assert.Equal(1380.0, CDbl(Scalar("SELECT mat_clean_fakt_Vkupno FROM mat_clean_faktura WHERE mat_clean_fakt_Konto = @p0", konto)))
            ' Rate 18.
            Assert.Equal(18.0, CDbl(Scalar("SELECT mat_clean_fakt_DDVStapka FROM mat_clean_faktura WHERE mat_clean_fakt_Konto = @p0", konto)))
            ' 300 + 1180 = 1480.
            Assert.Equal(1480.0, CDbl(Scalar("SELECT SUM(MatProm_Dolzi) FROM mat_promet WHERE MatProm_Klient_ID = @p0", klient)))
            Assert.Equal(590.0, CDbl(Scalar("SELECT mat_clean_fakt_Vkupno FROM mat_clean_faktura WHERE mat_clean_fakt_Konto = @p0", konto2)))
            ' 590.
            Assert.Equal(590.0, CDbl(Scalar("SELECT SUM(MatProm_Dolzi) FROM mat_promet WHERE MatProm_Klient_ID = @p0", klient2)))
        Finally
            Sql("DELETE FROM mat_clean_faktura WHERE mat_clean_fakt_Konto IN (@p0, @p1)", konto, konto2)
            Sql("DELETE FROM mat_clean_art_par WHERE mat_out_Clean_Konto IN (@p0, @p1)", konto, konto2)
            Sql("DELETE FROM mat_promet WHERE MatProm_Klient_ID IN (@p0, @p1)", klient, klient2)
            Sql("DELETE FROM klient WHERE Klient_ID IN (@p0, @p1)", klient, klient2)
        End Try
    End Sub

    ' ObveLix clients and buildings (O RB1, O RB121): two rows added with Нов and typed into each
    ' catalogue's grid are saved with its Save button (the clients as customers); a building without its code and a
    ' client without a name are refused with the code's messages and saved not.
    <Fact>
    Public Sub ObveLixClientsAndBuildingsAreSavedFromTheirGrids()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 5)
        Try
            Dim msgs = OnUi(Sub()
                     Dim o As New Jalvelix.Mat_Kat_Objekt
                     o.Show()
                     ' The Нов button, found recursively.
                     CType(o.Controls.Find("btn_Nov", True)(0), Button).PerformClick()
                     ' The first building, without its code, refused on Save.
                     TypeCells(o.DG, "Objekt_Opis=SalesZgrada" & tag & "0", "Objekt_Adresa=Partizanska 1", "Objekt_Mesto=Skopje")
                     o.btn_save.PerformClick()
                     ' The code is added.
                     TypeCells(o.DG, "Objekt_Konto=Z" & tag)
                     CType(o.Controls.Find("btn_Nov", True)(0), Button).PerformClick()
                     TypeCells(o.DG, "Objekt_Konto=Y" & tag, "Objekt_Opis=SalesZgrada" & tag & "1", "Objekt_Adresa=Partizanska 2", "Objekt_Mesto=Skopje")
                     o.btn_save.PerformClick()
                     ' Two buildings.
                     Assert.Equal(2, DirectCast(o.DG.DataSource, DataTable).Select("Objekt_Opis LIKE 'SalesZgrada" & tag & "%'").Length)
                     o.Close()
                     Dim c As New Jalvelix.Mat_Kat_Klient_Obvelix
                     c.Show()
                     CType(c.Controls.Find("btn_Nov", True)(0), Button).PerformClick()
                     ' The first client, without a name, refused.
                     TypeCells(c.DG, "Klient_Konto_Sub=K" & tag, "Klient_Rruga=Ilindenska", "Klient_RrugaNr=3", "Klient_Vendi=Skopje")
                     c.btn_save.PerformClick()
                     ' The name is added.
                     TypeCells(c.DG, "Klient_Emri=SalesStanar" & tag & "0")
                     CType(c.Controls.Find("btn_Nov", True)(0), Button).PerformClick()
                     TypeCells(c.DG, "Klient_Konto_Sub=L" & tag, "Klient_Emri=SalesStanar" & tag & "1", "Klient_Rruga=Ilindenska", "Klient_RrugaNr=4", "Klient_Vendi=Skopje")
                     c.btn_save.PerformClick()
                     ' Two clients.
                     Assert.Equal(2, DirectCast(c.DG.DataSource, DataTable).Select("Klient_Emri LIKE 'SalesStanar" & tag & "%'").Length)
                     c.Close()
                 End Sub)
            Assert.Contains(msgs, Function(m) m.Contains("Внесете ја шифрата на објектот"))
            Assert.Contains(msgs, Function(m) m.Contains("Внесете го името на клиентот"))
            ' Two buildings saved.
            Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM kat_objekt WHERE Objekt_Opis LIKE CONCAT('SalesZgrada', @p0, '%')", tag)))
            ' Two clients saved as customers 'K'.
            Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM klient WHERE Klient_Emri LIKE CONCAT('SalesStanar', @p0, '%') AND Klient_KD = 'K'", tag)))
        Finally
            Sql("DELETE FROM kat_objekt WHERE Objekt_Opis LIKE CONCAT('SalesZgrada', @p0, '%')", tag)
            Sql("DELETE FROM klient WHERE Klient_Emri LIKE CONCAT('SalesStanar', @p0, '%')", tag)
        End Try
    End Sub

    ' ObveLix debtors and reminders (O RB31, O RB3): the clients of the building whose
    ' balance is above the amount are listed for the print and get a reminder with their debt; both
    ' windows refuse to print without a date, and the reminders with no debtors, with the code's messages.
    <Fact>
    Public Sub ObveLixDebtorsAreListedAndReminded()
        Dim konto = "S" & New Random().Next(10000, 99999)
        Sql("INSERT INTO klient (Klient_Emri, Klient_Konto_Sub, Klient_KD, Klient_Rruga, Klient_RrugaNr, Klient_Vendi) VALUES ('SalesDolz', @p0, 'K', 'Ilindenska', '5', 'Tetovo')", konto)
        Dim klient = CInt(Scalar("SELECT Klient_ID FROM klient WHERE Klient_Konto_Sub = @p0", konto))
        Dim konto2 = konto.Substring(0, 5) & "X"
        Sql("INSERT INTO klient (Klient_Emri, Klient_Konto_Sub, Klient_KD) VALUES ('SalesDolz2', @p0, 'K')", konto2)
        Dim klient2 = CInt(Scalar("SELECT Klient_ID FROM klient WHERE Klient_Konto_Sub = @p0", konto2))
        Try
            ' Flats 4 and 5.
            Sql("INSERT INTO mat_clean_faktura (mat_clean_fakt_Zgrada, mat_clean_fakt_Konto, mat_clean_fakt_BrStan, mat_clean_fakt_FID) VALUES ('Z998', @p0, 4, @p0), ('Z998', @p1, 5, @p1)", konto, konto2)
            ' 900 − 150 = 750 and 600.
            Sql("INSERT INTO mat_promet (MatProm_TipDok, MatProm_ProdMesto, MatProm_VidPlac, MatProm_DataEvd, MatProm_Dolzi, MatProm_Pobaruva, MatProm_Klient_ID) VALUES ('663556', '663000', 'D', '2020-01-01', 900, 150, @p0), ('663556', '663000', 'D', '2020-01-01', 600, 0, @p1)", klient, klient2)
            Dim msgs = OnUi(Sub()
                     Dim d As New Jalvelix.ObveLix_Doloznici_po_Objekti_Par
                     d.Show()
                     ' The date is cleared, so Print is refused.
                     d.cmb_DatumDo.Value = Nothing
                     d.btn_Print.PerformClick()
                     d.Close()
                     Dim o1 As New Jalvelix.MatEX_Obvelix_Opomena_Par
                     o1.Show()
                     ' 1,000,000,000: no debtor is above it, so 'no debtors' is shown.
                     o1.t_DoPari.Value = 1000000000
                     o1.btn_Print.PerformClick()
                     o1.cmb_DatumDo.Value = Nothing
                     o1.btn_Print.PerformClick()
                     o1.Close()
                     ' Above 500: both, 750 and 600.
                     Assert.Equal(2, d.Krijo_Listata("Z998", New Date(2020, 12, 31), 500))
                     ' Above 800: none.
                     Assert.Equal(0, d.Krijo_Listata("Z998", New Date(2020, 12, 31), 800))
                     ' Rebuilt at 500, so the list table holds both for the assertions.
                     d.Krijo_Listata("Z998", New Date(2020, 12, 31), 500)
                     Dim dt = Jalvelix.ObveLix_Doloznici_po_Objekti_Par.Kthe_Dolznici("Z998", New Date(2020, 12, 31), 500)
                     Dim o As New Jalvelix.MatEX_Obvelix_Opomena_Par
                     ' A reminder for the first row.
                     Dim rpt = DirectCast(o.Krijo_Opomena("O", dt.Rows(0), New Date(2020, 12, 31)), Jalvelix.RPT_ObveLix_Opomena)
                     Assert.Equal("SalesDolz", rpt.t_Emri.Value)
                     Assert.Equal("Стан 4", rpt.t_Stan.Value)
                     ' 750 formatted as #,##0.00.
                     Assert.Equal(Format(750.0, "#,##0.00"), rpt.t_borxh1.Value)
                 End Sub)
            Assert.Equal(2, msgs.Where(Function(m) m.Contains("Проверете ги Податоците")).Count())
            Assert.Contains(msgs, Function(m) m.Contains("Нема должници"))
            ' 750 for the first client.
            Assert.Equal(750.0, CDbl(Scalar("SELECT dolz_Dolzi FROM obvelix_listadolzinici WHERE dolz_KlientID = @p0", klient)))
            ' 600 for the second.
            Assert.Equal(600.0, CDbl(Scalar("SELECT dolz_Dolzi FROM obvelix_listadolzinici WHERE dolz_KlientID = @p0", klient2)))
        Finally
            ' Deletes every row of the table.
            Sql("DELETE FROM obvelix_listadolzinici")
            Sql("DELETE FROM mat_clean_faktura WHERE mat_clean_fakt_Konto IN (@p0, @p1)", konto, konto2)
            Sql("DELETE FROM mat_promet WHERE MatProm_Klient_ID IN (@p0, @p1)", klient, klient2)
            Sql("DELETE FROM klient WHERE Klient_ID IN (@p0, @p1)", klient, klient2)
        End Try
    End Sub

    ' ObveLix cash receipts (O RB10): the clients' payments of the monthly invoices are listed;
    ' a receipt of 0 entered from the list's New button is refused with the code's message.
    <Fact>
    Public Sub ObveLixCashReceiptsAreListed()
        Dim klient = NewClient("SalesKasa" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Try
            ' Payments of 640 and 360, and an invoice 'D' of 640 that must not be listed.
            Sql("INSERT INTO mat_promet (MatProm_TipDok, MatProm_ProdMesto, MatProm_VidPlac, MatProm_DataEvd, MatProm_Opis, MatProm_Dolzi, MatProm_Pobaruva, MatProm_Klient_ID) VALUES ('663556', '663000', 'G', '2001-08-08', 'SalesUplata', 0, 640, @p0), ('663556', '663000', 'G', '2001-08-08', 'SalesUplata', 0, 360, @p0), ('663556', '663000', 'D', '2001-08-08', 'SalesFaktura', 640, 0, @p0)", klient)
            Dim msgs = OnUi(Sub()
                     Dim k As New Jalvelix.ObveLix_Kasa_Primi_Browse
                     k.Show()
                     k.cmb_ProdMesto.Value = "663000"
                     k.cmb_OD.Value = New Date(2001, 8, 8)
                     k.cmb_Do.Value = New Date(2001, 8, 8)
                     k.refreshGrid()
                     Assert.Equal({"SalesUplata", "SalesUplata"}, Cells(k.DG, 5))
                     ' 360, then 640.
                     Assert.Equal({"360", "640"}, Cells(k.DG, 6))
                     Answer(Of Jalvelix.MatEX_Financii_Kupuvaci_Par)(Sub() k.btn_new.PerformClick(),
                                                                    Sub(frm)
                                                                        frm.cmb_Kupuvac.Value = klient
                                                                        frm.t_iznos.Value = 0.0
                                                                        frm.btn_save.PerformClick()
                                                                    End Sub)
                     k.Close()
                 End Sub)
            Assert.Contains(msgs, Function(m) m.Contains("Проверете ги Податоците"))
            ' 3 rows: the refused 0 added none.
            Assert.Equal(3L, CLng(Scalar("SELECT COUNT(*) FROM mat_promet WHERE MatProm_Klient_ID = @p0", klient)))
        Finally
            Sql("DELETE FROM mat_promet WHERE MatProm_Klient_ID = @p0", klient)
            Sql("DELETE FROM klient WHERE Klient_ID = @p0", klient)
        End Try
    End Sub

    ' The FIFO layers of a sale: what was sold before uses up the oldest receipts, the rest of the
    ' quantity is split over the next ones at their prices.
    <Fact>
    Public Sub FifoSplitsTheQuantityOverTheOldestReceipts()
        Try
            ' Three receipts of 10, at 100, 120 and 150.
            Sql("INSERT INTO mat_stavki_in (Mat_ST_IN_Pr1, Mat_ST_IN_Sifra, Mat_ST_IN_Kol, Mat_ST_IN_PCenaSoDDV, Mat_ST_IN_Datum) VALUES ('999007', 'T9101', 10, 100, '2021-01-01'), ('999007', 'T9101', 10, 120, '2021-02-01'), ('999007', 'T9101', 10, 150, '2021-03-01')")
            ' 8 already sold.
            Sql("INSERT INTO mat_stavki_out (Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_TipDok) VALUES ('999007', 'T9101', 8, '663550')")
            OnUi(Sub()
                     ' Selling 7: the first receipt has 10 − 8 = 2 left at 100, then 5 come from
                     ' the second at 120.
                     Dim t = Jalvelix.Mat_EX_Prodazba_FIFO_ceni.Presmetaj_FIFO("999007", "T9101", 7)
                     Assert.Equal(2, t.Rows.Count)
                     Assert.Equal(2.0, CDbl(t.Rows(0)(0)))
                     Assert.Equal(100.0, CDbl(t.Rows(0)(1)))
                     Assert.Equal(5.0, CDbl(t.Rows(1)(0)))
                     Assert.Equal(120.0, CDbl(t.Rows(1)(1)))
                 End Sub)
        Finally
            Sql("DELETE FROM mat_stavki_in WHERE Mat_ST_IN_Pr1 = '999007'")
            Sql("DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_ProdMesto = '999007'")
        End Try
    End Sub

    ' The stock that the sales documents check is the sales point's own, not that of a sales point
    ' whose code begins with its code; the orders, which name no sales point, see them all. A till
    ' sale of an earlier year is not taken from this year's stock. The restaurant's stock of one
    ' internal warehouse counts the same.
    <Fact>
    Public Sub StockOfASalesPointLeavesOutTheCodesItBegins()
        Try
            ' Unit 99901 took in 10; unit 999010, whose code starts with 99901, took in 5.
            Sql("INSERT INTO mat_stavki_in (Mat_ST_IN_Pr1, Mat_ST_IN_Sifra, Mat_ST_IN_Kol, Mat_ST_IN_Datum) VALUES ('99901', 'T9102', 10, '2021-01-01'), ('999010', 'T9102', 5, '2021-01-01')")
            ' 3 out at 99901.
            Sql("INSERT INTO mat_stavki_out (Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_Datum) VALUES ('99901', 'T9102', 3, '2021-02-01')")
            ' A till sale of 2 in an earlier year.
            Sql("INSERT INTO mat_stavki_out_kasa (Mat_Stavki_Out_Kasa_ProdMesto, Mat_Stavki_Out_Kasa_Sifra, Mat_Stavki_Out_Kasa_Kolicina, Mat_Stavki_Out_Kasa_Datum) VALUES ('99901', 'T9102', 2, '2020-12-30')")
            ' 10 − 3 = 7.
            Assert.Equal(7.0, Jalvelix.Funkcionet_Perbashketa.Mat_Zaliha_Momentalno_Sifra("99901", "T9102", New Date(2021, 6, 1)))
            ' No unit: 10 + 5 − 3 = 12.
            Assert.Equal(12.0, Jalvelix.Funkcionet_Perbashketa.Mat_Zaliha_Momentalno_Sifra("", "T9102", New Date(2021, 6, 1)))
            ' The restaurant's count matches: 7.
            Assert.Equal(7.0, Jalvelix.Funkcionet_Perbashketa.Mat_Zaliha_Momentalno_Sifra_restoran("99901", "T9102", New Date(2021, 6, 1), 0))
        Finally
            Sql("DELETE FROM mat_stavki_in WHERE Mat_ST_IN_Sifra = 'T9102'")
            Sql("DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_Sifra = 'T9102'")
            Sql("DELETE FROM mat_stavki_out_kasa WHERE Mat_Stavki_Out_Kasa_Sifra = 'T9102'")
        End Try
    End Sub

    ' The average purchase price that the invoices carry: two purchases of one day at different
    ' prices each count at their own price.
    <Fact>
    Public Sub AveragePurchasePriceWeighsEachPriceOfADay()
        Try
            Sql("INSERT INTO mat_stavki_in (Mat_ST_IN_Pr1, Mat_ST_IN_Sifra, Mat_ST_IN_Kol, Mat_ST_IN_KEdinCenBezDDV, Mat_ST_IN_Datum, Mat_ST_IN_DataTimeRec) VALUES ('99902', 'T9103', 10, 2.5, '2021-03-01', '2021-03-01 08:00:00'), ('99902', 'T9103', 30, 3, '2021-03-01', '2021-03-01 09:00:00')")
            ' (10 × 2.5 + 30 × 3) / 40 = (25 + 90) / 40 = 2.875.
            Assert.Equal(2.875, Jalvelix.Funkcionet_Perbashketa.Prosecna_Nabavna_Cena("T9103", "99902", 2021))
        Finally
            Sql("DELETE FROM mat_stavki_in WHERE Mat_ST_IN_Sifra = 'T9103'")
        End Try
    End Sub

    ' The Cyrillic copies of names on invoices: Latin letter pairs first, case kept.
    <Fact>
    Public Sub LatinNamesGetTheirCyrillicCopy()
        ' Latin pairs are converted before single letters, with case kept.
        Assert.Equal("Љубљана Скопје ЏЏ", Jalvelix.Funkcionet_Perbashketa.ixmelix_char_convert("Ljubljana Skopje DŽDž"))
        Assert.Equal("Ѓорѓи Ќосе 12", Jalvelix.Funkcionet_Perbashketa.ixmelix_char_convert("Gjorgji Kjose 12"))
    End Sub

    ' The names that go to the fiscal printer: the Latin letter pairs NJ, GJ and XH become one letter.
    <Fact>
    Public Sub LatinLetterPairsGoToTheFiscalPrinterAsOneLetter()
        ' The pairs NJ, GJ and XH become one letter each.
        Assert.Equal("КОЊАК ЃУБРЕ ЏЕМПЕР", Jalvelix.Funkcionet_Perbashketa.david_char_convert("Konjak Gjubre Xhemper"))
    End Sub

End Class
