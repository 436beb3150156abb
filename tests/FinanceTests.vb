Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient
Imports Xunit

' Finance: the program's own forms and modules (Jalvelix.exe, loaded from its build folder) against a database of
' their own with the shipped schema (Jalvelix/db/company.sql), on the MariaDB that build.sh starts. Windows run
' on a thread of their own; the message boxes they show are read and closed.
Public Class FinanceTests

    Private Const Server As String = "server=127.0.0.1;Port=3306;User Id=appuser;password=jalvelix;respect binary flags=false;Persist Security Info=True;SslMode=none;Connection Timeout=5"
    Private Const Any As BindingFlags = BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic
    Private Const BadKonto As String = "Ве молиме напишете валиден Конто број од контен План."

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
        Dim db = "fin_" & Guid.NewGuid().ToString("N").Substring(0, 12)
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

    Private Shared Sub Drop(conn As String)
        Dim db = New MySqlConnectionStringBuilder(conn).Database
        Using admin As New MySqlConnection(Server)
            admin.Open()
            Call New MySqlCommand("DROP DATABASE `" & db & "`", admin).ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Sub Exec(conn As String, sql As String)
        Using c As New MySqlConnection(conn)
            c.Open()
            Call New MySqlCommand(sql, c).ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function Query(conn As String, sql As String) As DataTable
        Dim t As New DataTable
        Using c As New MySqlConnection(conn)
            Call New MySqlDataAdapter(sql, c).Fill(t)
        End Using
        Return t
    End Function

    ' The windows a test made or handled; OnUi disposes them on their thread (left to Mono's finalizers at exit, a
    ' window's layout meets fonts already finalized and the run ends before its results are written).
    Private Shared ReadOnly Made As New List(Of Form)

    Private Shared Function Make(name As String) As Form
        Dim f = CType(Activator.CreateInstance(Program.GetType("Jalvelix." & name, True)), Form)
        Made.Add(f)
        Return f
    End Function

    Private Shared Function GetM(o As Object, name As String) As Object
        Dim f = o.GetType().GetField("_" & name, Any)
        If f Is Nothing Then f = o.GetType().GetField(name, Any)
        Return f.GetValue(o)
    End Function

    Private Shared Function CallM(o As Object, name As String, ParamArray args As Object()) As Object
        Return o.GetType().GetMethod(name, Any).Invoke(o, args)
    End Function

    Private Shared Function CallShared(type As String, name As String, ParamArray args As Object()) As Object
        Return Program.GetType("Jalvelix." & type, True).GetMethod(name, Any).Invoke(Nothing, args)
    End Function

    ''' <summary>Runs the steps on a window thread; every message box shown meanwhile is closed and its texts kept in boxes.</summary>
    ''' <remarks>A window named in dialogs (by class) gets its action once it is shown: the steps of a window that
    ''' another opens with ShowDialog.</remarks>
    Private Shared Sub OnUi(steps As Action, boxes As List(Of String), Optional dialogs As Dictionary(Of String, Action(Of Form)) = Nothing)
        Dim failure As Exception = Nothing
        Dim handled As New HashSet(Of Form)
        Dim ui As New Thread(
            Sub()
                Dim watch As New System.Windows.Forms.Timer With {.Interval = 100}
                AddHandler watch.Tick,
                    Sub()
                        If dialogs IsNot Nothing Then
                            For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                If f.Visible AndAlso dialogs.ContainsKey(f.GetType().Name) AndAlso handled.Add(f) Then
                                    ' posted, so that the boxes it shows are closed by the next ticks
                                    Dim shown = f
                                    f.BeginInvoke(New MethodInvoker(
                                        Sub()
                                            Try
                                                dialogs(shown.GetType().Name)(shown)
                                            Catch ex As Exception
                                                failure = ex
                                                shown.Close()
                                            End Try
                                        End Sub))
                                End If
                            Next
                        End If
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
                    For Each f In Made.Concat(handled).Distinct().ToList()
                        f.Dispose()
                    Next
                    Made.Clear()
                End Try
            End Sub)
        ui.CurrentCulture = New Globalization.CultureInfo("mk-MK") ' the program's dates are Macedonian (dd.MM.yyyy)
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        Assert.True(ui.Join(TimeSpan.FromSeconds(90)), "the window did not finish: " & String.Join(", ", handled.Select(Function(f) f.GetType().Name)) & " | " & String.Join(" / ", boxes) & " | " & If(failure Is Nothing, "", failure.ToString()))
        If failure IsNot Nothing Then Throw New Exception("on the window thread", failure)
    End Sub

    ' Chart of accounts (RB10). Two analytic accounts are saved and read back; a row without an account
    ' number is refused with the code's message and nothing of it is written.
    <Fact>
    Public Sub Analytic_accounts_are_saved_and_one_without_a_number_is_refused()
        Dim conn = NewDatabase()
        Dim boxes As New List(Of String)
        Try
            Dim saved As Boolean = False, refused As Boolean = True
            OnUi(Sub()
                     Dim f = Make("Fin_KontenPlan_Anal")
                     f.Show() : Application.DoEvents()
                     Dim t = CType(CType(GetM(f, "DG"), DataGridView).DataSource, DataTable)
                     t.Rows.Add("100000", "Жиро сметка", 0, 0)
                     t.Rows.Add("120000", "Купувачи", 1, 0)
                     saved = CBool(CallM(f, "Snimi"))
                     t = CType(CType(GetM(f, "DG"), DataGridView).DataSource, DataTable)
                     t.Rows.Add(DBNull.Value, "Без конто", 0, 0)
                     refused = CBool(CallM(f, "Snimi"))
                     f.Close()
                 End Sub, boxes)
            Assert.True(saved)
            Assert.False(refused)
            Dim rows = Query(conn, "SELECT Anal_konto, Anal_Emri, Anal_Sub FROM konplan_anal ORDER BY Anal_konto")
            Assert.Equal(2, rows.Rows.Count)
            Assert.Equal("120000", rows.Rows(1)(0))
            Assert.Equal(1, CInt(rows.Rows(1)(2)))
            Assert.Contains(boxes, Function(b) b.Contains(BadKonto))
        Finally
            Drop(conn)
        End Try
    End Sub

    ' Account balances (RB49). The list's query sums the opening balances and the entries of the period per
    ' account; an entry outside the period is left out and the balance is debit less credit. A period that starts
    ' after it ends is refused with the code's message.
    <Fact>
    Public Sub Account_balances_sum_the_opening_balances_and_the_period()
        Dim conn = NewDatabase()
        Dim boxes As New List(Of String)
        Try
            Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('100000', 'Жиро сметка'), ('740000', 'Приходи')")
            Exec(conn, "INSERT INTO fin_stav_presaldo (Fin_Stav_PocSaldo_KonPlan_Anal_ID, Fin_Stav_PocSaldo_Datum_evid, Fin_Stav_PocSaldo_Dolzi, Fin_Stav_PocSaldo_Pobaruva) VALUES ('100000', '2024-01-01', 500, 0)")
            Exec(conn, "INSERT INTO fin_stav (Fin_Stav_tip_nal_ID, Fin_Stav_Br_nalog, Fin_Stav_KonPlan_Anal_ID, Fin_Stav_Datum_evid, Fin_Stav_Dolzi, Fin_Stav_Pobaruva) VALUES " &
                 "(10, 1, '100000', '2024-02-01', 300, 0), (10, 1, '740000', '2024-02-01', 0, 300), (10, 2, '100000', '2024-03-01', 0, 100), (10, 3, '100000', '2025-01-10', 999, 0)")
            Dim sql = CStr(Program.GetType("Jalvelix.Saldo_NewLook_Konti_par").GetField("SQL_Saldo", Any).GetValue(Nothing))
            Dim t As New DataTable
            Using c As New MySqlConnection(conn)
                Dim da As New MySqlDataAdapter(sql, c)
                da.SelectCommand.Parameters.AddWithValue("@prej", New Date(2024, 1, 1))
                da.SelectCommand.Parameters.AddWithValue("@deri", New Date(2024, 12, 31))
                da.SelectCommand.Parameters.AddWithValue("@konto", "")
                da.Fill(t)
            End Using
            Assert.Equal(2, t.Rows.Count)
            Assert.Equal("100000", t.Rows(0)("Fin_Stav_PocSaldo_KonPlan_Anal_ID"))
            Assert.Equal(800.0, CDbl(t.Rows(0)("Dolzi")))
            Assert.Equal(100.0, CDbl(t.Rows(0)("Pobaruva")))
            Assert.Equal(700.0, CDbl(t.Rows(0)("Saldo")))
            Assert.Equal(-300.0, CDbl(t.Rows(1)("Saldo")))
            OnUi(Sub()
                     Dim f = Make("Saldo_NewLook_Konti_par")
                     f.Show() : Application.DoEvents()
                     CType(GetM(f, "data_prej"), DateTimePicker).Value = Today.AddDays(1)
                     CallM(f, "btn_Prodolzi_Click", Nothing, EventArgs.Empty)
                     f.Close()
                 End Sub, boxes)
            Assert.Contains(boxes, Function(b) b.Contains("Почетниот датум е поголем од крајниот датум."))
        Finally
            Drop(conn)
        End Try
    End Sub

    ' Account change (RB115). The postings of one account move to another, the entries and the opening
    ' balances alike; the others stay. A new account that isn't in the chart is refused by the change window with the
    ' code's message, and nothing moves.
    <Fact>
    Public Sub An_account_change_moves_its_postings()
        Dim conn = NewDatabase()
        Dim boxes As New List(Of String)
        Try
            Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('100000', 'Жиро сметка'), ('100100', 'Нова сметка')")
            Exec(conn, "INSERT INTO fin_stav_presaldo (Fin_Stav_PocSaldo_KonPlan_Anal_ID, Fin_Stav_PocSaldo_Dolzi) VALUES ('100000', 500)")
            Exec(conn, "INSERT INTO fin_stav (Fin_Stav_tip_nal_ID, Fin_Stav_Br_nalog, Fin_Stav_KonPlan_Anal_ID, Fin_Stav_Dolzi) VALUES (10, 1, '100000', 300), (10, 1, '740000', 0)")
            Assert.Equal(2, CInt(CallShared("Par_Promena_Konto", "Promeni_Konto", "100000", "100100", "")))
            Assert.Equal(0L, CLng(Query(conn, "SELECT COUNT(*) FROM fin_stav WHERE Fin_Stav_KonPlan_Anal_ID = '100000'").Rows(0)(0)))
            Assert.Equal(1L, CLng(Query(conn, "SELECT COUNT(*) FROM fin_stav_presaldo WHERE Fin_Stav_PocSaldo_KonPlan_Anal_ID = '100100'").Rows(0)(0)))
            Assert.Equal(1L, CLng(Query(conn, "SELECT COUNT(*) FROM fin_stav WHERE Fin_Stav_KonPlan_Anal_ID = '740000'").Rows(0)(0)))
            Assert.True(CBool(CallShared("Par_Promena_Konto", "Konto_Postoi", "100100")))
            OnUi(Sub()
                     Dim f = Make("Par_Promena_Konto")
                     f.Show() : Application.DoEvents()
                     CType(GetM(f, "t_staro"), Control).Text = "100100"
                     CType(GetM(f, "t_novo"), Control).Text = "999999"
                     CallM(f, "btn_Promeni_Click", Nothing, EventArgs.Empty)
                     f.Close()
                 End Sub, boxes)
            Assert.Contains(boxes, Function(b) b.Contains(BadKonto))
            Assert.Equal(0L, CLng(Query(conn, "SELECT COUNT(*) FROM fin_stav WHERE Fin_Stav_KonPlan_Anal_ID = '999999'").Rows(0)(0)))
        Finally
            Drop(conn)
        End Try
    End Sub

    ' Entry types are saved, a type without its number is refused; a payment order without a payee is
    ' refused with the code's message.
    <Fact>
    Public Sub Entry_types_are_saved_and_a_payment_order_needs_a_payee()
        Dim conn = NewDatabase()
        Dim boxes As New List(Of String)
        Try
            Dim saved As Boolean = False, refused As Boolean = True
            OnUi(Sub()
                     Dim f = Make("Fin_Tip_Nalog")
                     f.Show() : Application.DoEvents()
                     Dim t = CType(CType(GetM(f, "DG"), DataGridView).DataSource, DataTable)
                     t.Rows.Add(10, "10", "Извод")
                     t.Rows.Add(20, "20", "Фактури")
                     saved = CBool(CallM(f, "Snimi"))
                     t = CType(CType(GetM(f, "DG"), DataGridView).DataSource, DataTable)
                     t.Rows.Add(DBNull.Value, "30", "Без тип")
                     refused = CBool(CallM(f, "Snimi"))
                     f.Close()
                     Dim pp = Make("PP_10")
                     pp.Show() : Application.DoEvents()
                     CType(GetM(pp, "btn_Pecati"), Button).PerformClick()
                     pp.Close()
                 End Sub, boxes)
            Assert.True(saved)
            Assert.False(refused)
            Assert.Equal("Фактури", Query(conn, "SELECT Fin_tip_nal_Emri FROM fin_tip_nal WHERE Fin_tip_nal_ID = 20").Rows(0)(0))
            Assert.Equal(2L, CLng(Query(conn, "SELECT COUNT(*) FROM fin_tip_nal").Rows(0)(0)))
            Assert.Contains(boxes, Function(b) b.Contains("Ве молиме напишете тип на налог."))
            Assert.Contains(boxes, Function(b) b.Contains("Ве молиме внесете примач."))
        Finally
            Drop(conn)
        End Try
    End Sub

    ' Payment orders (RB67-73). The payer (F_Upis, refused without an account) and two payees (D_Upis), opened
    ' from the main window's Финансии tab, are saved in Nalozi.ini; PP_10 takes the payer and offers the payees, and each
    ' of two orders takes its payee's account and bank and goes to the print preview; one without an amount is refused.
    <Fact>
    Public Sub Payment_orders_take_the_saved_payees_and_print_and_one_without_an_amount_is_refused()
        Dim ini = CStr(CallShared("Fin_Nalozi", "Nalozi_Pateka"))
        Dim boxes As New List(Of String)
        Dim printed As New List(Of String)
        Dim read As New List(Of String)
        Try
            If File.Exists(ini) Then File.Delete(ini)
            Dim preview As New Dictionary(Of String, Action(Of Form)) From {
                {"PrintPreviewDialog", Sub(d)
                                           printed.Add(CType(d, PrintPreviewDialog).Document.DocumentName)
                                           d.Close()
                                       End Sub},
                {"F_Upis", Sub(fu)
                               CType(GetM(fu, "t_smetka"), Control).Text = ""
                               CType(GetM(fu, "btn_Snimi"), Button).PerformClick()
                               CType(GetM(fu, "t_emri"), Control).Text = "Демо ДООЕЛ"
                               CType(GetM(fu, "t_smetka"), Control).Text = "300000000000099"
                               CType(GetM(fu, "btn_Snimi"), Button).PerformClick()
                           End Sub},
                {"D_Upis", Sub(du)
                               Dim t = CType(CType(GetM(du, "DG"), DataGridView).DataSource, DataTable)
                               t.Rows.Add("Телеком", "300000000000011", "Комерцијална банка")
                               t.Rows.Add("Водовод", "210000000000022", "Стопанска банка")
                               CType(GetM(du, "btn_Snimi"), Button).PerformClick()
                           End Sub}}
            OnUi(Sub()
                     Dim w = Make("Jalvelix_New_Start")
                     For Each rb In {"RadButtonElement71", "RadButtonElement72"}
                         Dim tab = GetM(w, rb)
                         Do While tab IsNot Nothing AndAlso tab IsNot GetM(w, "RibbonTab6")
                             tab = tab.Parent
                         Loop
                         Assert.True(tab IsNot Nothing, rb & " is not on the Финансии tab")
                         GetM(w, rb).PerformClick()
                     Next
                     Dim pp = Make("PP_10")
                     pp.Show() : Application.DoEvents()
                     read.Add(CType(GetM(pp, "t_nalogodavac"), TextBox).Text & "/" & CType(GetM(pp, "t_smetka_nal"), TextBox).Text)
                     Dim cmb = CType(GetM(pp, "cmb_primac"), ComboBox)
                     For i = 0 To 1
                         cmb.SelectedIndex = i
                         CType(GetM(pp, "t_iznos"), NumericUpDown).Value = 100 * (i + 1)
                         read.Add(CType(GetM(pp, "t_smetka_pri"), TextBox).Text & "/" & CType(GetM(pp, "t_banka_pri"), TextBox).Text)
                         CType(GetM(pp, "btn_Pecati"), Button).PerformClick()
                     Next
                     CType(GetM(pp, "t_iznos"), NumericUpDown).Value = 0
                     CType(GetM(pp, "btn_Pecati"), Button).PerformClick()
                     pp.Close()
                 End Sub, boxes, preview)
            Assert.Equal({"Демо ДООЕЛ/300000000000099", "300000000000011/Комерцијална банка", "210000000000022/Стопанска банка"}, read)
            Assert.Contains(boxes, Function(b) b.Contains("Ве молиме внесете налогодавач и сметка."))
            Assert.Equal({"ПП 10", "ПП 10"}, printed)
            Assert.Contains(boxes, Function(b) b.Contains("Ве молиме внесете износ."))
        Finally
            If File.Exists(ini) Then File.Delete(ini)
        End Try
    End Sub

    ' Annual accounts, the checks before the closing entries. The period's postings (fin_bilans) are summed
    ' per account for the accounts of a step (cash: 10...), and the posted accounts that the chart lacks are listed.
    <Fact>
    Public Sub Annual_account_checks_sum_the_postings_and_list_accounts_missing_from_the_chart()
        Dim conn = NewDatabase()
        Try
            Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('100000', 'Жиро сметка'), ('102000', 'Благајна'), ('740000', 'Приходи')")
            Exec(conn, "INSERT INTO fin_bilans (Bilans_Konto, Bilans_Dolzi, Bilans_Pobaruva) VALUES ('100000', 500, 0), ('100000', 0, 120), ('102000', 40, 0), ('740000', 0, 420), ('639000', 0, 75)")
            Dim cash = CType(CallShared("Fin_Bilans_Kontrola", "Salda_Konti", New Object() {New String() {"10"}}), DataTable)
            Assert.Equal(2, cash.Rows.Count)
            Assert.Equal("100000", cash.Rows(0)(0))
            Assert.Equal(380.0, CDbl(cash.Rows(0)(4)))
            Assert.Equal(40.0, CDbl(cash.Rows(1)(4)))
            ' the margin the closing entries propose for products is the credit balance of 639
            Assert.Equal(75.0, CDbl(CallShared("Fin_Bilans_Marza", "Saldo_Pobaruva", "639")))
            Dim missing = Query(conn, CStr(Program.GetType("Jalvelix.Fin_Bilans_Konti").GetField("SQL_Konti", Any).GetValue(Nothing)))
            Assert.Equal(1, missing.Rows.Count)
            Assert.Equal("639000", missing.Rows(0)(0))
        Finally
            Drop(conn)
        End Try
    End Sub

    ' Annual accounts, the statements that the annual-accounts window opens (Fin_Bilans_Formulari). It fills the balance-sheet lines from
    ' the closing sheet's balances (less the write-offs), and Снима АОП stores every line in bilans_bs and the income statement's in bilans_bu.
    <Fact>
    Public Sub Annual_statements_fill_from_the_closing_sheet_and_store_their_lines()
        Dim conn = NewDatabase()
        Dim boxes As New List(Of String)
        Try
            Exec(conn, "INSERT INTO zaklucen_list (Zakl_List_konto, Zakl_List_Saldo_Dolzi) VALUES ('000100', 1000), ('008000', 300), ('001000', 200)")
            ' liabilities less the debit balances on their accounts: 270 500 less 271 50, and 266 20 on its own
            Exec(conn, "INSERT INTO zaklucen_list (Zakl_List_konto, Zakl_List_Saldo_Dolzi, Zakl_List_Saldo_Pob) VALUES ('270000', 0, 500), ('271000', 50, 0), ('266000', 20, 0)")
            Dim checks As New List(Of String())
            Dim statements As New Dictionary(Of String, Action(Of Form)) From {
                {"Fin_Bilans_Formulari", Sub(d)
                                             ' the current year's check (UltraButton4): assets against liabilities, then balanced
                                             For Each pasiva In {7800.0, 6800.0}
                                                 GetM(d, "bs063").Value = 6800.0
                                                 GetM(d, "bs111").Value = pasiva
                                                 GetM(d, "bu258").Value = 12.0
                                                 boxes.Clear()
                                                 CType(GetM(d, "UltraButton4"), Button).PerformClick()
                                                 checks.Add(boxes.ToArray())
                                             Next
                                             GetM(d, "bu201").Value = 1500.0
                                             CType(GetM(d, "UltraButton1"), Button).PerformClick()
                                             d.Close()
                                         End Sub}}
            OnUi(Sub()
                     ' the annual-accounts window (RB52), statements only: it opens Fin_Bilans_Formulari
                     Dim f = Make("Fin_Bilans_form")
                     f.Show() : Application.DoEvents()
                     CType(GetM(f, "Chk_Zak_Klizenja"), CheckBox).Checked = True
                     CType(GetM(f, "btn_prodolzi"), Button).PerformClick()
                 End Sub, boxes, statements)
            Assert.Equal(2, checks.Count)
            Assert.True(checks(0).Length = 2 AndAlso checks(0)(0).Contains("6800 <- BS63          BS111 ->  7800") AndAlso checks(0)(1).Contains("AKTIVA  - PASIVA"), String.Join(" / ", checks(0)))
            Assert.Empty(checks(1))
            Assert.Contains(boxes, Function(b) b.Contains("Податоците се снимени."))
            Dim rows = Query(conn, "SELECT Bil_BS_AOP, Bil_BS_Vlera_Tek FROM bilans_bs WHERE Bil_BS_AOP IN (2, 3, 5) ORDER BY Bil_BS_AOP")
            Assert.Equal(3, rows.Rows.Count)
            Assert.Equal(900.0, CDbl(rows.Rows(0)(1)))
            Assert.Equal(700.0, CDbl(rows.Rows(1)(1)))
            Assert.Equal(200.0, CDbl(rows.Rows(2)(1)))
            Assert.Equal({450.0, -20.0}, Query(conn, "SELECT Bil_BS_Vlera_Tek FROM bilans_bs WHERE Bil_BS_AOP IN (84, 107) ORDER BY Bil_BS_AOP").Rows.Cast(Of DataRow).Select(Function(r) CDbl(r(0))).ToArray())
            Assert.Equal(112, CInt(Query(conn, "SELECT COUNT(*) FROM bilans_bs").Rows(0)(0)))
            ' the income statement's lines go to bilans_bu, which the AOP report reads
            Assert.Equal(1500.0, CDbl(Query(conn, "SELECT Bil_BU_Vlera_Tek FROM bilans_bu WHERE Bil_BU_AOP = 201").Rows(0)(0)))
            Assert.Equal(93, CInt(Query(conn, "SELECT COUNT(*) FROM bilans_bu").Rows(0)(0)))
        Finally
            Drop(conn)
        End Try
    End Sub

    ' Annual accounts, budget users (RB52 with Firma_Tip "B"): the start window builds the closing sheet of the period and the
    ' budget balance sheet shows its totals per group, assets against liabilities; a reversed period is refused.
    <Fact>
    Public Sub Budget_balance_sheet_shows_the_closing_sheets_totals()
        Dim conn = NewDatabase()
        Dim boxes As New List(Of String)
        Try
            Dim y = OfThisYear(conn, "('100000', 'Жиро сметка'), ('900000', 'Извори')")
            Exec(conn, "INSERT INTO fin_stav (Fin_Stav_tip_nal_ID, Fin_Stav_Br_nalog, Fin_Stav_KonPlan_Anal_ID, Fin_Stav_Datum_evid, Fin_Stav_Dolzi, Fin_Stav_Pobaruva) VALUES " &
                 "(10, 1, '100000', '" & y & "-03-01', 800, 0), (10, 1, '900000', '" & y & "-03-01', 0, 800)")
            Dim shown As Double() = Nothing
            Dim dialogs As New Dictionary(Of String, Action(Of Form)) From {
                {"Bilans_Budget_Folmurari", Sub(d)
                                                shown = {"bs126", "bs162", "tvkupaktiva", "tvkuppas", "trazlika"}.Select(Function(n) CDbl(GetM(d, n).Value)).ToArray()
                                                d.Close()
                                            End Sub}}
            OnUi(Sub()
                     Dim f = Make("Bilans_Budget_Start")
                     f.Show() : Application.DoEvents()
                     CType(GetM(f, "data_prej"), DateTimePicker).Value = New Date(y + 1, 1, 1)
                     CType(GetM(f, "btn_Prodolzi"), Button).PerformClick()
                     CType(GetM(f, "data_prej"), DateTimePicker).Value = New Date(y, 1, 1)
                     CType(GetM(f, "btn_Prodolzi"), Button).PerformClick()
                 End Sub, boxes, dialogs)
            Assert.Contains(boxes, Function(b) b.Contains("Почетниот датум е поголем од крајниот датум."))
            Assert.Equal({800.0, 800.0, 800.0, 800.0, 0.0}, shown)
        Finally
            Drop(conn)
        End Try
    End Sub

    ''' <summary>
    ''' The year-end of a company of the type given, as the annual-accounts window (RB52) runs it on a year's revenue of
    ''' 1000 and expenses of 600: the period's postings and closing sheet (UltraButton7), then the closing entries
    ''' (btn_prodolzi, reached through the checks btn1 ... btn7), their entry 998 saved as it stands at each review
    ''' (unless dialogs handles the review), with production (chk_600) where asked. Returns the balance (debit less credit) of each account afterwards.
    ''' </summary>
    Private Shared Function YearEnd(conn As String, tip As String, boxes As List(Of String), dialogs As Dictionary(Of String, Action(Of Form)), Optional production As Boolean = False) As Dictionary(Of String, Double)
        Dim was = GetSetting("Firma_Tip")
        Dim y = OfThisYear(conn, "('100000', 'Жиро сметка'), ('400000', 'Материјали'), ('740000', 'Приходи')")
        Exec(conn, "INSERT INTO fin_stav (Fin_Stav_tip_nal_ID, Fin_Stav_Br_nalog, Fin_Stav_KonPlan_Anal_ID, Fin_Stav_Datum_evid, Fin_Stav_Opis, Fin_Stav_Dolzi, Fin_Stav_Pobaruva) VALUES " &
             "(10, 1, '100000', '" & y & "-02-01', 'уплата', 1000, 0), (10, 1, '740000', '" & y & "-02-01', 'уплата', 0, 1000), " &
             "(10, 2, '400000', '" & y & "-03-01', 'материјал', 600, 0), (10, 2, '100000', '" & y & "-03-01', 'материјал', 0, 600)")
        dialogs("Fin_Zaklucen_List_Stavki") = Sub(d) d.Close()
        If Not dialogs.ContainsKey("Fin_NewLook_Stavki") Then dialogs("Fin_NewLook_Stavki") = Sub(d) CallM(d, "btn_Snimi_Click", Nothing, EventArgs.Empty)
        Try
            SetSetting("Firma_Tip", tip)
            OnUi(Sub()
                     Dim f = Make("Fin_Bilans_form")
                     f.Show() : Application.DoEvents()
                     CType(GetM(f, "UltraButton7"), Button).PerformClick()
                     If production Then GetM(f, "chk_600").Checked = True
                     CallM(f, "btn_prodolzi_Click", Nothing, EventArgs.Empty)
                 End Sub, boxes, dialogs)
        Finally
            SetSetting("Firma_Tip", was)
        End Try
        Return Query(conn, "SELECT Fin_Stav_KonPlan_Anal_ID, SUM(Fin_Stav_Dolzi - Fin_Stav_Pobaruva) FROM fin_stav GROUP BY Fin_Stav_KonPlan_Anal_ID").
            Rows.Cast(Of DataRow).ToDictionary(Function(r) CStr(r(0)), Function(r) CDbl(r(1)))
    End Function

    ' Annual accounts, organisations (Firma_Tip "O"): the closing entries close class 4 and class 7 into 790 and the surplus
    ' through 800 ... 826 into 296; the profit-tax form (Fin_Bilans_ORG_DB) and the organisations' statements
    ' (Fin_Bilans_Org_Formulari) are saved in dan_bilans, bilans_bu and bilans_pospod. The statements open with the
    ' activities and, on each special-data line, the accounts its label names (407д: 407..., 730д: 730...), whose
    ' year's expense or revenue fills the line, though the closing entries have brought their balances to 0.
    <Fact>
    Public Sub Organisations_closing_entries_book_the_surplus_and_their_statements_are_saved()
        Dim conn = NewDatabase()
        Dim boxes As New List(Of String)
        Try
            Exec(conn, "INSERT INTO dejnost (Dejnost_Sifra, Dejnost_emri) VALUES ('94.99', 'Здруженија'), ('85.59', 'Образование')")
            Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('730100', 'Членарини'), ('230000', 'Обврски'), ('407000', 'Патни трошоци')")
            Exec(conn, "INSERT INTO fin_stav (Fin_Stav_tip_nal_ID, Fin_Stav_Br_nalog, Fin_Stav_KonPlan_Anal_ID, Fin_Stav_Datum_evid, Fin_Stav_Opis, Fin_Stav_Dolzi, Fin_Stav_Pobaruva) VALUES " &
                 "(10, 3, '230000', '" & Today.Year & "-04-01', 'членарина', 50, 0), (10, 3, '730100', '" & Today.Year & "-04-01', 'членарина', 0, 50), " &
                 "(10, 4, '407000', '" & Today.Year & "-04-02', 'патување', 30, 0), (10, 4, '230000', '" & Today.Year & "-04-02', 'патување', 0, 30)")
            Dim lists As Integer() = Nothing, lines As Double() = Nothing
            Dim dialogs As New Dictionary(Of String, Action(Of Form)) From {
                {"Fin_Bilans_ORG_DB", Sub(d) CType(GetM(d, "UltraButton1"), Button).PerformClick()},
                {"Fin_Bilans_Org_Formulari", Sub(d)
                                                 lists = {"SPD_EMRI1", "c612", "c633"}.Select(Function(n) CType(GetM(d, n).DataSource, DataSet).Tables(0).Rows.Count).ToArray()
                                                 GetM(d, "c612").Value = "407000"
                                                 GetM(d, "c633").Value = "730100"
                                                 lines = {"pp612", "pp633"}.Select(Function(n) CDbl(GetM(d, n).Value)).ToArray()
                                                 GetM(d, "bu201").Value = 1000.0
                                                 CType(GetM(d, "UltraButton1"), Button).PerformClick()
                                             End Sub}}
            Dim saldo = YearEnd(conn, "O", boxes, dialogs)
            Assert.Equal(0.0, saldo("400000"))
            Assert.Equal(0.0, saldo("740000"))
            Assert.Equal(0.0, saldo("790000"))
            Assert.Equal(-420.0, saldo("296000"))
            Assert.Equal({2, 1, 1}, lists)
            Assert.Equal({30.0, 50.0}, lines)
            Assert.Equal({30.0, 50.0}, Query(conn, "SELECT Bil_PP_Vlera_Tek FROM bilans_pospod WHERE Bil_PP_AOP IN (612, 633) ORDER BY Bil_PP_AOP").Rows.Cast(Of DataRow).Select(Function(r) CDbl(r(0))).ToArray())
            Assert.Equal(400.0, saldo("100000"))
            Assert.Equal(1000.0, CDbl(Query(conn, "SELECT Bil_BU_Vlera_Tek FROM bilans_bu WHERE Bil_BU_AOP = 201").Rows(0)(0)))
            Assert.True(CInt(Query(conn, "SELECT COUNT(*) FROM dan_bilans").Rows(0)(0)) >= 51)
        Finally
            Drop(conn)
        End Try
    End Sub

    ' Annual accounts, organisations with a profit tax: an advance paid on 810 larger than the year's tax (10% of the
    ' 1000 entered on the tax form) is closed, the tax against it and the rest to 170010, and the entries balance.
    <Fact>
    Public Sub Organisations_closing_entries_close_an_advance_larger_than_the_tax()
        Dim conn = NewDatabase()
        Dim boxes As New List(Of String)
        Try
            Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('810000', 'Аконтации'), ('170010', 'Побарувања за повеќе платен данок')")
            Exec(conn, "INSERT INTO fin_stav (Fin_Stav_tip_nal_ID, Fin_Stav_Br_nalog, Fin_Stav_KonPlan_Anal_ID, Fin_Stav_Datum_evid, Fin_Stav_Opis, Fin_Stav_Dolzi, Fin_Stav_Pobaruva) VALUES " &
                 "(10, 5, '810000', '" & Today.Year & "-04-01', 'аконтација', 150, 0), (10, 5, '100000', '" & Today.Year & "-04-01', 'аконтација', 0, 150)")
            Dim dialogs As New Dictionary(Of String, Action(Of Form)) From {
                {"Fin_Bilans_ORG_DB", Sub(d)
                                          GetM(d, "d02").Value = 1000.0
                                          CType(GetM(d, "UltraButton1"), Button).PerformClick()
                                      End Sub},
                {"Fin_Bilans_Org_Formulari", Sub(d) d.Close()}}
            Dim saldo = YearEnd(conn, "O", boxes, dialogs)
            Assert.Equal(0.0, saldo("810000"))
            Assert.Equal(50.0, saldo("170010"))
            Assert.Equal(0.0, saldo.Values.Sum())
        Finally
            Drop(conn)
        End Try
    End Sub

    ' Annual accounts, organisations, on a loss: the profit-tax form's tax base (AOP 28, AOP 01 - AOP 27 >= 0) stays at 0 and
    ' no tax is computed; the loss goes to the tax credit line (AOP 43) alone.
    <Fact>
    Public Sub Organisations_profit_tax_form_takes_no_tax_on_a_loss()
        Dim conn = NewDatabase()
        Dim boxes As New List(Of String)
        Dim rate = Program.GetType("Jalvelix.Variables", True).GetField("Bilans_Danok_na_Dobivka", Any)
        Dim was = rate.GetValue(Nothing)
        Try
            rate.SetValue(Nothing, 10.0)
            Dim shown As Double() = Nothing
            OnUi(Sub()
                     Dim f = Make("Fin_Bilans_ORG_DB")
                     f.Show() : Application.DoEvents()
                     GetM(f, "d02").Value = 100.0
                     GetM(f, "d27").Value = 150.0
                     shown = {"d28", "d31", "d43"}.Select(Function(n) CDbl(GetM(f, n).Value)).ToArray()
                 End Sub, boxes)
            Assert.Equal({0.0, 0.0, -50.0}, shown)
        Finally
            rate.SetValue(Nothing, was)
            Drop(conn)
        End Try
    End Sub

    ' Annual accounts, companies (Firma_Tip "F"): the closing entries close class 4 through 491 into 700 and class 7 into 800;
    ' the profit-tax form (Fin_Bilans_DBVP_DB, chosen in Fin_Bilans_DBVPDB_par) takes its 10% of the profit, which the
    ' entries book on 233 with the rest of the profit on 951, and the statements that follow are saved.
    <Fact>
    Public Sub Companies_closing_entries_book_the_profit_tax_and_the_profit()
        Dim conn = NewDatabase()
        Dim boxes As New List(Of String)
        Try
            Dim taxForm = False
            Dim dialogs As New Dictionary(Of String, Action(Of Form)) From {
                {"Fin_Bilans_DBVPDB_par", Sub(d)
                                              CType(GetM(d, "opt_DB2"), RadioButton).Checked = True
                                              CType(GetM(d, "btn_Prodolzi"), Button).PerformClick()
                                          End Sub},
                {"Fin_Bilans_DBVP_DB", Sub(d)
                                           taxForm = CDbl(GetM(d, "d01").Value) = 400.0
                                           CType(GetM(d, "UltraButton1"), Button).PerformClick()
                                       End Sub},
                {"Fin_Bilans_Formulari", Sub(d)
                                             CType(GetM(d, "UltraButton1"), Button).PerformClick()
                                             d.Close()
                                         End Sub}}
            Dim saldo = YearEnd(conn, "F", boxes, dialogs)
            Assert.True(taxForm, "the profit-tax form did not show the profit")
            Assert.Equal(0.0, saldo("400000"))
            Assert.Equal(0.0, saldo("740000"))
            Assert.Equal(0.0, saldo("800000"))
            Assert.Equal(-40.0, saldo("233000"))
            Assert.Equal(-360.0, saldo("951000"))
            Assert.Equal(40.0, CDbl(Query(conn, "SELECT DB_Vlera FROM dan_bilans WHERE DB_AOP = 50").Rows(0)(0)))
            Assert.Contains(boxes, Function(b) b.Contains("Податоците се снимени."))
        Finally
            Drop(conn)
        End Try
    End Sub

    ' Annual accounts, companies with production (chk_600): class 4 goes through 600 to the 630 accounts, and the balances of
    ' all of them close against 700000, so the closing entries balance.
    <Fact>
    Public Sub Production_companies_close_every_630_account_into_700()
        Dim conn = NewDatabase()
        Dim boxes As New List(Of String)
        Dim was = GetSetting("Prg_Fin_Zavrshna")
        Try
            Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('630000', 'Производи'), ('630100', 'Производи 2')")
            Exec(conn, "INSERT INTO fin_stav (Fin_Stav_tip_nal_ID, Fin_Stav_Br_nalog, Fin_Stav_KonPlan_Anal_ID, Fin_Stav_Datum_evid, Fin_Stav_Opis, Fin_Stav_Dolzi, Fin_Stav_Pobaruva) VALUES " &
                 "(10, 5, '630000', '" & Today.Year & "-04-01', 'производи', 300, 0), (10, 5, '630100', '" & Today.Year & "-04-01', 'производи', 200, 0), (10, 5, '100000', '" & Today.Year & "-04-01', 'производи', 0, 500)")
            Dim dialogs As New Dictionary(Of String, Action(Of Form)) From {
                {"Fin_Bilans_Marza_639", Sub(d) CType(GetM(d, "btn_Da"), Button).PerformClick()},
                {"Fin_Bilans_Formulari", Sub(d) d.Close()}}
            ' the closing ends with the statements, after the first review
            SetSetting("Prg_Fin_Zavrshna", "0")
            Dim saldo = YearEnd(conn, "F", boxes, dialogs, True)
            Assert.Equal(0.0, saldo("630000"))
            Assert.Equal(0.0, saldo("630100"))
            Assert.Equal(0.0, saldo.Values.Sum())
        Finally
            SetSetting("Prg_Fin_Zavrshna", was)
            Drop(conn)
        End Try
    End Sub

    ' Annual accounts, companies: the user who leaves the review of the closing entries without saving stops the closing, and
    ' no statements follow, also where the closing ends with them (Prg_Fin_Zavrshna 0).
    <Fact>
    Public Sub Leaving_the_review_of_the_closing_entries_opens_no_statements()
        Dim conn = NewDatabase()
        Dim boxes As New List(Of String)
        Dim was = GetSetting("Prg_Fin_Zavrshna")
        Try
            Dim statements = False
            Dim dialogs As New Dictionary(Of String, Action(Of Form)) From {
                {"Fin_NewLook_Stavki", Sub(d)
                                           ' as DILEXIT does when the user answers Yes
                                           Program.GetType("Jalvelix.Variables").GetField("_Global_Nalog_STOP", Any).SetValue(Nothing, 1)
                                           d.Close()
                                       End Sub},
                {"Fin_Bilans_Formulari", Sub(d)
                                             statements = True
                                             d.Close()
                                         End Sub}}
            SetSetting("Prg_Fin_Zavrshna", "0")
            YearEnd(conn, "F", boxes, dialogs)
            Assert.False(statements, "the statements opened after the closing was stopped")
        Finally
            Program.GetType("Jalvelix.Variables").GetField("_Global_Nalog_STOP", Any).SetValue(Nothing, 0)
            SetSetting("Prg_Fin_Zavrshna", was)
            Drop(conn)
        End Try
    End Sub

    ' Annual accounts, small companies (Firma_Tip "S"): the closing entries book the profit on 951 (the account the closing
    ' adds to the chart, or the review would drop its line) and the income-expense form shows the period's income,
    ' expenses and profit from the closing sheet; its tax base follows the profit when that is typed down to 0.
    <Fact>
    Public Sub Small_companies_closing_entries_book_the_profit_and_show_the_income_and_expenses()
        Dim conn = NewDatabase()
        Dim boxes As New List(Of String)
        Try
            Dim shown As Double() = Nothing
            Dim dialogs As New Dictionary(Of String, Action(Of Form)) From {
                {"Fin_Bilans_TP_PrihodiRashodi", Sub(d)
                                                     shown = {"d02", "d01", "d07", "d06", "d23", "a01", "a20"}.Select(Function(n) CDbl(GetM(d, n).Value)).ToArray()
                                                     ' the profit typed down to 0: the tax base follows it
                                                     GetM(d, "d23").Value = 0.0
                                                     CallM(d, "a_Leave", d, EventArgs.Empty)
                                                     shown = shown.Concat({CDbl(GetM(d, "a20").Value)}).ToArray()
                                                     d.Close()
                                                 End Sub}}
            Dim saldo = YearEnd(conn, "S", boxes, dialogs)
            Assert.Equal(0.0, saldo("800000"))
            Assert.Equal(-400.0, saldo("951000"))
            Assert.Equal(0.0, saldo.Values.Sum())
            Assert.Equal({1000.0, 1000.0, 600.0, 600.0, 400.0, 400.0, 400.0, 0.0}, shown)
        Finally
            Drop(conn)
        End Try
    End Sub

    ''' <summary>The working year is this year and the chart holds the accounts given as SQL rows (number, name); returns the year.</summary>
    Private Shared Function OfThisYear(conn As String, accounts As String) As Integer
        SetSetting("Prg_Rabotna_Godina", CStr(Today.Year))
        Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES " & accounts)
        Return Today.Year
    End Function

    Private Shared Sub SetSetting(name As String, value As Object)
        Dim settings = CType(Program.GetType("Jalvelix.My.MySettings").GetProperty("Default", Any).GetValue(Nothing), Configuration.ApplicationSettingsBase)
        settings(name) = value
    End Sub

    Private Shared Function GetSetting(name As String) As Object
        Dim settings = CType(Program.GetType("Jalvelix.My.MySettings").GetProperty("Default", Any).GetValue(Nothing), Configuration.ApplicationSettingsBase)
        Return settings(name)
    End Function

    ''' <summary>Types a value in a cell of the form's grid DG and ends the edit, as the user does.</summary>
    Private Shared Sub Typed(f As Form, row As Integer, col As Integer, value As Object)
        Dim dg = CType(GetM(f, "DG"), DataGridView)
        dg.CurrentCell = dg(col, row)
        dg(col, row).Value = value
        CallM(f, "DG_CellEndEdit", dg, New DataGridViewCellEventArgs(col, row))
    End Sub

    ''' <summary>A line of a journal entry typed in Fin_NewLook_Stavki: date, account, description, debit or credit.</summary>
    Private Shared Sub Line(f As Form, konto As String, opis As String, dolzi As Double, pobaruva As Double)
        Dim dg = CType(GetM(f, "DG"), DataGridView)
        Dim row = dg.Rows.Add()
        dg(0, row).Value = row + 1
        Typed(f, row, 1, Today)
        Typed(f, row, 2, konto)
        If opis IsNot Nothing Then Typed(f, row, 3, opis)
        If dolzi > 0 Then Typed(f, row, 5, 0.0) : Typed(f, row, 4, dolzi) Else Typed(f, row, 4, 0.0) : Typed(f, row, 5, pobaruva)
    End Sub

    ' Journal entries. Two entries are entered through the new-entry form; the second is first
    ' saved with a line without description, which the code refuses, and is then saved unbalanced: the list of
    ' unbalanced entries shows it. Corrected through the correction form, it leaves the list; the first entry is
    ' corrected too.
    <Fact>
    Public Sub Journal_entries_are_entered_corrected_and_the_unbalanced_listed()
        Dim conn = NewDatabase()
        Dim boxes As New List(Of String)
        Try
            Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri, Anal_Sub) VALUES ('100000', 'Жиро сметка', 0), ('740000', 'Приходи', 0)")
            Exec(conn, "INSERT INTO fin_tip_nal (Fin_tip_nal_ID, Fin_tip_nal_Emri) VALUES (10, 'Извод')")
            SetSetting("Prg_Rabotna_Godina", CStr(Today.Year))
            Dim entries As New Queue(Of Action(Of Form))
            entries.Enqueue(Sub(s)
                                Line(s, "100000", "уплата", 300, 0)
                                Line(s, "740000", "уплата", 0, 300)
                                CallM(s, "btn_Snimi_Click", Nothing, EventArgs.Empty)
                            End Sub)
            entries.Enqueue(Sub(s)
                                Line(s, "100000", Nothing, 50, 0)
                                Line(s, "740000", "услуга", 0, 40)
                                CallM(s, "btn_Snimi_Click", Nothing, EventArgs.Empty)
                                Assert.True(s.Visible)
                                Typed(s, 0, 3, "услуга")
                                CallM(s, "btn_Snimi_Click", Nothing, EventArgs.Empty)
                            End Sub)
            entries.Enqueue(Sub(s)
                                Dim dg = CType(GetM(s, "DG"), DataGridView)
                                Assert.Equal(2, dg.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
                                Typed(s, 1, 5, 50.0)
                                CallM(s, "btn_Snimi_Click", Nothing, EventArgs.Empty)
                            End Sub)
            entries.Enqueue(Sub(s)
                                Typed(s, 0, 3, "наплата")
                                CallM(s, "btn_Snimi_Click", Nothing, EventArgs.Empty)
                            End Sub)
            Dim dialogs As New Dictionary(Of String, Action(Of Form)) From {{"Fin_NewLook_Stavki", Sub(s) entries.Dequeue()(s)}}
            Dim unbalanced As DataTable = Nothing, after As DataTable = Nothing
            OnUi(Sub()
                     For n = 1 To 2
                         Dim p = Make("Fin_NewLook_Nov_Par")
                         p.Show() : Application.DoEvents()
                         Assert.Equal(CStr(n), CType(GetM(p, "txt_nalogbr"), Control).Text)
                         CallM(p, "btn_Prodolzi_Click", Nothing, EventArgs.Empty)
                     Next
                     Dim b = Make("Fin_NewLook_Nebalansirani_Nalozi_Browse")
                     b.Show() : Application.DoEvents()
                     unbalanced = CType(CType(GetM(b, "DG"), DataGridView).DataSource, DataTable)
                     b.Close()
                     For Each n In {"2", "1"}
                         Dim i = Make("Fin_NewLook_ispravka_par")
                         i.Show() : Application.DoEvents()
                         CType(GetM(i, "txt_nalogbr"), Control).Text = n
                         CallM(i, "btn_Prodolzi_Click", Nothing, EventArgs.Empty)
                     Next
                     b = Make("Fin_NewLook_Nebalansirani_Nalozi_Browse")
                     b.Show() : Application.DoEvents()
                     after = CType(CType(GetM(b, "DG"), DataGridView).DataSource, DataTable)
                     b.Close()
                 End Sub, boxes, dialogs)
            Assert.Equal(0, entries.Count)
            Assert.Contains(boxes, Function(x) x.Contains("Снимањето нее извршено"))
            Dim rows = Query(conn, "SELECT Fin_Stav_Br_nalog, Fin_Stav_KonPlan_Anal_ID, Fin_Stav_opis, Fin_Stav_Dolzi, Fin_Stav_Pobaruva, Fin_Stav_dp FROM fin_stav ORDER BY Fin_Stav_Br_nalog, Fin_Stav_nr_rend")
            Assert.Equal(4, rows.Rows.Count)
            Assert.Equal("НАПЛАТА", rows.Rows(0)(2))
            Assert.Equal("УПЛАТА", rows.Rows(1)(2))
            Assert.Equal(300.0, CDbl(rows.Rows(1)(4)))
            Assert.Equal("D", rows.Rows(2)(5))
            Assert.Equal(50.0, CDbl(rows.Rows(3)(4)))
            Assert.Equal(1, unbalanced.Rows.Count)
            Assert.Equal(2, CInt(unbalanced.Rows(0)("Налог")))
            Assert.Equal(10.0, CDbl(unbalanced.Rows(0)("Разлика")))
            Assert.Equal(0, after.Rows.Count)
        Finally
            Drop(conn)
        End Try
    End Sub

    ' Journal entries with debit and credit kept side by side (Prg_Opt_FinStavki_DolziPobaruva 1): a line with equal debit and
    ' credit is stored with its own amount, not the amount of the line above.
    <Fact>
    Public Sub A_two_sided_line_with_equal_debit_and_credit_stores_its_own_amount()
        Dim conn = NewDatabase()
        Dim boxes As New List(Of String)
        Dim was = GetSetting("Prg_Opt_FinStavki_DolziPobaruva")
        Try
            Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri, Anal_Sub) VALUES ('100000', 'Жиро сметка', 0), ('740000', 'Приходи', 0)")
            Exec(conn, "INSERT INTO fin_tip_nal (Fin_tip_nal_ID, Fin_tip_nal_Emri) VALUES (10, 'Извод')")
            SetSetting("Prg_Rabotna_Godina", CStr(Today.Year))
            SetSetting("Prg_Opt_FinStavki_DolziPobaruva", "1")
            Dim dialogs As New Dictionary(Of String, Action(Of Form)) From {{"Fin_NewLook_Stavki", Sub(s)
                                                                                                        Line(s, "100000", "уплата", 300, 0)
                                                                                                        Line(s, "740000", "пренос", 50, 0)
                                                                                                        Typed(s, 1, 5, 50.0)
                                                                                                        CallM(s, "btn_Snimi_Click", Nothing, EventArgs.Empty)
                                                                                                    End Sub}}
            OnUi(Sub()
                     Dim p = Make("Fin_NewLook_Nov_Par")
                     p.Show() : Application.DoEvents()
                     CallM(p, "btn_Prodolzi_Click", Nothing, EventArgs.Empty)
                 End Sub, boxes, dialogs)
            Dim rows = Query(conn, "SELECT Fin_Stav_Iznos, Fin_Stav_dp FROM fin_stav ORDER BY Fin_Stav_nr_rend")
            Assert.Equal(2, rows.Rows.Count)
            Assert.Equal("I", rows.Rows(1)(1))
            Assert.Equal(50.0, CDbl(rows.Rows(1)(0)))
        Finally
            SetSetting("Prg_Opt_FinStavki_DolziPobaruva", was)
            Drop(conn)
        End Try
    End Sub

    ''' <summary>The company logo the reports read as AppStartup & "\" & Firma_Emri & ".jpg" (under that literal name on Mono).</summary>
    Private Shared Sub Logo()
        Dim folder = Path.Combine(Path.GetTempPath(), "fin_logo")
        Directory.CreateDirectory(folder)
        Program.GetType("Jalvelix.Variables").GetField("AppStartup", Any).SetValue(Nothing, folder)
        SetSetting("Firma_Emri", "Demo")
        Using bmp As New Drawing.Bitmap(10, 10)
            bmp.Save(Path.Combine(folder, "Demo.jpg"), Drawing.Imaging.ImageFormat.Jpeg)
            bmp.Save(folder & "\Demo.jpg", Drawing.Imaging.ImageFormat.Jpeg)
        End Using
    End Sub

    ' The account card lists the opening balance and the postings of one account with the running
    ' balance; the general ledger lists the postings of the period. A card without an account number and a ledger
    ' whose period starts after it ends are refused with the code's messages.
    <Fact>
    Public Sub Account_card_and_general_ledger_list_the_postings()
        Dim conn = NewDatabase()
        Dim boxes As New List(Of String)
        Try
            Logo()
            Dim y = Today.Year
            Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('100000', 'Жиро сметка'), ('740000', 'Приходи')")
            Exec(conn, "INSERT INTO fin_stav_presaldo (Fin_Stav_PocSaldo_KonPlan_Anal_ID, Fin_Stav_PocSaldo_Datum_evid, Fin_Stav_PocSaldo_Dolzi, Fin_Stav_PocSaldo_Pobaruva) VALUES ('100000', '" & y & "-01-01', 500, 0)")
            Exec(conn, "INSERT INTO fin_stav (Fin_Stav_tip_nal_ID, Fin_Stav_Br_nalog, Fin_Stav_KonPlan_Anal_ID, Fin_Stav_Datum_evid, Fin_Stav_Opis, Fin_Stav_Dolzi, Fin_Stav_Pobaruva) VALUES " &
                 "(10, 1, '100000', '" & y & "-01-02', 'уплата', 300, 0), (10, 1, '740000', '" & y & "-01-02', 'уплата', 0, 300), (10, 2, '100000', '" & y & "-01-03', 'исплата', 0, 100)")
            Dim card As DataTable = Nothing, ledger As DataTable = Nothing
            Dim dialogs As New Dictionary(Of String, Action(Of Form)) From {
                {"Fin_NewLook_stavki_Kartica", Sub(k)
                                                   card = CType(CType(GetM(k, "DG"), DataGridView).DataSource, DataTable)
                                                   k.Close()
                                               End Sub},
                {"MatEX_Prodazba_Print", Sub(p)
                                             ledger = GetM(p, "ReportViewer1").Rows
                                             p.Close()
                                         End Sub}}
            OnUi(Sub()
                     Dim k = Make("Fin_Kartica_Par")
                     k.Show() : Application.DoEvents()
                     CType(GetM(k, "t_konto"), Control).Text = "жиро"
                     CallM(k, "btn_Prodolzi_Click", Nothing, EventArgs.Empty)
                     CType(GetM(k, "t_konto"), Control).Text = "100000"
                     CallM(k, "btn_Prodolzi_Click", Nothing, EventArgs.Empty)
                     k.Close()
                     Dim g = Make("Fin_Glavna_Kniga")
                     g.Show() : Application.DoEvents()
                     CType(GetM(g, "data_prej"), DateTimePicker).Value = Today.AddDays(1)
                     CallM(g, "btn_Prodolzi_Click", Nothing, EventArgs.Empty)
                     CType(GetM(g, "data_prej"), DateTimePicker).Value = New Date(y, 1, 1)
                     CallM(g, "btn_Prodolzi_Click", Nothing, EventArgs.Empty)
                     g.Close()
                 End Sub, boxes, dialogs)
            Assert.Contains(boxes, Function(b) b.Contains(BadKonto))
            Assert.Contains(boxes, Function(b) b.Contains("Почетниот датум е поголем од крајниот датум."))
            Assert.Equal(3, card.Rows.Count)
            Assert.Equal(New Double() {500, 800, 700}, card.Rows.Cast(Of DataRow).Select(Function(r) CDbl(r("Салдо"))).ToArray())
            Assert.Equal(4, ledger.Rows.Count)
            Assert.Equal(3, ledger.Rows.Cast(Of DataRow).Count(Function(r) CStr(r("Fin_Stav_PocSaldo_KonPlan_Anal_ID")) = "100000"))
            Assert.Equal(300.0, ledger.Rows.Cast(Of DataRow).Sum(Function(r) CDbl(r("Fin_Stav_PocSaldo_Pobaruva"))) - 100.0)
        Finally
            Drop(conn)
        End Try
    End Sub

    ' The closing sheet sums the opening balances and the postings per account into zaklucen_list and
    ' lists them, and each of its views prints the listed rows (RadMenuItem3); the year-end carry-over writes the
    ' balances of the balance-sheet accounts (two here) into the next year's database as its opening balances (the
    ' income account stays). A reversed period and a carry-over without the new year's database are refused with the
    ' code's messages.
    <Fact>
    Public Sub Closing_sheet_balances_are_carried_over_to_the_next_year()
        Dim nextYear = NewDatabase()
        Dim conn = NewDatabase()
        Dim boxes As New List(Of String)
        Try
            Dim y = OfThisYear(conn, "('100000', 'Жиро сметка'), ('740000', 'Приходи'), ('900000', 'Капитал')")
            Exec(conn, "INSERT INTO fin_stav_presaldo (Fin_Stav_PocSaldo_KonPlan_Anal_ID, Fin_Stav_PocSaldo_Datum_evid, Fin_Stav_PocSaldo_Dolzi, Fin_Stav_PocSaldo_Pobaruva) VALUES ('100000', '" & y & "-01-01', 500, 0), ('900000', '" & y & "-01-01', 0, 500)")
            Exec(conn, "INSERT INTO fin_stav (Fin_Stav_tip_nal_ID, Fin_Stav_Br_nalog, Fin_Stav_KonPlan_Anal_ID, Fin_Stav_Datum_evid, Fin_Stav_Dolzi, Fin_Stav_Pobaruva) VALUES " &
                 "(10, 1, '100000', '" & y & "-01-02', 300, 0), (10, 1, '740000', '" & y & "-01-02', 0, 300), (10, 2, '100000', '" & y & "-01-03', 0, 100)")
            Logo()
            Dim listed As Integer = -1
            Dim printed As New List(Of Integer)
            Dim dialogs As New Dictionary(Of String, Action(Of Form)) From {
                {"Fin_Zaklucen_List_Stavki", Sub(s)
                                                 listed = CType(GetM(s, "DG2"), DataGridView).Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow)
                                                 For Each view In {"0", "1", "2", "3", "10", "11", "12", "13"}
                                                     CType(s, Object).Par_llojzaklucni = view
                                                     CallM(s, "RadMenuItem3_Click", Nothing, EventArgs.Empty)
                                                 Next
                                                 s.Close()
                                             End Sub},
                {"MatEX_Prodazba_Print", Sub(p)
                                             printed.Add(GetM(p, "ReportViewer1").Rows.Rows.Count)
                                             p.Close()
                                         End Sub}}
            OnUi(Sub()
                     Dim p = Make("Fin_Zaklucen_List_par")
                     p.Show() : Application.DoEvents()
                     CType(GetM(p, "data_prej"), DateTimePicker).Value = New Date(y + 1, 1, 1)
                     CallM(p, "btn_Prodolzi_Click", Nothing, EventArgs.Empty)
                     CType(GetM(p, "data_prej"), DateTimePicker).Value = New Date(y, 1, 1)
                     CallM(p, "btn_Prodolzi_Click", Nothing, EventArgs.Empty)
                     Dim c = Make("Fin_Prenos_Godina")
                     c.Show() : Application.DoEvents()
                     CType(GetM(c, "t_baza"), Control).Text = ""
                     CallM(c, "btn_Prenesi_Click", Nothing, EventArgs.Empty)
                     CType(GetM(c, "t_baza"), Control).Text = New MySqlConnectionStringBuilder(nextYear).Database
                     CallM(c, "btn_Prenesi_Click", Nothing, EventArgs.Empty)
                 End Sub, boxes, dialogs)
            Assert.Contains(boxes, Function(b) b.Contains("Почетниот датум е поголем од крајниот датум."))
            Assert.Contains(boxes, Function(b) b.Contains("Ве молиме внесете ја базата на новата година."))
            Assert.Contains(boxes, Function(b) b.Contains("Пренесени салда : 2"))
            Assert.True(listed >= 2, "closing sheet rows: " & listed)
            Assert.Equal(Enumerable.Repeat(listed - 1, 8), printed) ' all but the total row
            Dim sheet = Query(conn, "SELECT Zakl_List_konto, Zakl_List_Saldo_Dolzi, Zakl_List_Saldo_Pob FROM zaklucen_list WHERE Zakl_List_konto IN ('100000', '740000') ORDER BY Zakl_List_konto")
            Assert.Equal(2, sheet.Rows.Count)
            Assert.Equal(700.0, CDbl(sheet.Rows(0)(1)))
            Assert.Equal(300.0, CDbl(sheet.Rows(1)(2)))
            Dim opening = Query(nextYear, "SELECT Fin_Stav_PocSaldo_KonPlan_Anal_ID, Fin_Stav_PocSaldo_Dolzi, Fin_Stav_PocSaldo_Datum_evid, Fin_Stav_PocSaldo_Pobaruva FROM fin_stav_presaldo ORDER BY Fin_Stav_PocSaldo_KonPlan_Anal_ID")
            Assert.Equal(2, opening.Rows.Count)
            Assert.Equal("100000", opening.Rows(0)(0))
            Assert.Equal(700.0, CDbl(opening.Rows(0)(1)))
            Assert.Equal(New Date(y + 1, 1, 1), CDate(opening.Rows(0)(2)).Date)
            Assert.Equal(500.0, CDbl(opening.Rows(1)(3)))
        Finally
            Drop(conn)
            Drop(nextYear)
        End Try
    End Sub

    ' Opening balances are typed in their list and saved; an unbalanced list is refused with the code's
    ' message and writes nothing.
    <Fact>
    Public Sub Opening_balances_are_saved_and_an_unbalanced_list_refused()
        Dim conn = NewDatabase()
        Dim boxes As New List(Of String)
        Try
            Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('100000', 'Жиро сметка'), ('900000', 'Капитал')")
            Dim refused = 0L
            OnUi(Sub()
                     Dim f = Make("Fin_Preneseni_salda_Stavki")
                     f.Show() : Application.DoEvents()
                     CType(GetM(f, "txt_Datum"), DateTimePicker).Value = New Date(2024, 1, 1)
                     Dim t = CType(CType(GetM(f, "DG"), DataGridView).DataSource, DataTable)
                     t.Rows.Add("100000", "", "Жиро сметка", 500, 0)
                     t.Rows.Add("900000", "", "Капитал", 0, 450)
                     CallM(f, "btn_Snimi_Click", Nothing, EventArgs.Empty)
                     refused = CLng(Query(CStr(GetSetting("DBConnStr")), "SELECT COUNT(*) FROM fin_stav_presaldo").Rows(0)(0))
                     t.Rows(1)("Побарува") = 500
                     CallM(f, "btn_Snimi_Click", Nothing, EventArgs.Empty)
                 End Sub, boxes)
            Assert.Contains(boxes, Function(b) b.Contains("Налогот не е балансиран"))
            Assert.Equal(0L, refused)
            Dim rows = Query(conn, "SELECT Fin_Stav_PocSaldo_KonPlan_Anal_ID, Fin_Stav_PocSaldo_Dolzi, Fin_Stav_PocSaldo_Pobaruva, Fin_Stav_PocSaldo_Datum_evid FROM fin_stav_presaldo ORDER BY Fin_Stav_PocSaldo_Nr_rend")
            Assert.Equal(2, rows.Rows.Count)
            Assert.Equal(500.0, CDbl(rows.Rows(0)(1)))
            Assert.Equal("900000", rows.Rows(1)(0))
            Assert.Equal(500.0, CDbl(rows.Rows(1)(2)))
            Assert.Equal(New Date(2024, 1, 1), CDate(rows.Rows(1)(3)).Date)
        Finally
            Drop(conn)
        End Try
    End Sub

    ' Depreciation of the year. Each fixed asset in use by the year is written off at its rate over 12 months
    ' from its current value (cost plus revaluation less what earlier years wrote off: last year's figure, else the
    ' card's total, not its year), in whole amounts; an asset put in use in a later year is left out.
    <Fact>
    Public Sub Depreciation_of_the_year_writes_off_the_current_value_at_the_rate()
        Dim conn = NewDatabase()
        Try
            SetSetting("Prg_Rabotna_Godina", "2024")
            Exec(conn, "INSERT INTO amortizim (Amort_ID, Amort_Konto, Amort_Konto_Emri, Amort_CmimiFurn, Amort_Revalorizacija_Vlera, Amort_Perqind_Amort, Amort_Data_Pun, Amort_Llog_Shuma, Amort_PoslGodAmort) VALUES " &
                 "(1, '020000', 'Возило', 12000, 0, 10, '2023-05-01', 3000, 2023), (2, '022000', 'Компјутер', 5500, 500, 20, NULL, 0, 0), (3, '022000', 'Печатач', 900, 0, 20, '2025-02-01', 0, 0)")
            Exec(conn, "INSERT INTO amortgod (AmortGod, AmortGod_AmortID, AmortGod_Vlera) VALUES (2023, 2, 1000)")
            Dim listed As DataTable = Nothing, corrected As DataTable = Nothing
            ' the first asset corrected to 6 months: half a year at the same monthly amount
            Dim dialogs As New Dictionary(Of String, Action(Of Form)) From {
                {"Fin_Osn_Presmetka_browse_Par", Sub(d)
                                                     GetM(d, "t_Meseci").Value = 6
                                                     CallM(d, "t_nabvred_Leave", GetM(d, "t_Meseci"), EventArgs.Empty)
                                                     CallM(d, "BTN_PRODOLZI_Click", Nothing, EventArgs.Empty)
                                                 End Sub}}
            OnUi(Sub()
                     Dim f = Make("Fin_Osn_Presmetka_amort_Par")
                     f.Show() : Application.DoEvents()
                     CallM(f, "btn_Presmetaj_Click", Nothing, EventArgs.Empty)
                     Dim dg = CType(GetM(f, "DG"), DataGridView)
                     listed = CType(dg.DataSource, DataTable)
                     dg.CurrentCell = dg.Rows(0).Cells(0)
                     CallM(f, "btn_Otvori_Click", Nothing, EventArgs.Empty)
                     corrected = CType(dg.DataSource, DataTable)
                     f.Close()
                 End Sub, New List(Of String), dialogs)
            Assert.Equal(2, listed.Rows.Count)
            Assert.Equal("Возило", listed.Rows(0)("Назив"))
            Assert.Equal(3000.0, CDbl(listed.Rows(0)("Отпишано")))
            Assert.Equal(9000.0, CDbl(listed.Rows(0)("Тековна")))
            Assert.Equal(75.0, CDbl(listed.Rows(0)("Месечно")))
            Assert.Equal(900.0, CDbl(listed.Rows(0)("Амортизација")))
            Assert.Equal(5000.0, CDbl(listed.Rows(1)("Тековна")))
            Assert.Equal(83.0, CDbl(listed.Rows(1)("Месечно")))
            Assert.Equal(996.0, CDbl(listed.Rows(1)("Амортизација")))
            Assert.Equal(75.0, CDbl(corrected.Rows(0)("Месечно")))
            Assert.Equal(450.0, CDbl(corrected.Rows(0)("Амортизација")))
        Finally
            Drop(conn)
        End Try
    End Sub

    ' Foreign-currency bank statements. Each line is valued in denars at the document's and at the bank's rate;
    ' the difference is the exchange difference and the bank's fee is valued at the bank's rate. Two statements are
    ' saved and listed; a line without the bank's rate is refused with the code's message.
    <Fact>
    Public Sub Bank_statements_value_their_lines_and_one_without_a_rate_is_refused()
        Dim conn = NewDatabase()
        Dim boxes As New List(Of String)
        Try
            Dim listed As DataTable = Nothing
            OnUi(Sub()
                     CallShared("Mod_Ndrime_Ne_Baze", "Ndro_Databazat") ' the program's schema upgrade at login makes fin_dev_izvod
                     Dim f = Make("fin_DevIzvodi_Browse")
                     f.Show() : Application.DoEvents()
                     Dim t = CType(CType(GetM(f, "DG_Stavki"), DataGridView).DataSource, DataTable)
                     t.Rows.Add("Ф-12", "Наплата", 1000, 61.5, 1000, Nothing, 5, "120000", "100000")
                     CallM(f, "btn_Snimi_Click", Nothing, EventArgs.Empty)
                     t.Rows(0)("КурсБанка") = 61.7
                     t.Rows.Add("Ф-13", "Наплата", 500, 61.5, 500, 61.3, 0, "120000", "100000")
                     CallM(f, "btn_Snimi_Click", Nothing, EventArgs.Empty)
                     CallM(f, "btn_Nov_Click", Nothing, EventArgs.Empty)
                     Assert.Equal("2", CType(GetM(f, "t_izvodbr"), Control).Text)
                     t = CType(CType(GetM(f, "DG_Stavki"), DataGridView).DataSource, DataTable)
                     t.Rows.Add("Ф-20", "Наплата", 100, 61.5, 100, 61.5, 0, "120000", "100000")
                     CallM(f, "btn_Snimi_Click", Nothing, EventArgs.Empty)
                     listed = CType(CType(GetM(f, "DG"), DataGridView).DataSource, DataTable)
                     f.Close()
                 End Sub, boxes)
            Assert.Contains(boxes, Function(b) b.Contains("Ве молиме внесете курс на документот и курс на банката."))
            Assert.Equal(2, listed.Rows.Count)
            Assert.Equal(1, CInt(listed.Rows(1)("Извод")))
            Assert.Equal(100.0, CDbl(listed.Rows(1)("КурснаРазлика")), 2)
            Assert.Equal(92350.0, CDbl(listed.Rows(1)("Денари")), 2)
            Dim first = Query(conn, "SELECT Dev_Dok_Den_Iznos, Dev_Banka_Den_Prov, Dev_Zad_103, Dev_Kursna_Razlika FROM fin_dev_izvod WHERE Dev_Dok_FID = 'Ф-12'")
            Assert.Equal(61500.0, CDbl(first.Rows(0)(0)), 2)
            Assert.Equal(308.5, CDbl(first.Rows(0)(1)), 2)
            Assert.Equal(62008.5, CDbl(first.Rows(0)(2)), 2)
            Assert.Equal(200.0, CDbl(first.Rows(0)(3)), 2)
        Finally
            Drop(conn)
        End Try
    End Sub

    ' The VAT return of a quarter takes each field from its formula (fin_formula, For_TIP 'DDV': an account
    ' and the part of the closing sheet, e.g. "230TP" the credit of the period on 230...) over the quarter's
    ' postings, and is saved and listed. The formulas are set in the first return's editor (Button6), which stores
    ' them in the rows the schema ships, and the second return reads them from there. The first return's check
    ' (Button1) finds its tax out of line with its base and says so; the second's passes.
    <Fact>
    Public Sub Vat_returns_take_their_fields_from_the_quarters_postings()
        Dim conn = NewDatabase()
        Dim boxes As New List(Of String)
        Try
            Dim y = OfThisYear(conn, "('130000', 'Претходен ДДВ'), ('230000', 'ДДВ обврска'), ('100000', 'Жиро сметка')")
            Exec(conn, "INSERT INTO fin_stav (Fin_Stav_tip_nal_ID, Fin_Stav_Br_nalog, Fin_Stav_KonPlan_Anal_ID, Fin_Stav_Datum_nal, Fin_Stav_Datum_evid, Fin_Stav_Dolzi, Fin_Stav_Pobaruva) VALUES " &
                 "(10, 1, '230000', '" & y & "-02-10', '" & y & "-02-10', 0, 180), (10, 1, '130000', '" & y & "-02-10', '" & y & "-02-10', 90, 0), (10, 1, '100000', '" & y & "-02-10', '" & y & "-02-10', 90, 0), " &
                 "(10, 2, '230000', '" & y & "-05-10', '" & y & "-05-10', 0, 36), (10, 2, '100000', '" & y & "-05-10', '" & y & "-05-10', 36, 0)")
            Dim fields As New List(Of Double())
            Dim dialogs As New Dictionary(Of String, Action(Of Form)) From {
                {"fin_DDV_prijava", Sub(d)
                                        If fields.Count = 0 Then
                                            CType(GetM(d, "f1"), Control).Text = "230TP"
                                            CType(GetM(d, "f2"), Control).Text = "130TD"
                                            CallM(d, "Button6_Click", Nothing, EventArgs.Empty)
                                        End If
                                        fields.Add({CDbl(GetM(d, "a1").Value), CDbl(GetM(d, "a2").Value)})
                                        CallM(d, "Button1_Click", Nothing, EventArgs.Empty)
                                        CallM(d, "Button2_Click", Nothing, EventArgs.Empty)
                                    End Sub}}
            Dim listed As DataTable = Nothing
            OnUi(Sub()
                     Dim b = Make("fin_DDV_prijava_Browse")
                     b.Show() : Application.DoEvents()
                     CType(GetM(b, "t_godina"), NumericUpDown).Value = y
                     For q = 0 To 1
                         CType(GetM(b, "cmb_kvartal"), ComboBox).SelectedIndex = q
                         CallM(b, "btn_Nova_Click", Nothing, EventArgs.Empty)
                     Next
                     listed = CType(CType(GetM(b, "DG"), DataGridView).DataSource, DataTable)
                     b.Close()
                 End Sub, boxes, dialogs)
            Assert.Equal(2, fields.Count)
            Assert.Equal(1, boxes.Where(Function(b) b.Contains("Проверете ги Податоците")).Count())
            Assert.Equal({180.0, 90.0}, fields(0))
            Assert.Equal({36.0, 0.0}, fields(1))
            Assert.Equal(2, listed.Rows.Count)
            Dim saved = Query(conn, "SELECT ddv_kvartal, ddv_OD, ddv_1, ddv_2 FROM fin_ddv_prijavi ORDER BY ddv_OD")
            Assert.Equal(New Date(y, 4, 1), CDate(saved.Rows(1)(1)).Date)
            Assert.Equal(180.0, CDbl(saved.Rows(0)(2)))
            Assert.Equal(90.0, CDbl(saved.Rows(0)(3)))
            Assert.Equal(36.0, CDbl(saved.Rows(1)(2)))
        Finally
            Drop(conn)
        End Try
    End Sub

    ''' <summary>A new quarter's VAT return opened as fin_DDV_prijava_Browse opens it, on the first quarter of year y.</summary>
    Private Shared Function NewVatReturn(y As Integer) As Form
        Dim f = Make("fin_DDV_prijava")
        CType(f, Object).Par_Llojforme = "insert"
        CType(f, Object).Par_Kvartal = "1"
        GetM(f, "cmb_OD").Value = New Date(y, 1, 1)
        GetM(f, "cmb_Do").Value = New Date(y, 3, 31)
        GetM(f, "cmb_rok").Value = New Date(y, 4, 25)
        f.Show() : Application.DoEvents()
        Return f
    End Function

    ' The return's fields under the program's Macedonian culture: an account's sum with decimals (180.50 on 230)
    ' comes into its field (of whole denars) and an empty formula gives 0.
    <Fact>
    Public Sub Vat_return_fields_keep_decimals_and_take_an_empty_formula_as_zero()
        Dim conn = NewDatabase()
        Dim boxes As New List(Of String)
        Try
            Dim y = OfThisYear(conn, "('230000', 'ДДВ обврска'), ('100000', 'Жиро сметка')")
            Exec(conn, "INSERT INTO fin_stav (Fin_Stav_tip_nal_ID, Fin_Stav_Br_nalog, Fin_Stav_KonPlan_Anal_ID, Fin_Stav_Datum_nal, Fin_Stav_Datum_evid, Fin_Stav_Dolzi, Fin_Stav_Pobaruva) VALUES " &
                 "(10, 1, '230000', '" & y & "-02-10', '" & y & "-02-10', 0, 180.5), (10, 1, '100000', '" & y & "-02-10', '" & y & "-02-10', 180.5, 0)")
            Dim a1 As Double = -1, a2 As Double = -1
            OnUi(Sub()
                     Dim f = NewVatReturn(y)
                     CType(GetM(f, "f1"), Control).Text = "230TP"
                     CType(GetM(f, "f2"), Control).Text = ""
                     CallM(f, "Refresh_TeDhenat")
                     a1 = CDbl(GetM(f, "a1").Value)
                     a2 = CDbl(GetM(f, "a2").Value)
                     f.Close()
                 End Sub, boxes)
            Assert.Equal(181.0, a1)
            Assert.Equal(0.0, a2)
        Finally
            Drop(conn)
        End Try
    End Sub

    ' A new return whose save fails (its table is gone) says so and stays open with what was entered, as the
    ' save's schedules and closing wait for a saved return.
    <Fact>
    Public Sub A_vat_return_whose_save_fails_stays_open()
        Dim conn = NewDatabase()
        Dim boxes As New List(Of String)
        Try
            Dim y = OfThisYear(conn, "('230000', 'ДДВ обврска')")
            Dim open As Boolean = False
            OnUi(Sub()
                     Dim f = NewVatReturn(y)
                     Exec(conn, "DROP TABLE fin_ddv_prijavi")
                     CallM(f, "Button2_Click", Nothing, EventArgs.Empty)
                     open = f.Visible AndAlso Not f.IsDisposed
                     f.Close()
                 End Sub, boxes)
            Assert.True(open)
            Assert.Contains(boxes, Function(b) b.Contains("fin_ddv_prijavi"))
        Finally
            Drop(conn)
        End Try
    End Sub

    ' Account conversion (RB115). Each row of the grid moves an old account's postings to its new account;
    ' a row whose new account isn't in the chart is refused before anything moves.
    <Fact>
    Public Sub An_account_conversion_moves_each_row_and_refuses_an_account_outside_the_chart()
        Dim conn = NewDatabase()
        Dim boxes As New List(Of String)
        Try
            Exec(conn, "INSERT INTO konplan_anal (Anal_konto, Anal_Emri) VALUES ('100100', 'Жиро сметка'), ('120100', 'Купувачи')")
            Exec(conn, "INSERT INTO fin_stav (Fin_Stav_tip_nal_ID, Fin_Stav_Br_nalog, Fin_Stav_KonPlan_Anal_ID, Fin_Stav_Dolzi) VALUES (10, 1, '100000', 300), (10, 1, '120000', 0), (10, 2, '140000', 5)")
            OnUi(Sub()
                     Dim f = Make("Par_Konverzija_Konto")
                     f.Show() : Application.DoEvents()
                     Dim t = CType(CType(GetM(f, "DG"), DataGridView).DataSource, DataTable)
                     t.Rows.Add("100000", "100100")
                     t.Rows.Add("120000", "120100")
                     CallM(f, "btn_Konvertiraj_Click", Nothing, EventArgs.Empty)
                     t.Rows.Clear()
                     t.Rows.Add("140000", "149999")
                     CallM(f, "btn_Konvertiraj_Click", Nothing, EventArgs.Empty)
                     f.Close()
                 End Sub, boxes)
            Dim rows = Query(conn, "SELECT Fin_Stav_KonPlan_Anal_ID FROM fin_stav ORDER BY Fin_Stav_Br_nalog, Fin_Stav_KonPlan_Anal_ID")
            Assert.Equal({"100100", "120100", "140000"}, rows.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray())
            Assert.Contains(boxes, Function(b) b.Contains("Променети ставки : 2"))
            Assert.Contains(boxes, Function(b) b.Contains(BadKonto) AndAlso b.Contains("140000 -> 149999"))
        Finally
            Drop(conn)
        End Try
    End Sub

    ' The correction form refuses an entry type and number that has no lines, and opens nothing.
    <Fact>
    Public Sub The_correction_form_refuses_an_entry_that_does_not_exist()
        Dim conn = NewDatabase()
        Dim boxes As New List(Of String)
        Try
            Exec(conn, "INSERT INTO fin_tip_nal (Fin_tip_nal_ID, Fin_tip_nal_Emri) VALUES (10, 'Извод')")
            Exec(conn, "INSERT INTO fin_stav (Fin_Stav_tip_nal_ID, Fin_Stav_Br_nalog, Fin_Stav_KonPlan_Anal_ID, Fin_Stav_Dolzi) VALUES (10, 1, '100000', 300)")
            Dim opened = False
            OnUi(Sub()
                     Dim i = Make("Fin_NewLook_ispravka_par")
                     i.Show() : Application.DoEvents()
                     CType(GetM(i, "txt_nalogbr"), Control).Text = "7"
                     CallM(i, "btn_Prodolzi_Click", Nothing, EventArgs.Empty)
                     opened = Application.OpenForms.Cast(Of Form).Any(Function(x) x.GetType().Name = "Fin_NewLook_Stavki")
                     i.Close()
                 End Sub, boxes)
            Assert.False(opened)
            Assert.Contains(boxes, Function(b) b.Contains("Налог со овој тип и број не постои."))
        Finally
            Drop(conn)
        End Try
    End Sub

    ' Fixed assets (RB98/RB147). Two assets are entered through the list's "new" window and listed; one
    ' without a name is refused with the code's message and the window stays open until it has one.
    <Fact>
    Public Sub Fixed_assets_are_entered_and_listed_and_one_without_a_name_is_refused()
        Dim conn = NewDatabase()
        Dim boxes As New List(Of String)
        Try
            SetSetting("Prg_Rabotna_Godina", CStr(Today.Year))
            Dim names As New Queue(Of String)({"Компјутер", "Возило"})
            Dim dialogs As New Dictionary(Of String, Action(Of Form)) From {
                {"Fin_Kat_OsnSred_Par", Sub(d)
                                            GetM(d, "t_dataupot").Value = New Date(Today.Year, 1, 15)
                                            GetM(d, "t_nabvred").Value = 1000.0
                                            If names.Count = 1 Then CallM(d, "BTN_PRODOLZI_Click", Nothing, EventArgs.Empty)
                                            CType(GetM(d, "t_emri"), Control).Text = names.Dequeue()
                                            CallM(d, "BTN_PRODOLZI_Click", Nothing, EventArgs.Empty)
                                        End Sub}}
            Dim listed As DataTable = Nothing
            OnUi(Sub()
                     Dim f = Make("Fin_Kat_OsnSred")
                     f.Show() : Application.DoEvents()
                     CallM(f, "btn_Nov_Click", Nothing, EventArgs.Empty)
                     CallM(f, "btn_Nov_Click", Nothing, EventArgs.Empty)
                     listed = CType(CType(GetM(f, "DG"), DataGridView).DataSource, DataTable)
                     f.Close()
                 End Sub, boxes, dialogs)
            Assert.Equal(2, listed.Rows.Count)
            Assert.Equal("Компјутер", listed.Rows(0)("Назив"))
            Assert.Equal(1000.0, CDbl(listed.Rows(1)("НабавнаВредност")))
            Assert.Equal(1, boxes.Where(Function(b) b.Contains("Проверете ги полињата")).Count())
        Finally
            Drop(conn)
        End Try
    End Sub

End Class
