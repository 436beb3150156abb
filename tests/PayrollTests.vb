' Drives the payroll forms on the test thread as a user would, then checks what they wrote to
' jalvelix_system and what their grids show. xUnit builds a new instance for each test, so the
' constructor's reset and the timer it starts belong to that test alone, and Dispose closes every
' form that Open registered. Forms are opened with Open, filled through the late-bound Ctl, and
' driven with Click and Leave; each of these pumps messages afterwards so queued work runs. Q and
' X read and change the database on connections of their own, both to set rows up and to check
' results. While the code waits in a modal dialog, CloseMessageBoxes runs inside that dialog's own
' message loop: it records a message box's text, or hands any other modal form to the one-shot
' _answer.
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient
Imports Xunit

' The test run reads the program's app.config (Tests.vbproj's AppConfig): the report data sources open
' the MySQL provider and the connection names that it registers.
'
' Payroll: the jobs of the payroll companies and of the budget users (PLTB), run through the program's
' own forms against jalvelix_system on the MariaDB that build.sh starts (Jalvelix/db). The payroll
' keeps its data for the active firm of the settings (Prg_SystemAktivFirma, 1 by default): each test
' starts from an empty payroll of that firm. Message boxes are closed as they come and their texts
' are kept, so a refused entry can be checked by the code's message.
<Collection("Payroll")>
Public Class PayrollTests
    Implements IDisposable

    ''' <summary>
    ''' Every Q and X call opens a new connection with this string. The 5-second timeout makes an
    ''' unreachable server fail the test quickly instead of hanging it.
    ''' </summary>
    Private Const Sys As String = "server=127.0.0.1;Port=3306;User Id=appuser;password=jalvelix;database=jalvelix_system;SslMode=none;Connection Timeout=5"
    ''' <summary>
    ''' Texts of the message boxes closed so far, in the order they appeared. Tests check these with
    ''' Contains, Single or a count, and clear the list before counting a batch.
    ''' </summary>
    Private ReadOnly _messages As New List(Of String)
    ''' <summary>
    ''' A Windows Forms timer ticks only while messages are pumped, either by Pump or by the modal
    ''' loop of a box or dialog the code shows. The second case is what lets a box be closed while
    ''' the code under test is blocked waiting on it.
    ''' </summary>
    Private ReadOnly _closer As New Timer With {.Interval = 50}
    ''' <summary>
    ''' Every form opened through Open, so Dispose can close any the test left open.
    ''' </summary>
    Private ReadOnly _forms As New List(Of Form)
    ' Answers the next dialog that the code shows (ShowDialog) in place of a user.
    Private _answer As Action(Of Form)

    ''' <summary>
    ''' Runs before each test and rebuilds the shared payroll state from scratch, since all tests
    ''' use the same tables of jalvelix_system.
    ''' </summary>
    Public Sub New()
        ' The code writes and reads its dates as d.M.yyyy, the date format of the Macedonian settings.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("mk-MK")
        ' The handler is attached and the timer started before any form opens, so even a box
        ' raised during a form's Load is caught.
        AddHandler _closer.Tick, AddressOf CloseMessageBoxes
        _closer.Start()
        ' The data tables are emptied first, and the employees and firm last. This leaves only the
        ' rows inserted below.
        For Each t In {"plt_presmetki", "plt_meseci", "plt_g_koeficient", "plt_g_vred_koef", "plt_g_odbitoci", "plt_g_smetkipridones", "plt_g_trezor", "plt_pddgi"}
            X("DELETE FROM " & t)
        Next
        X("DELETE FROM plt_vraboteni")
        X("DELETE FROM plt_firma")
        ' Firm 1 is the settings' default active firm. Its EDB, name and giro account
        ' 300000000000099 are the values that later tests read back in headers, lists and fields.
        X("INSERT INTO plt_firma (Firma_ID, Firma_Emri, Firma_EDB, Firma_Mesto, Firma_Adresa, Firma_Ziro1, Firma_Depo1, Firma_G_TrzorSmetka) VALUES " & _
          "(1, 'Општина Тест', '4030000000001', 'Скопје', 'Илинденска', '300000000000099', 'Стопанска', '100000000063095')")
        ' Two employees of firm 1, each found later by EMBG. Петар has coefficient 1 and Ана
        ' coefficient 2; the coefficient-filter test changes Ана's to 10.
        X("INSERT INTO plt_vraboteni (Vrb_Firma, Vrb_EMBG, Vrb_Emri, Vrb_Mbiemri, Vrb_G_Koeficient, Vrb_VredKoef, Vrb_Vid_Staz, Vrb_Proc_Plac, Vrb_Staz_God, Vrb_Smetka, Vrb_Opstina, Vrb_Data_Vrab, Vrb_F_OznZO) VALUES " & _
          "(1, '0101980450001', 'Петар', 'Петровски', 1, 1, '0050', 100, 10, '300000000000001', 1, '2015-03-01', '1'), " & _
          "(1, '0202985455002', 'Ана', 'Анова', 2, 1, '0050', 100, 3, '300000000000002', 1, '2020-09-01', '1')")
    End Sub

    ''' <summary>
    ''' Forms the test already closed are skipped through IsDisposed. The timer is stopped and
    ''' disposed so it cannot tick into the next test's forms.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In _forms
            If Not f.IsDisposed Then f.Close()
        Next
        _closer.Stop()
        _closer.Dispose()
    End Sub

    ' --- helpers ---------------------------------------------------------------------------------

    Private Sub CloseMessageBoxes(sender As Object, e As EventArgs)
        ' The list is copied because closing a form removes it from Application.OpenForms while
        ' the loop walks it.
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name.Contains("MessageBox") Then
                ' The box's text is taken from its private msgbox_text field when the type has
                ' one. Otherwise the form's caption is recorded instead.
                Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                _messages.Add(If(text Is Nothing, f.Text, Convert.ToString(text.GetValue(f))))
                f.Close()
            ElseIf f.Modal AndAlso _answer IsNot Nothing Then
                Dim a = _answer
                _answer = Nothing
                a(f)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Five rounds of DoEvents with a 10 ms sleep cover about one 50 ms timer interval. In that
    ''' time, work posted by a click, a Show or a Leave can run and the closer can tick.
    ''' </summary>
    Private Shared Sub Pump()
        For i = 1 To 5
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub

    ''' <summary>
    ''' Showing the form modelessly runs its Load on the test thread. The same typed instance is
    ''' returned so a test can keep using its members.
    ''' </summary>
    Private Function Open(Of T As Form)(f As T) As T
        _forms.Add(f)
        f.Show()
        Pump()
        Return f
    End Function

    ''' <summary>
    ''' Searches nested containers too and asserts that the name exists. The first match is returned
    ''' as Object, so callers can set .Value or read .Appearance late-bound without naming the
    ''' control's type.
    ''' </summary>
    Private Shared Function Ctl(f As Control, name As String) As Object
        Dim found = f.Controls.Find(name, True)
        Assert.True(found.Length > 0, "no control " & name)
        Return found(0)
    End Function

    Private Shared Sub Click(f As Control, name As String)
        ' The cast fails for any control that is not a Button. PerformClick raises the click as a
        ' user's press would.
        DirectCast(Ctl(f, name), Button).PerformClick()
        Pump()
    End Sub

    Private Shared Sub Leave(f As Control, name As String)
        Dim c As Control = Ctl(f, name)
        ' Calls the protected OnLeave by reflection, so the control's Leave handlers run without
        ' focus having to move. This is where the forms recompute gross, net and filters.
        GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        Pump()
    End Sub

    Private Shared Function Rows(f As Control, name As String) As List(Of Object())
        ' Each row becomes an array of cell values indexed by column. Tests that count only filled
        ' rows filter on a cell that is not Nothing.
        Return DirectCast(Ctl(f, name), DataGridView).Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value).ToArray()).ToList()
    End Function

    Private Shared Function Q(sql As String) As DataTable
        Dim dt As New DataTable
        ' A short-lived connection of its own, so the query sees what the forms committed,
        ' independent of the forms' connections.
        Using c As New MySqlConnection(Sys)
            c.Open()
            Call New MySqlDataAdapter(sql, c).Fill(dt)
        End Using
        Return dt
    End Function

    Private Shared Sub X(sql As String)
        Using c As New MySqlConnection(Sys)
            c.Open()
            Call New MySqlCommand(sql, c).ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Enters one month's parameters for subject G and saves them. Saving the same month and year
    ''' again updates that row instead of adding one. The rates make the budget examples work out:
    ''' 18.8 + 7.5 + 0.5 + 1.2 = 28% of the 30000 minimum base is 8400, the allowance is 8788, the
    ''' tax is 10% and the point is 8000.
    ''' </summary>
    Private Sub SaveMonth(mesec As Integer, godina As Integer, casovi As Double)
        Dim m = Open(New Jalvelix.Plt_Pod_Mesec_Par With {.Par_subjekt = "G"})
        Ctl(m, "t_mesec").Value = mesec : Ctl(m, "t_godina").Value = godina
        Ctl(m, "t_RabCasovi").Value = casovi : Ctl(m, "t_Oslobod").Value = 8788.0 : Ctl(m, "t_ProsPlata").Value = 60000.0
        Ctl(m, "t_MinOsn").Value = 30000.0 : Ctl(m, "t_PIO").Value = 18.8 : Ctl(m, "t_ZO").Value = 7.5 : Ctl(m, "t_DopZO").Value = 0.5
        Ctl(m, "t_Vrab").Value = 1.2 : Ctl(m, "t_PD").Value = 10.0 : Ctl(m, "t_PDD").Value = 10.0 : Ctl(m, "t_VredKoef").Value = 8000.0
        Click(m, "btn_Snimi")
        m.Close()
    End Sub

    ''' <summary>
    ''' Expects a card that is otherwise complete and not yet saved. Both Save and Copy must refuse
    ''' it, mark the date field, and write no row for the EMBG. The field's text is put back at the
    ''' end so the caller's next save can succeed.
    ''' </summary>
    Private Shared Sub PartDateIsRefused(v As Form, embg As String)
        Dim bolOd = DirectCast(Ctl(v, "c_BolDataOD"), Control), prazno = bolOd.Text
        bolOd.Text = "15.."
        For Each kopce In {"btn_Snimi", "btn_copy"}
            Click(v, kopce)
            Assert.Equal(Drawing.Color.LightSalmon, Ctl(v, "c_BolDataOD").Appearance.BackColor)
        Next
        Assert.Equal(0L, CLng(Q("SELECT COUNT(*) FROM plt_vraboteni WHERE Vrb_EMBG = '" & embg & "'").Rows(0)(0)))
        bolOd.Text = prazno
    End Sub

    ''' <summary>
    ''' Adds two coefficients (2.5 and 3.2) and one point value (8000). With these, the budget
    ''' calculation gives 2.5 × 8000 = 20000 and 3.2 × 8000 = 25600.
    ''' </summary>
    Private Sub SaveCatalogues()
        Dim k = Open(New Jalvelix.Plt_Buxhet_Kat_Koef)
        For Each pair In {Tuple.Create("Советник", 2.5), Tuple.Create("Помлад соработник", 3.2)}
            ' A new entry is started for each pair, so the second save inserts a row instead of
            ' overwriting the first.
            Click(k, "btn_NovUpis")
            DirectCast(Ctl(k, "t_naziv"), Control).Text = pair.Item1
            Ctl(k, "t_koef").Value = pair.Item2
            Click(k, "btn_Snimi")
        Next
        k.Close()
        Dim b = Open(New Jalvelix.Plt_Buxhet_Kat_VredBod)
        DirectCast(Ctl(b, "t_opis"), Control).Text = "Бод 2024"
        Ctl(b, "t_vred").Value = 8000.0
        Click(b, "btn_Snimi")
        b.Close()
    End Sub

    ' --- jobs ------------------------------------------------------------------------------------

    <Fact>
    Public Sub Payroll_company_is_saved_and_listed()
        ' the municipality, health-insurance mark and taxpayer type are the shipped rows (jalvelix_system.sql)
        Dim f = Open(New Jalvelix.Plt_Firma)
        ' The new-entry button is pressed before filling, so Save inserts a company.
        Click(f, "btn_NovUpis")
        For Each kv In {({"t_naziv", "Трговија ДООЕЛ"}), ({"t_edb", "4030999123456"}), ({"t_matbr", "1234567"}), ({"t_grad", "Скопје"}), ({"t_TelKontakt", "070123456"}), ({"t_posta", "1000"}), ({"t_adresa", "Партизанска"}), ({"t_adresabr", "5"})}
            DirectCast(Ctl(f, kv(0)), Control).Text = kv(1)
        Next
        ' These codes are the values of the shipped code rows.
        Ctl(f, "c_opstina").Value = 1 : Ctl(f, "c_OznakaZO").Value = "1" : Ctl(f, "c_vidObvrz").Value = 1
        Click(f, "btn_Snimi")
        ' The row is looked up by EDB because the database assigns the ID.
        Dim saved = Q("SELECT Firma_Emri, Firma_EDB, Firma_Mesto FROM plt_firma WHERE Firma_EDB = '4030999123456'")
        Assert.Equal(1, saved.Rows.Count)
        Assert.Equal("Трговија ДООЕЛ", saved.Rows(0)(0))
        ' Column 1 of the grid holds the name. The list must show the new company next to the
        ' seeded one.
        Assert.Contains(Rows(f, "DG"), Function(r) Equals(r(1), "Трговија ДООЕЛ"))
        Assert.Contains(Rows(f, "DG"), Function(r) Equals(r(1), "Општина Тест"))
    End Sub

    <Fact>
    Public Sub Employee_is_saved_for_the_firm_and_a_card_without_name_is_refused()
        Dim v = Open(New Jalvelix.plt_Vraboteni)
        ' The firm is chosen before the new entry is started, so the card belongs to firm 1.
        Ctl(v, "C_firma").Value = 1
        Click(v, "btn_NovUpis")
        DirectCast(Ctl(v, "t_prezime"), Control).Text = "Стојанова"
        DirectCast(Ctl(v, "t_embg"), Control).Text = "0303990455003"
        DirectCast(Ctl(v, "c_DataVrabot"), Control).Text = "01.06.2023"
        Ctl(v, "C_opstina").Value = 1 : Ctl(v, "c_VidStaz").Value = "0050" : Ctl(v, "C_pol").Value = CByte(2) : Ctl(v, "c_oznakaZO").Value = "1"
        Ctl(v, "t_Neto").Value = 25000.0
        DirectCast(Ctl(v, "t_Smetka"), Control).Text = "300000000000003"
        ' No first name has been typed yet, so this save must write nothing. The count below
        ' checks that.
        Click(v, "btn_Snimi")
        Assert.Equal(0L, CLng(Q("SELECT COUNT(*) FROM plt_vraboteni WHERE Vrb_EMBG = '0303990455003'").Rows(0)(0)))
        DirectCast(Ctl(v, "t_Ime"), Control).Text = "Марија"
        ' a sick-leave date with only its day typed is refused and marked on save and on copy
        PartDateIsRefused(v, "0303990455003")
        ' This save runs after PartDateIsRefused has restored the empty date, so the card is now
        ' complete.
        Click(v, "btn_Snimi")
        Dim saved = Q("SELECT Vrb_Firma, Vrb_Emri, Vrb_Mbiemri, Vrb_F_Neto_Plata, Vrb_Data_Vrab FROM plt_vraboteni WHERE Vrb_EMBG = '0303990455003'")
        Assert.Equal(1, saved.Rows.Count)
        Assert.Equal(1, CInt(saved.Rows(0)(0)))
        Assert.Equal("Марија", saved.Rows(0)(1))
        Assert.Equal(25000.0, CDbl(saved.Rows(0)(3)))
        ' Under mk-MK, the typed 01.06.2023 is read as 1 June 2023 (under a month-first culture it
        ' would be 6 January).
        Assert.Equal(New Date(2023, 6, 1), CDate(saved.Rows(0)(4)))
        ' the firm's list shows its three employees
        Assert.Equal(3, Rows(v, "DG").Count)
    End Sub

    <Fact>
    Public Sub Budget_user_and_its_employee_are_saved()
        Dim f = Open(New Jalvelix.Plt_Buxhet_Firma)
        Click(f, "btn_NovUpis")
        For Each kv In {({"t_naziv", "ООУ Браќа Миладиновци"}), ({"t_edb", "4030888000111"}), ({"t_matbr", "7654321"}), ({"t_grad", "Струга"}), ({"t_TelKontakt", "046123456"}), ({"t_posta", "6330"})}
            DirectCast(Ctl(f, kv(0)), Control).Text = kv(1)
        Next
        Ctl(f, "c_opstina").Value = 1 : Ctl(f, "c_OznakaZO").Value = "1" : Ctl(f, "c_vidObvrz").Value = 1
        Click(f, "btn_Snimi")
        ' a corrected field saved again changes the company instead of adding another
        DirectCast(Ctl(f, "t_grad"), Control).Text = "Охрид"
        Click(f, "btn_Snimi")
        Dim firma = Q("SELECT Firma_ID, Firma_DB, Firma_Mesto FROM plt_firma WHERE Firma_EDB = '4030888000111'")
        Assert.Equal(1, firma.Rows.Count)
        Assert.Equal("", firma.Rows(0)(1))
        Assert.Equal("Охрид", firma.Rows(0)(2))
        f.Close()

        ' Catalogues are added before the employee form opens, so its coefficient and point lists
        ' have entries.
        SaveCatalogues()
        Dim v = Open(New Jalvelix.plt_Buxhet_Vraboteni)
        ' The firm's ID comes from the row just saved.
        Ctl(v, "C_firma").Value = CInt(firma.Rows(0)(0))
        Click(v, "btn_NovUpis")
        DirectCast(Ctl(v, "t_Ime"), Control).Text = "Елена"
        DirectCast(Ctl(v, "t_prezime"), Control).Text = "Николовска"
        DirectCast(Ctl(v, "t_embg"), Control).Text = "0404988455004"
        DirectCast(Ctl(v, "c_DataVrabot"), Control).Text = "01.09.2010"
        Ctl(v, "C_opstina").Value = 1 : Ctl(v, "c_VidStaz").Value = "0050" : Ctl(v, "C_pol").Value = CByte(2) : Ctl(v, "c_oznakaZO").Value = "1"
        DirectCast(Ctl(v, "t_Smetka"), Control).Text = "300000000000004"
        Ctl(v, "c_Koeficient").Value = 1
        ' A coefficient without a point value is refused, so no row exists yet.
        Click(v, "btn_Snimi")
        Assert.Equal(0L, CLng(Q("SELECT COUNT(*) FROM plt_vraboteni WHERE Vrb_EMBG = '0404988455004'").Rows(0)(0)))
        Ctl(v, "c_Vred_Koef").Value = 1
        ' a sick-leave date with only its day typed is refused and marked on save and on copy
        PartDateIsRefused(v, "0404988455004")
        Click(v, "btn_Snimi")
        Dim saved = Q("SELECT Vrb_Firma, Vrb_G_Koeficient, Vrb_VredKoef FROM plt_vraboteni WHERE Vrb_EMBG = '0404988455004'")
        Assert.Equal(1, saved.Rows.Count)
        Assert.Equal(CInt(firma.Rows(0)(0)), CInt(saved.Rows(0)(0)))
        Assert.Equal(1, CInt(saved.Rows(0)(2)))
    End Sub

    <Fact>
    Public Sub Company_with_an_empty_column_is_shown_whole_on_both_company_forms()
        X("UPDATE plt_firma SET Firma_email = NULL, Firma_TelFax = NULL WHERE Firma_ID = 1")
        Dim b = Open(New Jalvelix.Plt_Buxhet_Firma)
        b.mbush_Fushat(1)
        Assert.Equal("Општина Тест", DirectCast(Ctl(b, "t_naziv"), Control).Text)
        Assert.Equal("", DirectCast(Ctl(b, "t_email"), Control).Text)
        Assert.Equal("300000000000099", DirectCast(Ctl(b, "t_Ziro1"), Control).Text)
        Dim f = Open(New Jalvelix.Plt_Firma)
        f.mbush_Fushat(1)
        Assert.Equal("", DirectCast(Ctl(f, "t_faks"), Control).Text)
        Assert.Equal("300000000000099", DirectCast(Ctl(f, "t_z1"), Control).Text)
    End Sub

    <Fact>
    Public Sub Employee_list_filters_by_the_exact_coefficient()
        ' Coefficient IDs 1 and 10 differ, yet "1" is a prefix of "10". Ана gets 10 and Петар
        ' keeps 1, so a filter on 1 must list Петар alone.
        X("INSERT INTO plt_g_koeficient (Koef_ID, Koef_Ime, Koef_Koeficient) VALUES (1, 'Советник', 2.5), (10, 'Помлад соработник', 3.2)")
        X("UPDATE plt_vraboteni SET Vrb_G_Koeficient = 10 WHERE Vrb_EMBG = '0202985455002'")
        Dim v = Open(New Jalvelix.plt_Buxhet_Vraboteni)
        Ctl(v, "f_Cmb_Koeficient").Value = 1
        ' The filter is applied when the combo is left.
        Leave(v, "f_Cmb_Koeficient")
        Assert.Equal({"Петар"}, Rows(v, "DG").Select(Function(r) CStr(r(1))).ToArray())
    End Sub

    <Fact>
    Public Sub Monthly_data_are_saved_and_a_month_without_hours_is_refused()
        Dim m = Open(New Jalvelix.Plt_Pod_Mesec_Par With {.Par_subjekt = "G"})
        Ctl(m, "t_mesec").Value = 3 : Ctl(m, "t_godina").Value = 2024
        ' Zero working hours must be refused with a message and leave plt_meseci empty.
        Ctl(m, "t_RabCasovi").Value = 0.0
        Click(m, "btn_Snimi")
        Assert.Contains("Внесете работни часови во месецот", _messages)
        Assert.Equal(0L, CLng(Q("SELECT COUNT(*) FROM plt_meseci").Rows(0)(0)))
        m.Close()

        SaveMonth(3, 2024, 168)
        SaveMonth(4, 2024, 176)
        Dim months = Q("SELECT Mes_Mesec, Mes_Rab_Casovi, Mes_PIO, Mes_PD1_posto, Mes_VredKoef FROM plt_meseci ORDER BY Mes_Mesec")
        Assert.Equal(2, months.Rows.Count)
        ' Rows are ordered by month: row 0 is March (168 hours) and row 1 is April (176 hours).
        Assert.Equal(176.0, CDbl(months.Rows(1)(1)))
        Assert.Equal(18.8, CDbl(months.Rows(0)(2)))
        Assert.Equal(10.0, CDbl(months.Rows(0)(3)))
        Assert.Equal(8000.0, CDbl(months.Rows(0)(4)))

        ' saving the month again changes it instead of adding one
        SaveMonth(4, 2024, 160)
        Assert.Equal(160.0, CDbl(Q("SELECT Mes_Rab_Casovi FROM plt_meseci WHERE Mes_Mesec = 4").Rows(0)(0)))
        Assert.Equal(2L, CLng(Q("SELECT COUNT(*) FROM plt_meseci").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub Company_payroll_grosses_up_the_net_and_the_calculation_lists_the_firm()
        ' Cleared before the card opens so that, for this firm, the card computes the gross from
        ' the typed net.
        X("UPDATE plt_vraboteni SET Vrb_F_OdBruto = 0 WHERE Vrb_Firma = 1")
        Dim vrbId = CInt(Q("SELECT Vrb_ID FROM plt_vraboteni WHERE Vrb_EMBG = '0101980450001'").Rows(0)(0))
        ' The employee's ID is set before Open, because the card loads that employee when it is
        ' shown.
        Dim d As New Jalvelix.plt_Vraboteni_Pres_det With {.Par_Vrb_ID = vrbId}
        Open(d)
        Ctl(d, "t_Neto").Value = 30000.0
        ' The factor 0.11111 is 10/90: a 10% tax on the gross base equals one ninth of the net
        ' base above 8228.
        Leave(d, "t_Neto")
        ' net 30000: the part over 8228 carries 10% tax grossed up (x 11.111%), then the 28% contributions:
        ' (30000 + 21772 x 0.11111) / 0.72 = 45026.51, shown in whole denars
        Assert.Equal(45027.0, Math.Round(CDbl(Ctl(d, "t_Bruto").Value)))
        ' a sick-leave date with only its day typed is refused and marked, and the card stays open
        Dim bolOd = DirectCast(Ctl(d, "c_BolDataOD"), Control), prazno = bolOd.Text
        bolOd.Text = "15.."
        Click(d, "btn_Snimi")
        ' A refused save must keep the card open; Save closes it only when the save succeeds.
        Assert.False(d.IsDisposed)
        Assert.Equal(Drawing.Color.LightSalmon, Ctl(d, "c_BolDataOD").Appearance.BackColor)
        bolOd.Text = prazno
        Click(d, "btn_Snimi")
        Dim saved = Q("SELECT Vrb_F_Neto_Plata, Vrb_F_Bruto_Plata FROM plt_vraboteni WHERE Vrb_ID = " & vrbId)
        Assert.Equal(30000.0, CDbl(saved.Rows(0)(0)))
        Assert.Equal(45027.0, Math.Round(CDbl(saved.Rows(0)(1))))

        ' The second employee's amounts are written directly, so the firm's totals have a known
        ' second part.
        X("UPDATE plt_vraboteni SET Vrb_F_Neto_Plata = 20000, Vrb_F_Bruto_Plata = 29000 WHERE Vrb_EMBG = '0202985455002'")
        Dim p = Open(New Jalvelix.plt_Presmetka_Par)
        Ctl(p, "c_firma").Value = 1
        Click(p, "btn_Vcitaj")
        Assert.Equal(2, Rows(p, "DG").Count)
        ' 45027 from Петар plus 29000 from Ана. The net total is 30000 + 20000 = 50000.
        Assert.Equal(45027.0 + 29000.0, Math.Round(CDbl(Ctl(p, "t_VkBruto").Value)))
        Assert.Equal(50000.0, CDbl(Ctl(p, "t_VkNeto").Value))
    End Sub

    <Fact>
    Public Sub Company_gross_gives_back_its_net()
        ' This card opens with the seeded employee values, so only the gross typed here drives the
        ' result.
        Dim d As New Jalvelix.plt_Vraboteni_Pres_det With {.Par_Vrb_ID = CInt(Q("SELECT Vrb_ID FROM plt_vraboteni WHERE Vrb_EMBG = '0101980450001'").Rows(0)(0))}
        Open(d)
        Ctl(d, "t_Bruto").Value = 45026.51
        ' 45026.51 − 12607.42 = 32419.09 is left; 32419.09 − 2419.11 = 29999.98, which rounds to
        ' 30000.
        Leave(d, "t_Bruto")
        ' 28% contributions (12607.42), 10% tax on what is left over 8228 (2419.11)
        Assert.Equal(30000.0, Math.Round(CDbl(Ctl(d, "t_Neto").Value)))
        ' a net below the minimum wage is warned about
        Ctl(d, "t_Neto").Value = 12000.0
        Leave(d, "t_Neto")
        ' Only the start of the message is checked.
        Assert.Contains(_messages, Function(m) m.StartsWith("Минимална плата во РМ"))
        ' a gross whose 72% stays under 8228 owes no tax: the net is what is left after 28% of the
        ' 19160 base, as the net side adds it (10000 - 5364.8), on both employee forms
        Dim v = Open(New Jalvelix.plt_Vraboteni)
        ' On both forms, a gross of 10000 goes through the same leave. With the contributions on
        ' the 19160 base rather than on 10000, the net is 4635 instead of 7200.
        For Each f As Form In {d, v}
            Ctl(f, "t_Bruto").Value = 10000.0
            Leave(f, "t_Bruto")
            Assert.Equal(4635.0, Math.Round(CDbl(Ctl(f, "t_Neto").Value)))
        Next
    End Sub

    <Fact>
    Public Sub Budget_calculation_computes_gross_contributions_tax_and_net_and_prints()
        SaveCatalogues()
        SaveMonth(3, 2024, 168)
        ' the employee cards' code tables come from the employee forms
        Open(New Jalvelix.plt_Vraboteni_Pres_det With {.Par_Vrb_ID = CInt(Q("SELECT Vrb_ID FROM plt_vraboteni WHERE Vrb_EMBG = '0101980450001'").Rows(0)(0))}).Close()

        Dim p = Open(New Jalvelix.plt_Buxhet_Presmetka_Par)
        ' Month 5 has no monthly data, so the calculation must only warn and leave the grid empty.
        Ctl(p, "t_mesec").Value = 5 : Ctl(p, "t_godina").Value = 2024
        Click(p, "btn_Presmetaj")
        Assert.Contains(_messages, Function(m) m.StartsWith("Нема внесено податоци за месецот"))
        Assert.Empty(Rows(p, "DG"))

        Ctl(p, "t_mesec").Value = 3
        Click(p, "btn_Presmetaj")
        ' Month 3 was saved, so both employees of firm 1 are calculated.
        Dim rows0 = Rows(p, "DG")
        Assert.Equal(2, rows0.Count)
        ' a second run adds no second row for the same people
        Click(p, "btn_Presmetaj")
        Assert.Equal(2, Rows(p, "DG").Count)

        ' Column 0 of each row holds the calculation's ID. Mamatika recomputes the card, and Save
        ' writes the amounts to plt_presmetki.
        For Each r In rows0
            Dim d As New Jalvelix.Plt_Buxhet_Presmetka_Detail With {.Par_PresID = CInt(r(0)), .Par_SubjektId = 1}
            Open(d)
            d.Mamatika()
            Click(d, "btn_Snimi")
        Next
        ' The selected columns are in the order of the expected array below. Ordering by the
        ' coefficient puts the 2.5 employee first.
        Dim pres = Q("SELECT Pres_3_14, Pres_3_15, Pres_3_16, pres_3_40, pres_3_46, Pres_3_7, pres_3_31 FROM plt_presmetki ORDER BY Pres_LiKoefPres")
        ' coefficient 2.5 x point 8000 = 20000 gross: the contributions are topped up to the minimum base
        ' 30000 (PIO 18.8% = 5640 as 3760 + 1880), tax 10% of 20000 - 8400 - 8788, net 20000 - 8400 - 281
        Assert.Equal({20000.0, 3760.0, 1880.0, 1500.0, 281.0, 11319.0, 11319.0}, pres.Rows(0).ItemArray.Select(Function(v) CDbl(v)).ToArray())
        ' coefficient 3.2 x 8000 = 25600: still under the minimum base
        Assert.Equal(25600.0, CDbl(pres.Rows(1)(0)))
        ' 25600 − 8400 = 17200, less 8788 leaves 8412. The tax is 841, so the net is 25600 − 8400
        ' − 841 = 16359.
        Assert.Equal(25600.0 - 8400 - Math.Round((25600 - 8400 - 8788) * 0.1), CDbl(pres.Rows(1)(5)))

        Click(p, "btn_Vcitaj")
        ' After reloading, grid column 5 holds the gross and column 6 the net that the detail card
        ' saved.
        Assert.Contains(Rows(p, "DG"), Function(r) CDbl(r(5)) = 20000.0 AndAlso CDbl(r(6)) = 11319.0)
        Click(p, "btn_Print")
        ' The viewer's data table holds one row for each calculated employee.
        Assert.Equal(2, Ctl(p, "ReportViewer1").Rows.Rows.Count)
    End Sub

    <Fact>
    Public Sub Leaving_the_sick_leave_hours_again_keeps_the_net()
        SaveCatalogues()
        SaveMonth(3, 2024, 168)
        Open(New Jalvelix.plt_Vraboteni_Pres_det With {.Par_Vrb_ID = CInt(Q("SELECT Vrb_ID FROM plt_vraboteni WHERE Vrb_EMBG = '0101980450001'").Rows(0)(0))}).Close()
        Dim p = Open(New Jalvelix.plt_Buxhet_Presmetka_Par)
        Ctl(p, "t_mesec").Value = 3 : Ctl(p, "t_godina").Value = 2024
        Click(p, "btn_Presmetaj")
        Dim d = Open(New Jalvelix.Plt_Buxhet_Presmetka_Detail With {.Par_PresID = CInt(Rows(p, "DG")(0)(0)), .Par_SubjektId = 1})
        d.Mamatika()
        Dim full = CDbl(Ctl(d, "tm_NetoPlata").Value)
        ' Subject 125 pays 70% for 40 of the month's hours.
        Ctl(d, "C_Bol_Subjekt").Value = 125 : Ctl(d, "t_Bol_Subjekt_Posto").Value = 70.0 : Ctl(d, "t_Bol_Subjekt_Casa").Value = 40
        Leave(d, "t_Bol_Subjekt_Casa")
        ' 168 hours, 40 of them sick at 70%: the net is paid for 128 + 28 hours
        Dim neto = CDbl(Ctl(d, "tm_NetoPlata").Value)
        ' 156 / 168 ≈ 0.9286 of the full net. The ±1 allows for rounding to whole denars.
        Assert.InRange(neto, full * 156 / 168 - 1, full * 156 / 168 + 1)
        ' leaving the field again, unchanged, gives the same net
        Leave(d, "t_Bol_Subjekt_Casa")
        ' Exact equality shows that a second leave does not apply the sick-leave reduction on top
        ' of the first one.
        Assert.Equal(neto, CDbl(Ctl(d, "tm_NetoPlata").Value))
    End Sub

    <Fact>
    Public Sub Deductions_lower_the_payout_and_an_empty_amount_is_refused()
        SaveCatalogues()
        SaveMonth(3, 2024, 168)
        ' The deduction browser is opened for firm 1 and Петар's EMBG.
        Dim o = Open(New Jalvelix.Plt_Buxhet_Odbitoci_Browse With {.Lloj_Firma = 1, .Lloj_EMBG = "0101980450001", .Lloj_Forme = "BrowseEMBG"})
        Ctl(o, "t_suma").Value = 0.0
        ' A zero amount must be refused with a message.
        Click(o, "btn_Snimi")
        Assert.Contains("Внесете износ на одбитокот", _messages)
        For Each iznos In {1500.0, 700.0}
            Click(o, "btn_NovUpis")
            Ctl(o, "t_suma").Value = iznos
            Click(o, "btn_Snimi")
        Next
        Assert.Equal(2, Rows(o, "DG").Count)
        ' 1500 + 700 = 2200, stored under the column name OdbEMGB as it stands.
        Assert.Equal(2200.0, CDbl(Q("SELECT SUM(OdbSuma) FROM plt_g_odbitoci WHERE OdbFirmaID = 1 AND OdbEMGB = '0101980450001'").Rows(0)(0)))

        Dim p = Open(New Jalvelix.plt_Buxhet_Presmetka_Par)
        Ctl(p, "t_mesec").Value = 3 : Ctl(p, "t_godina").Value = 2024
        Click(p, "btn_Presmetaj")
        ' The EMBG column may come back as a number that lost its leading zero, or as the text, so
        ' the test accepts either form.
        Dim id = Rows(p, "DG").First(Function(r) CDbl(r(1)) = 101980450001.0 OrElse Equals(r(1), "0101980450001"))(0)
        Dim d = Open(New Jalvelix.Plt_Buxhet_Presmetka_Detail With {.Par_PresID = CInt(id), .Par_SubjektId = 1})
        d.Mamatika()
        Click(d, "btn_Snimi")
        Dim pres = Q("SELECT Pres_3_7, pres_3_31, Pres_LiOdbVkupno FROM plt_presmetki WHERE Pres_ID = " & id)
        Assert.Equal(2200.0, CDbl(pres.Rows(0)(2)))
        ' The payout is the net less the deductions' total.
        Assert.Equal(CDbl(pres.Rows(0)(0)) - 2200.0, CDbl(pres.Rows(0)(1)))
    End Sub

    <Fact>
    Public Sub Payment_orders_are_saved_listed_and_printed()
        ' A single expense account, so the later order can be given account 423.
        X("DELETE FROM plt_g_rashkonta") : X("INSERT INTO plt_g_rashkonta VALUES ('423', 'Материјали')")
        Dim u = Open(New Jalvelix.plt_Buxhet_UplatniSmetki)
        Ctl(u, "c_VidSmetka").Value = "FAK"
        DirectCast(Ctl(u, "t_Primatel"), Control).Text = "Добавувач ДОО"
        ' A recipient without a giro account must be refused with a message.
        Click(u, "btn_Snimi")
        Assert.Contains("Внесете жиро сметка на примачот", _messages)
        DirectCast(Ctl(u, "t_ZiroSmetka"), Control).Text = "210000000000001"
        DirectCast(Ctl(u, "t_Mesto"), Control).Text = "Битола"
        Click(u, "btn_Snimi")
        Click(u, "btn_NovUpis")
        Ctl(u, "c_VidSmetka").Value = "PREPD"
        DirectCast(Ctl(u, "t_Primatel"), Control).Text = "УЈП"
        DirectCast(Ctl(u, "t_ZiroSmetka"), Control).Text = "100000000063095"
        Click(u, "btn_Snimi")
        Assert.Equal(2, Rows(u, "DG").Count)
        u.Close()
        Dim pr = Open(New Jalvelix.plt_Buxhet_UplatniSmetkiPridones)
        ' The contributions form lists only the PREPD recipient, not the FAK one.
        Assert.Equal({"PREPD"}, Rows(pr, "DG").Select(Function(r) CStr(r(1))).ToArray())
        pr.Close()

        Dim pick = Open(New Jalvelix.plt_Buxhet_UplatniSmetki With {.Par_TipObrazec = "FAK"})
        Assert.Single(Rows(pick, "DG"))
        ' The chosen recipient's ID is kept in a shared field of plt_Buxhet_Primac, read here by
        ' reflection from the program's assembly.
        Click(pick, "btn_Izberi")
        Dim primac = CInt(GetType(Jalvelix.plt_Buxhet_UplatniSmetki).Assembly.GetType("Jalvelix.plt_Buxhet_Primac").GetField("Var_Buxhet_Primac_ID").GetValue(Nothing))
        Assert.Equal(CInt(Q("SELECT Smetki_ID FROM plt_g_smetkipridones WHERE Smetki_VidSmetka = 'FAK'").Rows(0)(0)), primac)

        Dim br = Open(New Jalvelix.plt_Buxhet_elkNalozi_Browse)
        ' The order form is opened for type 60 and firm 1, under the request number that
        ' Kthe_Baranje gives for today.
        Dim n As New Jalvelix.plt_Buxhet_elkNalozi With {.Par_TipObrazec = "60", .Par_Firma = 1, .Par_Baranje = br.Kthe_Baranje(1, Today), .Par_llojforme = "Insert", .Par_Data = Today, .Par_DataValuta = Today}
        Open(n)
        ' The fields are filled again for each order, then saved, giving two orders of 12000 and
        ' 3500.
        For Each iznos In {12000.0, 3500.0}
            DirectCast(Ctl(n, "t_naziv"), Control).Text = "Општина Тест - Скопје"
            Ctl(n, "t_Konto").Value = "423"
            DirectCast(Ctl(n, "t_celdoznaka"), Control).Text = "Набавка материјали"
            n.mbush_Primac(primac)
            Ctl(n, "p_Iznos").Value = iznos
            Ctl(n, "c_Datadospevanost").Value = Today
            Click(n, "btn_smimi")
        Next
        Assert.Equal(2, Rows(n, "DG").Count)
        ' with the system database out of reach the order list and an order's load say so
        Dim server = GetType(Jalvelix.plt_Buxhet_elkNalozi).GetField("sqlserver", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim reach = server.GetValue(n)
        ' Nothing answers on port 1, so each of the four loads below fails to connect. Each must
        ' show exactly one message, giving four in all.
        server.SetValue(n, "server=127.0.0.1;Port=1;User Id=appuser;password=jalvelix;database=jalvelix_system;SslMode=none")
        _messages.Clear()
        n.mbush_DG()
        n.mbush_DG_SipasNalogut(1)
        n.mbush_Primac(primac)
        n.mbush_Primac_VRB(1)
        Assert.Equal(4, _messages.Count)
        ' The saved connection string is restored before the remaining checks use the form.
        server.SetValue(n, reach)
        _messages.Clear()
        ' an order with a NULL recipient field loads whole, over the order shown before
        Dim ids = Q("SELECT Trz_ID FROM plt_g_trezor WHERE Trz_9Iznos IN (12000, 3500) ORDER BY Trz_9Iznos").Rows
        X("UPDATE plt_g_trezor SET Trz_12PodsmetkaPrimac = NULL WHERE Trz_ID = " & ids(0)(0))
        ' The other order is loaded first, so the check shows that the NULL row replaced what was
        ' on screen.
        n.mbush_DG_SipasNalogut(ids(1)(0))
        n.mbush_DG_SipasNalogut(ids(0)(0))
        Assert.Equal(CStr(ids(0)(0)), DirectCast(Ctl(n, "L_TRZ_ID"), Control).Text)
        ' a recipient with NULL columns fills every recipient field
        X("UPDATE plt_g_smetkipridones SET Smetki_Banka = NULL, Smetki_UplatSmetka2 = NULL, Smetki_Mesto = NULL, Smetki_LicKarta = 'МК123' WHERE Smetki_ID = " & primac)
        n.mbush_Primac(primac)
        Assert.Equal("МК123", DirectCast(Ctl(n, "p_LicnaKarta"), Control).Text)
        Assert.Empty(_messages)
        ' the orders' Latin copies hold Latin letters only
        Assert.Equal("OPŠTINA TEST", Q("SELECT DISTINCT Trz_Firma_Lat FROM plt_g_trezor").Rows(0)(0))
        n.Close()
        ' The request list shows one request for both orders, with a count of 2 and a total of
        ' 12000 + 3500 = 15500.
        br.mbush_DG()
        Dim req = Rows(br, "DG")
        Assert.Single(req)
        Assert.Equal(2L, CLng(req(0)(4)))
        Assert.Equal(15500.0, CDbl(req(0)(5)))
        Assert.Equal(2, br.Kthe_Baranje(1, Today))

        Dim pf = Open(New Jalvelix.plt_Buxhet_Print_Form With {.Par_Subjekt = 1, .Par_Report = "Obr60", .Par_Ciklus = 1, .Par_Datum = Today, .Par_VidObr = "60"})
        ' The printed form 60 for today's cycle lists both orders.
        Assert.Equal(2, Ctl(pf, "ReportViewer1").Rows.Rows.Count)
    End Sub

    <Fact>
    Public Sub E_PDD_entry_is_taxed_saved_and_listed_under_its_return()
        X("DELETE FROM plt_epdd_pres")
        Dim f = Open(New Jalvelix.plt_EPDD_Par_Firma)
        Ctl(f, "C_firma").Value = 1
        Ctl(f, "c_embg").Value = "0101980450001"
        ' Pumping lets the EMBG combo's change fill in the employee's name.
        Pump()
        Assert.Equal("Петар", DirectCast(Ctl(f, "t_ime"), Control).Text)
        Ctl(f, "c_pdd_tip").Value = "T1"
        Ctl(f, "c_subtip").Value = 1008
        ' Leaving the subtype applies its tax rules to the entry.
        Leave(f, "c_subtip")
        ' No gross has been entered yet, so Save must write nothing and mark the gross field.
        Click(f, "btn_snimi")
        Assert.Equal(0L, CLng(Q("SELECT COUNT(*) FROM plt_epdd_pres").Rows(0)(0)))
        Assert.Equal(Drawing.Color.LightSalmon, Ctl(f, "t_bruto").Appearance.BackColor)
        Ctl(f, "t_bruto").Value = 10000.0
        Leave(f, "t_bruto")
        ' 1008 (other taxable income of employees): 10% tax, no allowance
        Assert.Equal(1000.0, CDbl(Ctl(f, "t_pdd").Value))
        Assert.Equal(9000.0, CDbl(Ctl(f, "t_neto").Value))
        Click(f, "btn_snimi")
        Dim saved = Q("SELECT PDD_EMBG, PDD_Bruto, PDD_PddIznos, PDD_Neto, PDD_FID FROM plt_epdd_pres")
        Assert.Equal(1, saved.Rows.Count)
        Assert.Equal(1000.0, CDbl(saved.Rows(0)(2)))
        ' The saved entry carries the ID of the return it belongs to.
        Assert.False(String.IsNullOrEmpty(Convert.ToString(saved.Rows(0)(4))))
        Assert.Single(Rows(f, "DG").Where(Function(r) r(1) IsNot Nothing))
    End Sub

    <Fact>
    Public Sub E_PDD_tax_order_numbers_each_municipality_line()
        X("DELETE FROM plt_epdd_pres")
        ' Firm 1 needs a PREPD recipient for the tax order.
        X("INSERT INTO plt_g_smetkipridones (Smetki_FirmaID, Smetki_VidSmetka, Smetki_Primatel, Smetki_ZiroSmetka) VALUES (1, 'PREPD', 'УЈП', '100000000063095')")
        Dim f = Open(New Jalvelix.plt_EPDD_Par_Firma)
        ' The private NewFID field holds the ID of the return the form is working on. The entries
        ' below are inserted under that ID.
        Dim fid = CStr(GetType(Jalvelix.plt_EPDD_Par_Firma).GetField("NewFID", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
        ' Municipality 1 has 1200 + 800 = 2000, and municipality 2 has 500.
        X("INSERT INTO plt_epdd_pres (PDD_FID, PDD_Opstina, PDD_PddIznos) VALUES ('" & fid & "', 1, 1200), ('" & fid & "', 1, 800), ('" & fid & "', 2, 500)")
        ' Whatever dialog Krijo_Nalog_70 shows is simply closed.
        _answer = Sub(d) d.Close()
        f.Krijo_Nalog_70("12")
        ' one order a municipality, numbered 1 and 2 within the request
        Dim lines = Q("SELECT Trz_2SlogRedenBr, Trz_9Iznos FROM plt_g_trezor ORDER BY Trz_9Iznos DESC")
        ' Sorting by amount, descending, gives the 2000 line first, numbered 1, and the 500 line
        ' second, numbered 2.
        Assert.Equal({1, 2}, lines.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r(0))).ToArray())
        Assert.Equal({2000.0, 500.0}, lines.Rows.Cast(Of DataRow)().Select(Function(r) CDbl(r(1))).ToArray())
    End Sub

    <Fact>
    Public Sub E_PDD_XML_export_escapes_its_texts_and_reports_only_a_written_file()
        X("DELETE FROM plt_epdd_pres")
        ' The firm name holds an ampersand and the remark holds a less-than sign, so the export
        ' must escape both.
        X("INSERT INTO plt_epdd_pres (PDD_FID, PDD_Firma_Ime, PDD_FZabeleshka, PDD_FDatumOD, PDD_FDatum_DO, PDD_EMBG, PDD_Ime, PDD_Prezime) VALUES ('x1', 'Алфа & Бета', 'a < b', '2024-01-01', '2024-01-31', '0101980450001', 'Петар', 'Петровски')")
        Dim f = Open(New Jalvelix.plt_EPDD_Par_Firma)
        f.mbush_DG_Filter("x1")
        _answer = Sub(d) d.Close()
        ' A modal form closed without a result returns Cancel. With no folder chosen, no file is
        ' written and no message may appear.
        Click(f, "btn_XML")
        Assert.Empty(_messages)
        Dim dir = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(dir)
        _answer = Sub(d)
                      ' The modal form shown keeps the folder dialog in its private owner field.
                      ' Setting that dialog's private selectedPath and returning OK makes the code
                      ' read the temp folder as the chosen one.
                      Dim owner = d.GetType().GetField("owner", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(d)
                      GetType(FolderBrowserDialog).GetField("selectedPath", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(owner, dir)
                      d.DialogResult = DialogResult.OK
                  End Sub
        Click(f, "btn_XML")
        Dim doc As New Xml.XmlDocument
        ' The file name is built from the firm's name. Loading succeeds only if the texts were
        ' escaped, and InnerText turns them back into the original characters.
        doc.Load(dir & "\E-PDD_Алфа & Бета.xml")
        Assert.Equal("Алфа & Бета", doc.SelectSingleNode("/ujp_ppf_acc_calc/name").InnerText)
        Assert.Equal("a < b", doc.SelectSingleNode("/ujp_ppf_acc_calc/comment").InnerText)
        ' Exactly one message, the report of the file that was written.
        Assert.Single(_messages)
        IO.Directory.Delete(dir, True)
    End Sub

    <Fact>
    Public Sub E_PDD_net_entry_before_2019_grosses_up_by_a_ninth()
        Dim f = Open(New Jalvelix.plt_EPDD_Par_Firma)
        ' The period ends on 31.12.2018, so the pre-2019 rule applies.
        Ctl(f, "c_datado").Value = New Date(2018, 12, 31)
        Ctl(f, "t_Oslob_Posto").Value = 0.0
        Ctl(f, "t_netoPrihod").Value = 90000.0
        Leave(f, "t_netoPrihod")
        ' no exemption: the tax is 10% of the gross, so a net of 90000 comes from 100000
        Assert.Equal(10000.0, CDbl(Ctl(f, "t_pdd").Value))
        ' With no exemption, 90000 is nine tenths of the gross: the tax of 10000 is one ninth of
        ' the net.
        Assert.Equal(100000.0, CDbl(Ctl(f, "t_bruto").Value))
    End Sub

    <Fact>
    Public Sub Annual_tax_return_lists_each_person_and_refuses_a_reversed_period()
        Dim par = Open(New Jalvelix.Plt_PDDGI_Par)
        Ctl(par, "c_firma").Value = 1
        Ctl(par, "t_MesecOd").Value = 12 : Ctl(par, "t_GodinaOd").Value = 2024
        Ctl(par, "t_MesecDo").Value = 1 : Ctl(par, "t_GodinaDo").Value = 2024
        ' A December-to-January period within one year must be refused.
        Click(par, "btn_Ok")
        Assert.Contains("Почетниот месец е после крајниот", _messages)
        ' the firm's first return (no rows stored yet): the items form's header is the firm chosen here
        Ctl(par, "t_MesecOd").Value = 1 : Ctl(par, "t_MesecDo").Value = 12
        Dim header As String() = Nothing, prva As Form = Nothing
        ' The items form opens modally. The answer records which form it was, copies its header
        ' and closes it.
        _answer = Sub(f)
                      prva = f
                      header = {"t_EDB", "t_Subjekt", "t_God"}.Select(Function(n) DirectCast(Ctl(f, n), Control).Text).ToArray()
                      f.Close()
                  End Sub
        Click(par, "btn_Ok")
        ' A form closed after ShowDialog is hidden, not disposed, so the test disposes it here.
        prva.Dispose()
        Assert.Equal({"4030000000001", "Општина Тест", "2024"}, header)

        Dim komplet As New Jalvelix.Plt_PDDGI_StavkiKomplet
        ' Three items of code 01 are stored directly: Петар for months 1 and 2 at 40000 each, and
        ' Ана for month 1 at 30000.
        For Each row In {({"01", "0101980450001", "Петар", "Петровски", "1", "40000", "8788", "2000", "29000"}), ({"01", "0101980450001", "Петар", "Петровски", "2", "40000", "8788", "2000", "29000"}), ({"01", "0202985455002", "Ана", "Анова", "1", "30000", "8788", "1200", "21000"})}
            komplet.Incizo_Stavki_Drugi(1, "4030000000001", "Општина Тест", "2024", "Илинденска", "1", "Скопје", "Центар", "", "", "", row(0), row(1), row(2), row(3), row(4), "2024", CDbl(row(5)), 0, CDbl(row(6)), CDbl(row(7)), CDbl(row(8)), New Date(2024, CInt(row(4)), 1))
        Next

        Dim k = Open(New Jalvelix.Plt_PDDGI_StavkiKomplet With {.Par_FirmaID = 1, .Par_EDB = "4030000000001", .Par_M_Start = 1, .Par_G_Start = 2024, .Par_M_Stop = 12, .Par_G_Stop = 2024})
        ' One row per person, so Петар's column 4 is 40000 + 40000 = 80000.
        Dim people = Rows(k, "DG").Where(Function(r) r(2) IsNot Nothing).ToList()
        Assert.Equal(2, people.Count)
        Assert.Equal(80000.0, CDbl(people.First(Function(r) Equals(r(2), "0101980450001"))(4)))

        ' The SUM print of code 01 over the year totals each person's items into one statement
        ' row.
        Dim print = Open(New Jalvelix.Plt_PDDGI_Print With {.Par_D_Start = New Date(2024, 1, 1), .Par_D_Stop = New Date(2024, 12, 1), .Par_EDB = "4030000000001", .Par_pddgisifra = "01", .Par_llojforme = "SUM"})
        Dim stmt As DataTable = Ctl(print, "ReportViewer1").Rows
        Assert.Equal(2, stmt.Rows.Count)
        Assert.Equal(80000.0, CDbl(stmt.Select("pddgi_punEMBG = '0101980450001'")(0)("pddgi_PunBruto")))

        Dim det = Open(New Jalvelix.Plt_PDDGI_TeDhenatDetalisht With {.Par_EDB = "4030000000001", .Par_EMBG = "0101980450001", .par_NgaData = New Date(2024, 1, 1), .Par_DeriData = New Date(2024, 12, 1)})
        ' The detail form lists Петар's two monthly items.
        Assert.Equal(2, Rows(det, "DG").Count)
    End Sub

    <Fact>
    Public Sub Annual_tax_return_other_income_recomputes_its_gross_when_the_personal_tax_changes()
        Dim komplet As New Jalvelix.Plt_PDDGI_StavkiKomplet
        komplet.Incizo_Stavki_Drugi(1, "4030000000001", "Општина Тест", "2024", "Илинденска", "1", "Скопје", "Центар", "", "", "", "02", "0101980450001", "Петар", "Петровски", "3", "2024", 1200, 100, 0, 100, 1000, New Date(2024, 3, 1))
        Dim k = Open(New Jalvelix.Plt_PDDGI_StavkiKomplet With {.Par_FirmaID = 1, .Par_EDB = "4030000000001", .Par_M_Start = 1, .Par_G_Start = 2024, .Par_M_Stop = 12, .Par_G_Stop = 2024})
        ' Shows the other-income items in grid DG2.
        Click(k, "btn_Drugi")
        Dim dg2 = DirectCast(Ctl(k, "DG2"), DataGridView)
        ' The current cell and value are set, then the protected OnCellEndEdit is invoked, so the
        ' grid's end-edit handler runs as after a user's edit. Column 9 is the recomputed gross.
        dg2.CurrentCell = dg2(8, 0)
        dg2(8, 0).Value = 150.0
        GetType(DataGridView).GetMethod("OnCellEndEdit", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dg2, {New DataGridViewCellEventArgs(8, 0)})
        ' code 02, as for an edit of column 7: net 1000 + personal tax 150 + deductions 100
        Assert.Equal(1250.0, CDbl(dg2(9, 0).Value))
        ' deductions cleared count as 0: net 1000 + personal tax 150
        dg2.CurrentCell = dg2(7, 0)
        dg2(7, 0).Value = ""
        GetType(DataGridView).GetMethod("OnCellEndEdit", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dg2, {New DataGridViewCellEventArgs(7, 0)})
        Assert.Equal(1150.0, CDbl(dg2(9, 0).Value))
        ' a code cell left blank is looked up and told unknown, as any code not in the list
        Dim kultura = Threading.Thread.CurrentThread.CurrentUICulture
        Try
            ' The UI culture is mk while the blank-code edit runs. The previous culture is
            ' restored in Finally, so later tests are not affected.
            Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("mk")
            dg2.CurrentCell = dg2(0, 0)
            dg2(0, 0).Value = Nothing
            GetType(DataGridView).GetMethod("OnCellEndEdit", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dg2, {New DataGridViewCellEventArgs(0, 0)})
            ' Pumping lets a message box raised by the lookup come up and be recorded by the
            ' closer.
            Pump()
        Finally
            Threading.Thread.CurrentThread.CurrentUICulture = kultura
        End Try
        Assert.Contains(_messages, Function(m) m.StartsWith("Непостои  Шифра  : 00."))
    End Sub

End Class
