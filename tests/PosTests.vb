' Drives the program's own Windows Forms from xUnit facts, each against a fresh MySQL database
' that the constructor creates from the schema script and Dispose drops again. The program's
' Friend settings and module fields are reached by reflection: the constructor snapshots every
' setting and points the connection settings at the new database, and Dispose writes the snapshot
' back and saves it. A 100 ms Windows Forms timer acts for the cashier. On each tick it runs the
' one-shot answer registered in Odgovori for a visible dialog's class name, or records a message
' box's text in Poraki and closes the box with Yes. Tests seed rows with X, open forms with
' Otvori, type and click through Ctl, Klik and Vnesi, and check results with Q, Procitaj and the
' fiscal.log file.
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient
Imports Xunit

' POS, fiscal printer, restaurant and administration: the jobs through the program's own
' forms, each on a company database of its own loaded from Jalvelix/db/company.sql, under Xvfb.
' The fiscal printer is the Accent.Ecr stand-in, which writes fiscal.log beside the program.
<Collection("Jalvelix forms")>
Public Class PosTests
    Implements IDisposable

    ''' <summary>
    ''' No database is named here, so the constant serves the admin connections that create and drop
    ''' databases, and with ";database=" appended it serves every per-test connection. Later tests
    ''' make an unreachable server with Replace("Port=3306", "Port=1"), so that exact text must stay
    ''' in this string. Connection Timeout=5 bounds how long those refused connections block the UI
    ''' thread.
    ''' </summary>
    Private Const Server As String = "server=127.0.0.1;Port=3306;User Id=appuser;password=jalvelix;respect binary flags=false;Persist Security Info=True;SslMode=none;Connection Timeout=5"
    ''' <summary>
    ''' The first 8 hex digits of a new GUID follow the 8-character prefix, so each test instance
    ''' gets its own database. Db.Substring(8) yields just the hex part and Db.Substring(5) yields
    ''' "pos" plus the hex; the new-company and old-data tests build their extra database names from
    ''' those, so the prefix length matters.
    ''' </summary>
    Private ReadOnly Db As String = "2019_pos" & Guid.NewGuid().ToString("N").Substring(0, 8)
    ''' <summary>
    ''' Every message box the timer closes adds its text here. Tests call Clear just before the
    ''' action under test and then count the entries or match them.
    ''' </summary>
    Private ReadOnly Poraki As New List(Of String)
    ' What the cashier does in a dialog the form opens (by the dialog's class name), once.
    Private ReadOnly Odgovori As New Dictionary(Of String, Action(Of Form))
    ''' <summary>
    ''' Imports System.Windows.Forms makes this the Forms timer, whose Tick runs on the UI thread
    ''' only while messages are pumped. That happens inside a modal dialog's loop, inside
    ''' Application.DoEvents, or inside a message box, which is how dialogs opened with ShowDialog
    ''' deep inside a form's handler still get answered.
    ''' </summary>
    Private ReadOnly Zatvorac As New Timer With {.Interval = 100}
    ''' <summary>
    ''' A public form type of the program anchors the assembly, so its Friend types (the settings
    ''' class, the Variables and Mod_Ndrime_Ne_Baze modules) can be looked up by full name.
    ''' </summary>
    Private ReadOnly Jalvelix As Assembly = GetType(Global.Jalvelix.Par_Beckup).Assembly

    ' The forms under test save the settings (My.Settings.Save): every setting is put back and saved as
    ' it was when the test ends, so no other test starts from this test's company database.
    Private ReadOnly SettingsBefore As New Dictionary(Of String, Object)

    ''' <summary>
    ''' The order matters: the database and schema exist before any form can connect, the snapshot
    ''' is taken before the first Postavi changes a setting, and the timer starts only once the
    ''' handler is attached.
    ''' </summary>
    Public Sub New()
        Using admin As New MySqlConnection(Server)
            admin.Open()
            ' The name is back-quoted because it starts with digits; the utf8 character set keeps
            ' the Cyrillic article names the receipts print.
            Call New MySqlCommand("CREATE DATABASE `" & Db & "` CHARACTER SET utf8", admin).ExecuteNonQuery()
        End Using
        Using conn As New MySqlConnection(Server & ";database=" & Db)
            conn.Open()
            ' MySqlScript splits the schema file into its statements, which a single MySqlCommand
            ' would not run as one batch.
            Call New MySqlScript(conn, File.ReadAllText(SchemaFile("company.sql"))).Execute()
        End Using
        ' The ApplicationSettingsBase indexer reads each property's current value, whatever was
        ' last saved by an earlier test run or program start, so Dispose can restore exactly that.
        Dim nastavki = CType(Podesuvanja(), Configuration.ApplicationSettingsBase)
        For Each p As Configuration.SettingsProperty In nastavki.Properties
            SettingsBefore(p.Name) = nastavki(p.Name)
        Next
        ' These values send the program to the test database under the shared test account.
        ' App_user_id 1 and Firma_NjesiPune 663000 match the user and sale point of the till lines
        ' that Smetki_Na_Kasa inserts.
        Postavi("Prg_Server", "127.0.0.1")
        Postavi("Prg_Username", "appuser")
        Postavi("Prg_Password", "jalvelix")
        Postavi("Prg_Database", Db)
        Postavi("Prg_Rabotna_Godina", "2019")
        Postavi("DBConnStr", Server & ";database=" & Db)
        Postavi("Firma_NjesiPune", "663000")
        Postavi("App_user_id", "1")
        ' Message boxes are read and answered Yes/OK, so a refused entry shows its message here.
        AddHandler Zatvorac.Tick, Sub()
                                      ' ToList copies the open-form collection first, because the
                                      ' answers and the Close below remove forms from
                                      ' Application.OpenForms while the loop is still running.
                                      For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                          ' Only visible dialogs are answered, so a form
                                          ' constructed but not yet shown keeps its answer until a
                                          ' later tick finds it on screen.
                                          If Odgovori.ContainsKey(f.GetType.Name) AndAlso f.Visible Then
                                              Dim odg = Odgovori(f.GetType.Name)
                                              ' The answer is removed before it runs. The answer
                                              ' itself clicks buttons, and Klik pumps messages,
                                              ' which can raise this Tick again; without the
                                              ' removal the same answer could run twice on the
                                              ' same dialog.
                                              Odgovori.Remove(f.GetType.Name)
                                              odg(f)
                                          ElseIf f.GetType.FullName.Contains("MessageBox") Then
                                              ' The private msgbox_text field holds the body text
                                              ' of Mono's message box form. When that field is
                                              ' absent the caption is recorded instead, so
                                              ' assertions on the exact text depend on the field
                                              ' existing.
                                              Dim tekst = f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                              Poraki.Add(If(tekst Is Nothing, f.Text, CStr(tekst.GetValue(f))))
                                              ' Setting Yes before Close makes a Yes/No question
                                              ' take its Yes branch, and an OK box simply closes.
                                              f.DialogResult = DialogResult.Yes
                                              f.Close()
                                          End If
                                      Next
                                  End Sub
        ' Started last, so no tick can run before the settings point at the test database.
        Zatvorac.Start()
    End Sub

    ''' <summary>
    ''' The timer stops first, so closing the forms below raises no answers. Forms a test left open
    ''' are closed, every setting is written back and saved, and only then is the database dropped;
    ''' IF EXISTS lets the drop pass even if a test already removed it.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Zatvorac.Stop()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
        Dim s = CType(Podesuvanja(), Configuration.ApplicationSettingsBase)
        For Each kv In SettingsBefore
            s(kv.Key) = kv.Value
        Next
        s.Save()
        Using admin As New MySqlConnection(Server)
            admin.Open()
            Call New MySqlCommand("DROP DATABASE IF EXISTS `" & Db & "`", admin).ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Climbs from the test binaries' folder through its parents until one holds
    ''' Jalvelix/db/&lt;name&gt;. If no ancestor holds it, dir becomes Nothing and the constructor
    ''' fails with a NullReferenceException on dir.FullName.
    ''' </summary>
    Private Shared Function SchemaFile(name As String) As String
        Dim dir = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While dir IsNot Nothing AndAlso Not File.Exists(Path.Combine(dir.FullName, "Jalvelix", "db", name))
            dir = dir.Parent
        End While
        Return Path.Combine(dir.FullName, "Jalvelix", "db", name)
    End Function

    ' My.Settings and the Variables module are Friend in the program: reached by name.
    Private Function Podesuvanja() As Object
        ' MySettings.Default is a shared property of a Friend class, hence NonPublic in the flags
        ' and Nothing as the target of GetValue.
        Return Jalvelix.GetType("Jalvelix.My.MySettings").GetProperty("Default", BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Nothing)
    End Function
    ''' <summary>
    ''' Convert.ChangeType turns the given value into the setting's declared type, so a test may
    ''' pass "2" or 2 alike. A value that cannot convert throws, and a misspelt name leaves p as
    ''' Nothing, which throws at SetValue.
    ''' </summary>
    Private Sub Postavi(ime As String, vrednost As Object)
        Dim s = Podesuvanja()
        Dim p = s.GetType.GetProperty(ime)
        p.SetValue(s, Convert.ChangeType(vrednost, p.PropertyType))
    End Sub
    ''' <summary>
    ''' Returns the setting as its declared type boxed in Object; callers convert with CStr, CInt or
    ''' CDate before comparing.
    ''' </summary>
    Private Function Procitaj(ime As String) As Object
        Dim s = Podesuvanja()
        Return s.GetType.GetProperty(ime).GetValue(s)
    End Function
    ''' <summary>
    ''' Writes a shared field of the Variables module, used here for AppStartup, the folder from
    ''' which the program reads its logo, ini file, mysqldump and other files.
    ''' </summary>
    Private Sub Globalna(ime As String, vrednost As Object)
        Jalvelix.GetType("Jalvelix.Variables").GetField(ime, BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).SetValue(Nothing, vrednost)
    End Sub

    ''' <summary>
    ''' Find searches all nested containers, and Single throws unless exactly one control carries
    ''' the name, so a renamed or duplicated control fails the test at this lookup rather than
    ''' later.
    ''' </summary>
    Private Shared Function Ctl(Of T As Control)(f As Form, ime As String) As T
        Return CType(f.Controls.Find(ime, True).Single(), T)
    End Function
    ''' <summary>
    ''' PerformClick raises the button's Click on this thread. DoEvents then lets any BeginInvoke
    ''' work and timer ticks queued by that click run before the test continues.
    ''' </summary>
    Private Shared Sub Klik(f As Form, ime As String)
        Ctl(Of Button)(f, ime).PerformClick()
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' podesi runs before Show because the Par_ properties a form uses must be set before its Load
    ''' handler, which Show raises, reads them. DoEvents lets the form finish appearing so its grids
    ''' and editors are filled when the test reads them.
    ''' </summary>
    Private Shared Function Otvori(Of F As {Form, New})(Optional podesi As Action(Of F) = Nothing) As F
        Dim forma As New F
        If podesi IsNot Nothing Then podesi(forma)
        forma.Show()
        Application.DoEvents()
        Return forma
    End Function

    ''' <summary>
    ''' A new connection per call keeps the check independent of the program's own connections.
    ''' ExecuteScalar returns the first column of the first row, Nothing when no row comes back, and
    ''' DBNull for a NULL.
    ''' </summary>
    Private Function Q(sql As String) As Object
        Using c As New MySqlConnection(Server & ";database=" & Db)
            c.Open()
            Return New MySqlCommand(sql, c).ExecuteScalar()
        End Using
    End Function
    Private Sub X(sql As String)
        Using c As New MySqlConnection(Server & ";database=" & Db)
            c.Open()
            Call New MySqlCommand(sql, c).ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Inserts two receipts on till 1 of sale point 663000 for user 1. Receipt 1 holds 2 x Kafe at
    ''' 50 = 100 and 1 x Caj = 40, receipt 2 holds 1 x Caj = 40, so the day's total is 180. The
    ''' amounts without VAT are 100 / 1.18 = 84.75 and 40 / 1.18 = 33.9.
    ''' </summary>
    Private Sub Smetki_Na_Kasa()
        X("INSERT INTO mat_stavki_out_kasa (Mat_Stavki_Out_Kasa_ProdMesto,Mat_Stavki_Out_Kasa_BrKasa,Mat_Stavki_Out_Kasa_User,Mat_Stavki_Out_Kasa_BrDok,Mat_Stavki_Out_Kasa_Datum,Mat_Stavki_Out_Kasa_Rbr,Mat_Stavki_Out_Kasa_Sifra,Mat_Stavki_Out_Kasa_Naziv,Mat_Stavki_Out_Kasa_Kolicina,Mat_Stavki_Out_Kasa_ProCenaSoDDV,Mat_Stavki_Out_Kasa_IznosSoDDV,Mat_Stavki_Out_Kasa_IznosBezDDV,mat_stavki_out_kasa_DDVStapka,Mat_Stavki_Out_Kasa_TipDok) VALUES " &
          "('663000',1,1,1,NOW(),1,'000001','Kafe',2,50,100,84.75,18,'000005'),('663000',1,1,1,NOW(),2,'000002','Caj',1,40,40,33.9,18,'000005'),('663000',1,1,2,NOW(),1,'000002','Caj',1,40,40,33.9,18,'000005')")
    End Sub

    <Fact>
    Public Sub Close_of_the_days_turnover_moves_the_open_till_lines_of_the_sale_point()
        ' The till lines must exist before the list opens, since the list reads them when it
        ' loads.
        Smetki_Na_Kasa()
        Dim lista = Otvori(Of Global.Jalvelix.POS_Smetki_list)(Sub(f)
                                                                  f.Par_Kasa = "1" : f.Par_OE = "663000" : f.Par_User = "1" : f.Par_User_Text = "Ana"
                                                              End Sub)
        ' The test expects two grid rows for the three till lines, which share two receipt
        ' numbers.
        Assert.Equal(2, Ctl(Of DataGridView)(lista, "DG").Rows.Count)
        ' The expected text is formatted with N2 in the current culture, so the comparison holds
        ' whatever decimal and group marks that culture uses.
        Assert.Equal((180.0).ToString("N2"), Ctl(Of Control)(lista, "t_vkupno").Text)
        lista.Close()
        Dim z = Otvori(Of Global.Jalvelix.MatEX_Prod_ZatDnevProm)()
        Assert.Equal((180.0).ToString("N2"), Ctl(Of Control)(z, "t_vkupno").Text)
        Klik(z, "btn_zatvori_promet")
        ' After the close the till table is empty and all three lines sit in mat_stavki_out under
        ' the same sale point, and their sum still equals the 180 shown before the close.
        Assert.Equal(0, CInt(Q("SELECT COUNT(*) FROM mat_stavki_out_kasa")))
        Assert.Equal(3, CInt(Q("SELECT COUNT(*) FROM mat_stavki_out WHERE Mat_Stavki_Out_ProdMesto='663000'")))
        Assert.Equal(180.0, CDbl(Q("SELECT SUM(Mat_Stavki_Out_IznosSoDDV) FROM mat_stavki_out")))
        Poraki.Clear()
        ' A second close, with nothing left on the till, must give exactly one message.
        Klik(z, "btn_zatvori_promet")
        Assert.Single(Poraki)
    End Sub

    ' The shift's sales per article carried over as stock documents (Incizo_BTN_F9_Prenos_Online): an output line
    ' that the database refuses stops the carry-over there with its message, before its stock-in line and the
    ' bookkeeping entry.
    <Fact>
    Public Sub Shift_sales_carry_over_stops_at_a_refused_output_line()
        ' User 1 gets a row in prg_user before the carry-over runs, alongside the three till
        ' lines.
        Smetki_Na_Kasa()
        X("INSERT INTO prg_user (User_ID, User_Emri, User_Mbiemri) VALUES (1, 'Ana', 'Proba')")
        ' The trigger makes MySQL refuse, with SQLSTATE 45000 and the text 'refused line', any
        ' insert of an output line for article 000002, so the program sees a MySqlException on
        ' that line only.
        X("CREATE TRIGGER out_refused BEFORE INSERT ON mat_stavki_out FOR EACH ROW IF NEW.Mat_Stavki_Out_Sifra = '000002' THEN SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'refused line'; END IF")
        Dim f = Otvori(Of Global.Jalvelix.MatEX_Fiscal_Izv_Po_Art)()
        Poraki.Clear()
        ' The public method is called directly instead of through a button, and Poraki is cleared
        ' just before it so only its own messages are counted.
        f.Incizo_BTN_F9_Prenos_Online()
        Assert.Single(Poraki)
        ' No stock-in line for 000002 and no bookkeeping entry at all: the carry-over must not go
        ' past the refused line.
        Assert.Equal(0, CInt(Q("SELECT COUNT(*) FROM mat_stavki_in WHERE Mat_ST_IN_Sifra = '000002'")))
        Assert.Equal(0, CInt(Q("SELECT COUNT(*) FROM mat_knig_etu")))
    End Sub

    <Fact>
    Public Sub Fiscal_reports_cash_deposit_and_clock_go_to_the_printer()
        Dim log = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "fiscal.log")
        ' File.Delete does not throw when the file is missing. Starting from no log means every
        ' entry found below was written by this test.
        File.Delete(log)
        ' Fiskalna_tip 1 selects the printer type whose commands the assertions below expect; the
        ' port and speed are written in before any fiscal form opens.
        Postavi("Fiskalna_tip", 1) : Postavi("Fiskalna_ComPort", 3) : Postavi("Fiskalna_Speed", 9600)
        Klik(Otvori(Of Global.Jalvelix.MatEX_Fiscal_Izveshtaj)(), "btn_stavki")
        Dim s = Otvori(Of Global.Jalvelix.MatEX_Fiscal_Skraten_Izveshtaj)(Sub(f) f.Par_llojforme = "Skraten")
        ' The two pickers give the report's date range. The log expects each date as day, month
        ' and two-digit year, and the two dates joined by a comma.
        Ctl(Of Infragistics.Win.UltraWinEditors.UltraDateTimeEditor)(s, "c_od").Value = New Date(2026, 1, 1)
        Ctl(Of Infragistics.Win.UltraWinEditors.UltraDateTimeEditor)(s, "c_do").Value = New Date(2026, 1, 31)
        Klik(s, "b_prodolzi")
        Dim d = Otvori(Of Global.Jalvelix.MatEX_Fiscal_Skraten_Izveshtaj)(Sub(f) f.Par_llojforme = "Detalen")
        Ctl(Of Infragistics.Win.UltraWinEditors.UltraDateTimeEditor)(d, "c_od").Value = New Date(2026, 2, 1)
        Ctl(Of Infragistics.Win.UltraWinEditors.UltraDateTimeEditor)(d, "c_do").Value = New Date(2026, 2, 28)
        Klik(d, "b_prodolzi")
        Dim v = Otvori(Of Global.Jalvelix.MatEX_Fiscal_SluzbenVlezPari)()
        ' The deposit amount goes to the printer as the plain integer 1500, without decimals.
        Ctl(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(v, "t_iznos").Value = 1500
        Klik(v, "btn_prodolzi")
        Dim o = Otvori(Of Global.Jalvelix.MatEX_Fiscal_DataOra)()
        Ctl(Of Infragistics.Win.UltraWinEditors.UltraDateTimeEditor)(o, "c_data").Value = New Date(2026, 12, 14)
        Ctl(Of Infragistics.Win.UltraWinEditors.UltraDateTimeEditor)(o, "c_Cas").Value = New Date(2026, 12, 14, 9, 5, 0)
        Klik(o, "btn_stavki")
        ' One read after all five actions: every command must be in the log at once, each checked
        ' by its number and data text.
        Dim lg = File.ReadAllText(log)
        Assert.Contains("WriteCommand 69 data=3", lg)
        Assert.Contains("WriteCommand 79 data=010126,310126", lg)
        Assert.Contains("WriteCommand 94 data=010226,280226", lg)
        Assert.Contains("WriteCommand 70 data=1500", lg)
        ' The date and time pickers are combined into day-month-year with a two-digit year and the
        ' time to the second.
        Assert.Contains("WriteCommand 61 data=14-12-26 09:05:00", lg)
    End Sub

    <Fact>
    Public Sub A_fiscal_printer_that_fails_shows_the_printer_message_and_the_fiscal_dialogs_close()
        ' fiscal.log made a folder: the Razvigorec and Ecr stand-ins cannot write, as a printer that doesn't answer.
        Dim log = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "fiscal.log")
        File.Delete(log)
        ' With the log path taken by a directory, File.Delete at the start of the next run would
        ' fail on it, which is why the Finally removes the directory.
        Directory.CreateDirectory(log)
        Dim kultura = Threading.Thread.CurrentThread.CurrentUICulture
        Try
            ' With UI culture "mk" the printer's failure message is given in Macedonian, and the
            ' assertion below matches that text's start.
            Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("mk")
            ' Printer type 5 on port 3 for the first three dialogs; type 3 is set later for the
            ' control report.
            Postavi("Fiskalna_tip", 5) : Postavi("Fiskalna_ComPort", 3)
            Dim i = Otvori(Of Global.Jalvelix.MatEX_Fiscal_Izveshtaj)()
            Klik(i, "btn_stavki")
            Dim s = Otvori(Of Global.Jalvelix.MatEX_Fiscal_Skraten_Izveshtaj)(Sub(f) f.Par_llojforme = "Skraten")
            Klik(s, "b_prodolzi")
            Dim v = Otvori(Of Global.Jalvelix.MatEX_Fiscal_SluzbenVlezPari)()
            Ctl(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(v, "t_iznos").Value = 1500
            Klik(v, "btn_prodolzi")
            ' the control report on a register of type 3 as well
            Postavi("Fiskalna_tip", 3)
            Dim d = Otvori(Of Global.Jalvelix.MatEX_Fiscal_Izveshtaj)()
            Klik(d, "btn_stavki")
            ' Or rather than OrElse evaluates all four, and the assertion fails if any one of the
            ' four fiscal dialogs is still visible.
            Assert.False(i.Visible Or s.Visible Or v.Visible Or d.Visible)
            ' One message per failed printer action: report, short report, deposit and the type-3
            ' control report make four.
            Assert.Equal(4, Poraki.Count)
            Assert.All(Poraki, Sub(p) Assert.StartsWith("Проблеми со фискалниот апарат", p))
        Finally
            Threading.Thread.CurrentThread.CurrentUICulture = kultura
            ' Directory.Delete without recursion works because nothing could be written into the
            ' directory.
            Directory.Delete(log)
        End Try
    End Sub

    <Fact>
    Public Sub Change_and_card_split_are_computed_and_a_card_above_the_total_is_refused()
        ' with four rounding decimals the change keeps all four
        Postavi("Firma_RumbDec", "4")
        Dim k4 = Otvori(Of Global.Jalvelix.POS_Kusur_Par)(Sub(f) f.Par_BrDOk = 73.5)
        Ctl(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(k4, "t_uplata").Value = 100.1234
        ' 100.1234 paid on 73.5 leaves 26.6234, and with four decimals nothing of it is rounded
        ' away.
        Assert.Equal(26.6234, CDbl(Ctl(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(k4, "t_kusur").Value))
        Postavi("Firma_RumbDec", "2")
        Dim k = Otvori(Of Global.Jalvelix.POS_Kusur_Par)(Sub(f) f.Par_BrDOk = 73.5)
        Ctl(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(k, "t_uplata").Value = 100
        ' With two decimals, 100 paid on 73.5 leaves 26.5.
        Assert.Equal(26.5, CDbl(Ctl(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(k, "t_kusur").Value))
        Dim c = Otvori(Of Global.Jalvelix.POS_CC_Par)(Sub(f) f.Par_BrDOk = 1000)
        Ctl(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(c, "t_cc").Value = 700
        ' 700 of a 1000 total by card leaves 1000 - 700 = 300 in cash.
        Assert.Equal(300.0, CDbl(Ctl(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(c, "t_pari").Value))
        Ctl(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(c, "t_cc").Value = 1200
        Klik(c, "btn_prodolzi")
        ' A card amount of 1200 above the 1000 total must keep the dialog from ending with OK.
        Assert.NotEqual(DialogResult.OK, c.DialogResult)
    End Sub

    <Fact>
    Public Sub Users_are_saved_and_a_password_of_another_user_is_refused()
        Dim k = Otvori(Of Global.Jalvelix.Par_Korisnici_Browse)()
        ' The editors are found by name and filled as the user would type them, then the public
        ' save method is called, which reports success as a Boolean.
        Ctl(Of Control)(k, "txt_Emri").Text = "Ana" : Ctl(Of Control)(k, "txt_Pass").Text = "1111"
        Assert.True(k.Snimi_Korisnik())
        ' Nov_Korisnik clears the form for the next user, so the next save adds a row instead of
        ' changing the first.
        k.Nov_Korisnik()
        Ctl(Of Control)(k, "txt_Emri").Text = "Bojan" : Ctl(Of Control)(k, "txt_Pass").Text = "2222"
        Assert.True(k.Snimi_Korisnik())
        Assert.Equal(2, Ctl(Of DataGridView)(k, "DG").Rows.Count)
        k.Nov_Korisnik()
        ' A third user with the password the second already has.
        Ctl(Of Control)(k, "txt_Emri").Text = "Cveta" : Ctl(Of Control)(k, "txt_Pass").Text = "2222"
        Poraki.Clear()
        ' The save must fail with exactly one message, and the table keeps only the two users
        ' saved before.
        Assert.False(k.Snimi_Korisnik())
        Assert.Single(Poraki)
        Assert.Equal(2, CInt(Q("SELECT COUNT(*) FROM prg_user")))
    End Sub

    <Fact>
    Public Sub Restaurant_store_stock_counts_what_came_in_and_went_out_of_the_store()
        ' Internal store 99 named ALL is the entry the restaurant forms take for every internal
        ' store.
        X("INSERT INTO kat_intermag VALUES (99,'ALL','ALL')")
        Dim m = Otvori(Of Global.Jalvelix.Rest_Kat_IntMagacin)()
        Dim dt As DataTable = Ctl(Of DataGridView)(m, "DG").DataSource
        ' The store row is added to the DataTable behind the grid with its id left empty; the id
        ' the database gives it is read back by name below.
        dt.Rows.Add(Nothing, "Kujna", "")
        Assert.True(m.Snimi())
        Dim kujna = CInt(Q("SELECT IntMag_ID FROM kat_intermag WHERE IntMag_Emri='Kujna'"))
        X("INSERT INTO art (Art_ID,Art_NrIntern,Art_Emri,Art_Cmimi_Pakic_DDV) VALUES ('1','000011','Kafe',50),('2','000020','Caj',40)")
        ' Into the new store: 10 Kafe and 4 Caj on document 1. Into store 0: 9 Caj on document 2,
        ' which the count for the new store must leave out.
        X("INSERT INTO mat_stavki_in (Mat_ST_IN_Pr1,Mat_ST_IN_Datum,Mat_ST_IN_TipDok,Mat_ST_IN_BrDok,Mat_ST_IN_Sifra,Mat_ST_IN_Kol,Mat_ST_IN_IntMagacin,Mat_ST_IN_FID) VALUES ('663000',NOW(),'663001',1,'000011',10," & kujna & ",'F1'),('663000',NOW(),'663001',1,'000020',4," & kujna & ",'F1'),('663000',NOW(),'663001',2,'000020',9,0,'F2')")
        ' One issue of 2 Kafe from the new store.
        X("INSERT INTO mat_stavki_out (Mat_Stavki_Out_ProdMesto,Mat_Stavki_Out_Datum,Mat_Stavki_Out_Sifra,Mat_Stavki_Out_Kolicina,Mat_Stavki_IntMagacin) VALUES ('663000',NOW(),'000011',2," & kujna & ")")
        Dim z = Otvori(Of Global.Jalvelix.Rest_Zal_Par)()
        ' The count must report two articles over yesterday to today for the new store.
        Assert.Equal(2, z.Presmetaj_Zaliha(Today.AddDays(-1), Today, "663000", kujna))
        ' Kafe: 10 in minus 2 out gives 8.
        Assert.Equal(8.0, CDbl(Q("SELECT Zal_Zaliha FROM mat_zaliha WHERE Zal_Art_Sifra='000011'")))
        ' Caj: only the 4 that came into this store; the 9 in store 0 are not counted.
        Assert.Equal(4.0, CDbl(Q("SELECT Zal_Zaliha FROM mat_zaliha WHERE Zal_Art_Sifra='000020'")))
        ' The stock is valued at the retail price with VAT: 8 x 50 + 4 x 40 = 400 + 160 = 560.
        Assert.Equal(8 * 50.0 + 4 * 40.0, CDbl(Q("SELECT SUM(Zal_Vrednost) FROM mat_zaliha")))
        Poraki.Clear()
        ' A start date after the end date must return -1 with one message.
        Assert.Equal(-1, z.Presmetaj_Zaliha(Today, Today.AddDays(-1), "663000", kujna))
        Assert.Single(Poraki)
    End Sub

    <Fact>
    Public Sub Restaurant_setup_opens_for_an_administrator_and_saves_the_parameters_and_devices()
        ' One user at level 9 with password 9999 and one at level 3 with 3333; the setup must open
        ' only for the level-9 one.
        X("INSERT INTO prg_user (User_Emri, User_Level, User_Pass) VALUES ('Ana', 9, '9999'), ('Bojan', 3, '3333')")
        Dim otvoreni As New List(Of Form)
        Dim lozinka = "3333"
        ' The closure reads lozinka when it runs, not when it is made, so changing lozinka before
        ' the second click changes the password it types.
        Dim vnesi_lozinka = Sub(d As Form)
                                otvoreni.Add(d)
                                Ctl(Of TextBox)(d, "txt_Pass").Text = lozinka
                                Klik(d, "btn_OK")
                            End Sub
        ' A Par_Restorant answer is registered on the first pass too, so the test can see whether
        ' the setup opened. It records the form and closes it at once.
        Odgovori("Par_Input_Custom") = vnesi_lozinka
        Odgovori("Par_Restorant") = Sub(d)
                                        otvoreni.Add(d)
                                        d.Close()
                                    End Sub
        Dim glaven As New Global.Jalvelix.Jalvelix_New_Start
        ' The handler of the main window's button is private, so it is found by name and invoked
        ' with the window as sender.
        Dim rb12 = glaven.GetType.GetMethod("RadButtonElement12_Click_1", BindingFlags.NonPublic Or BindingFlags.Instance)
        ' a user below level 9: the setup does not open
        rb12.Invoke(glaven, New Object() {glaven, EventArgs.Empty})
        ' On the level-3 pass only the password dialog opened; the setup answer was left unused.
        Assert.Equal({"Par_Input_Custom"}, otvoreni.Select(Function(o) o.GetType.Name).ToArray())
        lozinka = "9999"
        ' Clear removes the unused Par_Restorant answer left from the first pass before the new
        ' answers are set.
        Odgovori.Clear()
        Odgovori("Par_Input_Custom") = vnesi_lozinka
        Odgovori("Par_Restorant") = Sub(d)
                                        otvoreni.Add(d)
                                        Ctl(Of Infragistics.Win.UltraWinEditors.UltraCheckEditor)(d, "chk_Storno").Checked = True
                                        Ctl(Of Control)(d, "txt_Cmimi").Text = "V"
                                        Dim uredi As DataTable = Ctl(Of DataGridView)(d, "DG").DataSource
                                        uredi.Rows.Add(Nothing, "KUJNA-1", "Kujna", 1, 0, 1)
                                        uredi.Rows.Add(Nothing, "", "Shank", 0, 1, 1)
                                        ' BeginInvoke delays the saves until this tick's handler
                                        ' has returned, so the message box that the first save
                                        ' raises is answered by a later tick instead of blocking
                                        ' inside this one.
                                        d.BeginInvoke(Sub()
                                                          ' a device without its id: refused with the code's message
                                                          Klik(d, "btn_Snimi")
                                                          ' The device that had no id gets one, and the second
                                                          ' save must go through.
                                                          uredi.Rows(1)("Rest_DevId") = "SHANK-1"
                                                          Klik(d, "btn_Snimi")
                                                      End Sub)
                                    End Sub
        Poraki.Clear()
        rb12.Invoke(glaven, New Object() {glaven, EventArgs.Empty})
        ' The dialogs are disposed here rather than left open.
        For Each d In otvoreni
            d.Dispose()
        Next
        ' Exactly one message: the refusal of the device without its id, with nothing from the
        ' second save.
        Assert.Equal(1, Poraki.Count)
        ' The storno box saved as 1 and the price field as V, read together from the company row.
        Assert.Equal("1V", CStr(Q("SELECT CONCAT(Firma_rest_Storno, Firma_rest_cmimi) FROM firma WHERE Firma_ID = 1")))
        ' Both devices saved, in the order they were added.
        Assert.Equal("KUJNA-1,SHANK-1", CStr(Q("SELECT GROUP_CONCAT(Rest_DevId ORDER BY Rest_ID) FROM restorant")))
        ' the saved setup is read back when it opens again
        Dim r = Otvori(Of Global.Jalvelix.Par_Restorant)()
        Assert.True(Ctl(Of Infragistics.Win.UltraWinEditors.UltraCheckEditor)(r, "chk_Storno").Checked)
        Assert.Equal(2, CType(Ctl(Of DataGridView)(r, "DG").DataSource, DataTable).Rows.Count)
    End Sub

    <Fact>
    Public Sub Restaurant_incoming_goods_list_the_documents_of_the_chosen_internal_store()
        ' Three internal stores: 1 and 2, and 99 for all of them.
        X("INSERT INTO kat_intermag VALUES (1,'Kujna',''),(2,'Shank',''),(99,'ALL','ALL')")
        X("INSERT INTO mat_stavki_in (Mat_ST_IN_Pr1,Mat_ST_IN_Datum,Mat_ST_IN_TipDok,Mat_ST_IN_BrDok,Mat_ST_IN_Sifra,Mat_ST_IN_Kol,Mat_ST_IN_KIznosSoDDV,Mat_ST_IN_PCenaSoDDV,Mat_ST_IN_IntMagacin,Mat_ST_IN_FID) VALUES " &
          "('663000',NOW(),'663001',1,'000011',10,300,50,1,'F1'),('663000',NOW(),'663001',1,'000020',4,100,40,1,'F1'),('663000',NOW(),'663001',2,'000020',9,200,40,2,'F2'),('663000',NOW(),'663001',3,'000020',9,200,40,0,'F3')")
        Dim lista As Form = Nothing
        Dim site, kujna As String() : site = Nothing : kujna = Nothing
        Dim vrednosti As Double() = Nothing
        ' Column 9 of the document list holds the document id, F1 to F3, for each row.
        Dim fid = Function(d As Form) Ctl(Of DataGridView)(d, "DG").Rows.Cast(Of DataGridViewRow).Select(Function(x) CStr(x.Cells(9).Value)).ToArray()
        Odgovori("Rest_PLT_Browse") = Sub(d)
                                          lista = d
                                          site = fid(d)
                                          Dim red = Ctl(Of DataGridView)(d, "DG").Rows(0)
                                          ' Columns 7 and 8 of the first row are read; the test
                                          ' expects F1's purchase amount 300 + 100 = 400 and its
                                          ' retail value 10 x 50 + 4 x 40 = 660.
                                          vrednosti = {CDbl(red.Cells(7).Value), CDbl(red.Cells(8).Value)}
                                          ' Store 2 is chosen, and after btn_Prikazi the list must
                                          ' hold only F2.
                                          Ctl(Of Infragistics.Win.UltraWinGrid.UltraCombo)(d, "cmb_Magacin").Value = 2
                                          Klik(d, "btn_Prikazi")
                                          kujna = fid(d)
                                          d.Close()
                                      End Sub
        Dim glaven As New Global.Jalvelix.Jalvelix_New_Start
        glaven.GetType.GetMethod("RadButtonElement15_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(glaven, New Object() {glaven, EventArgs.Empty})
        ' The list is disposed once the button's handler has returned, since the answer kept a
        ' reference to it.
        lista.Dispose()
        ' every internal store (99), not the goods of the main store (0)
        Assert.Equal({"F1", "F2"}, site)
        Assert.Equal({400.0, 10 * 50.0 + 4 * 40.0}, vrednosti)
        Assert.Equal({"F2"}, kujna)
    End Sub

    <Fact>
    Public Sub A_new_company_database_takes_the_tables_and_users_and_becomes_the_working_one()
        X("INSERT INTO prg_user (User_Emri, User_Pass) VALUES ('Ana','1111')")
        X("UPDATE firma SET Firma_Emri = 'Nova' WHERE Firma_ID = 1")
        ' The new company's name is t plus the 8 hex digits of this test's database, so parallel
        ' runs never ask for the same database.
        Dim ime = "t" & Db.Substring(8)
        ' The dialog that the main window's button opens: the company 2020_<ime> is made, made again
        ' (refused: it exists), then chosen from the list.
        Dim dijalog As Form = Nothing
        Odgovori("Par_Promena_Firme") = Sub(d)
                                            dijalog = d
                                            Ctl(Of Control)(d, "txt_Godina").Text = "2020"
                                            Ctl(Of Control)(d, "txt_Ime").Text = ime
                                            ' The three clicks are deferred with BeginInvoke so
                                            ' the message box of the refused second create is
                                            ' answered by a later tick.
                                            d.BeginInvoke(Sub()
                                                              Klik(d, "btn_nova")
                                                              Klik(d, "btn_nova")
                                                              Klik(d, "btn_izberi")
                                                          End Sub)
                                        End Sub
        Poraki.Clear()
        Dim glaven As New Global.Jalvelix.Jalvelix_New_Start
        Try
            glaven.GetType.GetMethod("RadButtonElement81_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(glaven, New Object() {glaven, EventArgs.Empty})
            ' The new database is checked on its own connection.
            Using c As New MySqlConnection(Server & ";database=2020_" & ime)
                c.Open()
                ' The one user in the source is copied.
                Assert.Equal(1, CInt(New MySqlCommand("SELECT COUNT(*) FROM prg_user", c).ExecuteScalar()))
                ' The source's article table is copied empty.
                Assert.Equal(0, CInt(New MySqlCommand("SELECT COUNT(*) FROM art", c).ExecuteScalar()))
                ' and the source's stored routines (saldonew ... that the balances call)
                Assert.Equal(4, CInt(New MySqlCommand("SELECT COUNT(*) FROM information_schema.ROUTINES WHERE ROUTINE_SCHEMA = DATABASE()", c).ExecuteScalar()))
            End Using
            ' (the schema upgrade of the new database adds the sql.bat message that the README names)
            Assert.Contains("Базата 2020_" & ime & " веќе постои.", Poraki)
            ' Choosing the new company switches the working year and the connection string to it.
            Assert.Equal("2020", Procitaj("Prg_Rabotna_Godina"))
            Assert.EndsWith("database=2020_" & ime, CStr(Procitaj("DBConnStr")))
            ' the main window then reads the company of the chosen database (lexodb)
            Assert.Equal("Nova", Procitaj("Firma_Emri"))
        Finally
            ' the dialog too: one left to the finalizer makes Mono's GDI+ throw when the process ends
            If dijalog IsNot Nothing Then dijalog.Dispose()
            ' The main window is disposed and the new company's database is dropped even when an
            ' assertion failed, since Dispose drops only Db.
            glaven.Dispose()
            Using admin As New MySqlConnection(Server)
                admin.Open()
                Call New MySqlCommand("DROP DATABASE IF EXISTS `2020_" & ime & "`", admin).ExecuteNonQuery()
            End Using
        End Try
    End Sub

    <Fact>
    Public Sub Backup_writes_the_dump_and_its_date()
        ' The program starts mysqldump.exe from its own folder: here the Linux mysqldump under that name.
        Dim folder = Path.Combine(Path.GetTempPath(), Db)
        Directory.CreateDirectory(folder)
        ' A shell script under the .exe name the program starts. It passes every argument on to
        ' the system mysqldump.
        File.WriteAllText(Path.Combine(folder, "mysqldump.exe"), "#!/bin/sh" & vbLf & "exec mysqldump ""$@""" & vbLf)
        ' chmod +x is needed so the script can be run.
        Process.Start("chmod", "+x " & Path.Combine(folder, "mysqldump.exe")).WaitForExit()
        Globalna("AppStartup", folder)
        ' An old backup date set before the backup, so the check below sees it replaced by today.
        Postavi("Prg_BeckupData", New Date(2000, 1, 1))
        Dim b = Otvori(Of Global.Jalvelix.Par_Beckup)()
        ' Napravi_Beckup returns the path of the dump it wrote.
        Dim fajl = b.Napravi_Beckup(Path.Combine(folder, "Beckup"))
        Assert.True(File.Exists(fajl))
        Assert.Contains("CREATE TABLE `prg_user`", File.ReadAllText(fajl))
        ' The saved backup date becomes today.
        Assert.Equal(Today, CDate(Procitaj("Prg_BeckupData")))
        Poraki.Clear()
        ' An empty target path gives an empty return and one message.
        Assert.Equal("", b.Napravi_Beckup(""))
        Assert.Single(Poraki)
    End Sub

    <Fact>
    Public Sub Backup_reminder_opens_the_backup_after_more_than_fifteen_days()
        ' Prg_Beckup_15 1 turns the reminder on; the loop then checks its edge.
        Postavi("Prg_Beckup_15", 1)
        Dim otvoreni As New List(Of Form)
        Dim glaven As New Global.Jalvelix.Jalvelix_New_Start
        For Each denovi In {15, 16}
            ' A backup 15 days old must not open the backup form, and one 16 days old must.
            Postavi("Prg_BeckupData", Today.AddDays(-denovi))
            ' The answer is registered again on each pass, since a used answer removes itself; it
            ' records the form and closes it.
            Odgovori("Par_Beckup") = Sub(d)
                                         otvoreni.Add(d)
                                         d.Close()
                                     End Sub
            ' Kontrollo_Beckup is called directly; the backup form, if it opens, is answered by
            ' the timer while it is showing.
            glaven.Kontrollo_Beckup()
        Next
        Odgovori.Clear()
        For Each d In otvoreni
            d.Dispose()
        Next
        ' One form opened in two passes: only the 16-day one.
        Assert.Single(otvoreni)
    End Sub

    <Fact>
    Public Sub Local_copy_settings_point_the_program_at_the_local_server_and_back()
        Dim folder = Path.Combine(Path.GetTempPath(), Db)
        Directory.CreateDirectory(folder)
        ' The ini file is written under this folder, and a test-only folder keeps other runs'
        ' files apart.
        Globalna("AppStartup", folder)
        Dim glaven As New Global.Jalvelix.Jalvelix_New_Start
        Dim rb1 = glaven.GetType.GetMethod("RadButtonElement1_Click_1", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim otvoreni As New List(Of Form)
        Dim lokalen As String = Nothing
        Odgovori("Pomos_Settings") = Sub(d)
                                         otvoreni.Add(d)
                                         Ctl(Of TextBox)(d, "l_server").Text = "localhost"
                                         Ctl(Of TextBox)(d, "l_User").Text = "appuser"
                                         Ctl(Of TextBox)(d, "l_pass").Text = "jalvelix"
                                         ' Ticking the local server box and pressing the button
                                         ' switches to the local server.
                                         Ctl(Of Infragistics.Win.UltraWinEditors.UltraCheckEditor)(d, "chk_localServ").Checked = True
                                         Klik(d, "UltraButton1")
                                     End Sub
        rb1.Invoke(glaven, New Object() {glaven, EventArgs.Empty})
        ' The local flag is saved as "1" and the connection string is built with the local server,
        ' keeping this test's database.
        Assert.Equal("1", CStr(Procitaj("Prg_Work_Local_Server")))
        Assert.StartsWith("server=localhost;Port=3306;User Id=appuser;password=jalvelix;database=" & Db & ";", CStr(Procitaj("DBConnStr")))
        ' the program writes AppStartup & "\AppSetting.ini": one file of that name here
        Assert.Contains("DBConnStrLocal=" & CStr(Procitaj("DBConnStr")), File.ReadAllText(folder & "\AppSetting.ini"))
        ' opened again it shows the local server and switches back to the main one
        Odgovori("Pomos_Settings") = Sub(d)
                                         otvoreni.Add(d)
                                         lokalen = Ctl(Of TextBox)(d, "l_server").Text
                                         ' Unticking the box and saving switches back to the main
                                         ' server.
                                         Ctl(Of Infragistics.Win.UltraWinEditors.UltraCheckEditor)(d, "chk_localServ").Checked = False
                                         Klik(d, "UltraButton1")
                                     End Sub
        rb1.Invoke(glaven, New Object() {glaven, EventArgs.Empty})
        For Each d In otvoreni
            d.Dispose()
        Next
        ' The file is deleted here because it lives in the shared temp folder.
        File.Delete(folder & "\AppSetting.ini")
        Assert.Equal("localhost", lokalen)
        Assert.Equal("0", CStr(Procitaj("Prg_Work_Local_Server")))
        Assert.StartsWith("server=127.0.0.1;Port=3306;User Id=appuser;password=jalvelix;database=" & Db & ";", CStr(Procitaj("DBConnStr")))
    End Sub

    <Fact>
    Public Sub Web_access_saves_the_ticks_of_the_filtered_articles()
        ' Two articles whose names contain kafe start unticked, and Caj starts ticked.
        X("INSERT INTO art (Art_ID,Art_NrIntern,Art_Emri,Art_Model,Art_WebPoracka) VALUES ('1','000011','Kafe','',0),('2','000012','Kafe dupla','',0),('3','000020','Caj','',1)")
        Dim zapisani As Integer = -1
        Dim dijalog As Form = Nothing
        Odgovori("Par_WebAccess") = Sub(d)
                                        dijalog = d
                                        Ctl(Of TextBox)(d, "txt_Filter").Text = "kafe"
                                        ' Filtering on "kafe" finds both coffee names regardless
                                        ' of case, and btn_Site ticks all the filtered articles.
                                        Klik(d, "btn_Site")
                                        Ctl(Of TextBox)(d, "txt_Filter").Text = "caj"
                                        ' Filtering on "caj" then btn_Nitu unticks Caj.
                                        Klik(d, "btn_Nitu")
                                        ' Snimi returns the count of rows it wrote; zapisani
                                        ' starts at -1 so a dialog that never opened shows up as
                                        ' -1.
                                        zapisani = CType(d, Global.Jalvelix.Par_WebAccess).Snimi()
                                        d.Close()
                                    End Sub
        Dim glaven As New Global.Jalvelix.Jalvelix_New_Start
        glaven.GetType.GetMethod("RadButtonElement150_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(glaven, New Object() {glaven, EventArgs.Empty})
        dijalog.Dispose()
        ' Only the two coffees are ticked after the save.
        Assert.Equal("000011,000012", CStr(Q("SELECT GROUP_CONCAT(Art_NrIntern ORDER BY Art_NrIntern) FROM art WHERE Art_WebPoracka = 1")))
        ' All three articles are written, not only the changed ones.
        Assert.Equal(3, zapisani)
    End Sub

    <Fact>
    Public Sub Catalogue_export_and_import_round_trip()
        ' The name holds a semicolon and double quotes, so the export must quote it and the import
        ' must read it back whole.
        X("INSERT INTO art (Art_ID,Art_NrIntern,Art_Emri) VALUES ('1','000011','Kafe; ""dupla""'),('2','000020','Caj')")
        Dim e = Otvori(Of Global.Jalvelix.par_Export_Import)()
        Dim fajl = Path.Combine(Path.GetTempPath(), Db & ".csv")
        ' Two articles exported and two imported after the table is emptied.
        Assert.Equal(2, e.Izvezi("art", fajl))
        X("DELETE FROM art")
        Assert.Equal(2, e.Uvezi("art", fajl))
        ' The name comes back with its semicolon and quotes.
        Assert.Equal("Kafe; ""dupla""", CStr(Q("SELECT Art_Emri FROM art WHERE Art_NrIntern='000011'")))
    End Sub

    ' The program reads the company logo as AppStartup & "\" & name & ".jpg"; Mono's GDI+ takes that
    ' name as it is written, so the picture is also put there under that literal name.
    Private Sub Logo_I_Art(folder As String)
        Directory.CreateDirectory(folder)
        Globalna("AppStartup", folder)
        ' The logo name is the company name, so Firma_Emri Demo makes the program look for
        ' Demo.jpg.
        Postavi("Firma_Emri", "Demo")
        ' A 10 x 10 bitmap saved as JPEG is enough for the logo to load.
        Using bmp As New Drawing.Bitmap(10, 10)
            bmp.Save(Path.Combine(folder, "Demo.jpg"), Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        Process.Start("cp", "'" & Path.Combine(folder, "Demo.jpg") & "' '" & folder & "\Demo.jpg'").WaitForExit()
        ' art_zaliha is made by the schema upgrade at start (Mod_Ndrime_Ne_Baze), as there.
        X("CREATE TABLE IF NOT EXISTS `art_zaliha` (`Zaliha_ID` int(6) NOT NULL AUTO_INCREMENT,`Zaliha_PrMesto` double DEFAULT '0',`Zaliha_Sifra` varchar(6) DEFAULT '',`Zaliha_Kol` double DEFAULT '0',PRIMARY KEY (`Zaliha_ID`)) ENGINE=InnoDB DEFAULT CHARSET=utf8")
        ' Tax 1 at 18 % for both articles.
        X("INSERT INTO llojtatimesh (Tatim_ID, Tatim_Perqin) VALUES (1, 18)")
        X("INSERT INTO artgrup (ArtGrup_ID, ArtGrup_Emri) VALUES (1, 'Pijalaci')")
        ' Article ids double as barcodes. Kafe is 42.37 net and 50 with VAT with a floor price of
        ' 48; Caj is 33.90 net and 40 with VAT with no floor.
        X("INSERT INTO art (Art_ID,Art_NrIntern,Art_Emri,Art_Njesia,Art_Cmimi_Pakic,Art_Cmimi_Pakic_DDV,Art_Tatim_ID,Art_Grup_ID,Art_Cmim_Shites_Gar) VALUES ('5310000000011','000011','Kafe','kom',42.37,50,1,1,48),('5310000000020','000020','Caj','kom',33.90,40,1,1,0)")
        ' Settings the sale form reads when it opens: printer type 1, the stock and program type,
        ' the till number, the logged-in user and the font.
        Postavi("Fiskalna_tip", 1) : Postavi("Prg_arka_kusur", "0") : Postavi("Prg_Zaliha_Kasa", 0) : Postavi("Prg_llojProgrami", "ALL")
        Postavi("Firma_Arka", 1) : Postavi("App_User_login", "Ana") : Postavi("Prg_MadhsiaFont", "9") : Postavi("Prg_Cena_Org_ED", "0")
    End Sub

    ' A line is typed as the cashier does: on a line of the grid, into the cell's editor, then Enter.
    Private Shared Sub Vnesi(f As Form, kolona As Integer, tekst As String)
        ' The sale form's grid must be unbound, since Rows.Add throws on a grid with a DataSource.
        Dim dg = Ctl(Of DataGridView)(f, "DG")
        If kolona = 1 Then
            ' on the empty line the grid moved to after the last one, else on a new line
            Dim red = If(dg.CurrentCell IsNot Nothing AndAlso Not dg.CurrentRow.IsNewRow AndAlso dg.Item(1, dg.CurrentCell.RowIndex).Value Is Nothing, dg.CurrentCell.RowIndex, dg.Rows.Add())
            dg.CurrentCell = dg.Item(1, red)
        Else
            ' Any other column is typed on the current row, so it must follow a code entry on that
            ' row.
            dg.CurrentCell = dg.Item(kolona, dg.CurrentCell.RowIndex)
        End If
        ' BeginEdit(True) selects the editor's text, so the new text replaces it. EditingControl
        ' is Nothing on a read-only cell and the next line then throws.
        dg.BeginEdit(True)
        dg.EditingControl.Text = tekst
        ' EndEdit commits the value and raises the grid's edit events, where the form looks up the
        ' article and totals the receipt.
        dg.EndEdit()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub Pos_sale_by_code_and_barcode_prints_the_fiscal_receipt_and_saves_the_till_lines()
        ' Each sale test gets a fresh folder named after Db for its logo and articles.
        Logo_I_Art(Path.Combine(Path.GetTempPath(), Db))
        ' A fiscal limit of 50000 is far above any receipt here, so the limit never stops these
        ' sales.
        Postavi("Prg_Fiscal_limit", "50000")
        Dim log = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "fiscal.log")
        File.Delete(log)
        Dim f = Otvori(Of Global.Jalvelix.Pos_Shitje)()
        Vnesi(f, 1, "000011")
        Vnesi(f, 3, "2")
        ' The Caj article entered by its barcode, the article id set in Logo_I_Art.
        Vnesi(f, 1, "5310000000020")
        ' 2 x 50 + 1 x 40 = 140.
        Assert.Equal(140.0, CDbl(Ctl(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(f, "t_gjithsejt").Value))
        Klik(f, "btn_F5")
        Dim lg = File.ReadAllText(log)
        ' VB strings have no escapes, so "\t" is a literal backslash and t, which the log must
        ' hold as it is. C marks the 18 % group and *2 the quantity.
        Assert.Contains("Sell data=КАФЕ\tC50*2", lg)
        Assert.Contains("Sell data=ЦАЈ\tC40*1", lg)
        Assert.Contains("CloseReceipt", lg)
        ' The printed receipt is saved as two till lines totalling 140.
        Assert.Equal(2, CInt(Q("SELECT COUNT(*) FROM mat_stavki_out_kasa")))
        Assert.Equal(140.0, CDbl(Q("SELECT SUM(Mat_Stavki_Out_Kasa_IznosSoDDV) FROM mat_stavki_out_kasa")))
        ' a VAT payer (Firma_EdbMK 1) selling an article at 0 % sends it in the 0 % group D
        X("INSERT INTO llojtatimesh (Tatim_ID, Tatim_Perqin) VALUES (2, 0)")
        X("INSERT INTO art (Art_ID,Art_NrIntern,Art_Emri,Art_Njesia,Art_Cmimi_Pakic,Art_Cmimi_Pakic_DDV,Art_Tatim_ID,Art_Grup_ID,Art_Cmim_Shites_Gar) VALUES ('5310000000037','000037','Leb','kom',30,30,2,1,0)")
        ' Firma_EdbMK 1 makes the company a VAT payer for the next receipt.
        Postavi("Firma_EdbMK", 1)
        File.Delete(log)
        Vnesi(f, 1, "000037")
        Klik(f, "btn_F5")
        ' The log is deleted before this receipt, so the D group entry is the only one checked.
        Assert.Contains("Sell data=ЛЕБ\tD30*1", File.ReadAllText(log))
    End Sub

    ' Under a culture whose decimal mark is a comma (the program's Macedonian one), a weighed-goods
    ' barcode (02, article 00011, 01.200 kg) sells 1.2 kg, and the fiscal printer gets 1.2 with a
    ' point, since its fields are separated by commas.
    <Fact>
    Public Sub A_weighed_barcode_under_a_comma_culture_sells_its_weight_and_prints_it_with_a_point()
        Logo_I_Art(Path.Combine(Path.GetTempPath(), Db))
        Postavi("Prg_Fiscal_limit", "50000") : Postavi("Prg_Cena_Org_ED", "1")
        ' art_oe is created empty here.
        X("CREATE TABLE IF NOT EXISTS `art_oe` (`artoe_ID` int(11) NOT NULL AUTO_INCREMENT,`artoe_OE` varchar(6) DEFAULT '',`artoe_SHIFRA` varchar(6) DEFAULT '',`artoe_CENA` double DEFAULT '0',PRIMARY KEY (`artoe_ID`)) ENGINE=InnoDB DEFAULT CHARSET=utf8")
        Dim log = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "fiscal.log")
        File.Delete(log)
        Dim kultura = Threading.Thread.CurrentThread.CurrentCulture
        ' mk-MK uses a comma as its decimal mark, and the culture is restored in the Finally even
        ' if an assertion fails.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("mk-MK")
        Try
            Dim f = Otvori(Of Global.Jalvelix.Pos_Shitje)()
            Vnesi(f, 1, "0200011012000")
            ' 1.2 kg of Kafe at 50 gives 60.
            Assert.Equal(60.0, CDbl(Ctl(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(f, "t_gjithsejt").Value))
            Klik(f, "btn_F5")
            ' The comma after 1.2 checks that the quantity ends there, so 1,2 would fail.
            Assert.Contains("Sell data=КАФЕ\tC50*1.2,", File.ReadAllText(log))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = kultura
        End Try
    End Sub

    <Fact>
    Public Sub A_price_typed_on_a_line_is_taken_and_the_cursor_goes_to_the_empty_line()
        Logo_I_Art(Path.Combine(Path.GetTempPath(), Db))
        Dim f = Otvori(Of Global.Jalvelix.Pos_Shitje)()
        Vnesi(f, 1, "000020")
        ' A price of 45 typed in column 4 replaces Caj's 40.
        Vnesi(f, 4, "45")
        Dim dg = Ctl(Of DataGridView)(f, "DG")
        Assert.Equal(45.0, CDbl(Ctl(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(f, "t_gjithsejt").Value))
        ' After the entry the cursor sits on the grid's new row, ready for the next article.
        Assert.Equal(dg.NewRowIndex, dg.CurrentCell.RowIndex)
    End Sub

    <Fact>
    Public Sub Weighted_barcode_gives_the_weight_as_quantity_under_the_macedonian_settings()
        Logo_I_Art(Path.Combine(Path.GetTempPath(), Db))
        ' Art_Vaga 1 marks every article as weighed.
        X("UPDATE art SET Art_Vaga = 1")
        Postavi("Firma_RumbDec", "2")
        Dim kultura = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("mk-MK")
        Try
            Dim f = Otvori(Of Global.Jalvelix.Pos_Shitje)()
            ' prefix 27, internal code 00011 (Kafe), weight 01.250 kg
            Vnesi(f, 1, "2700011012500")
            ' Column 3 holds the quantity: 1.25 from the barcode's weight.
            Assert.Equal(1.25, CDbl(Ctl(Of DataGridView)(f, "DG").Item(3, 0).Value))
            ' 1.25 x 50 = 62.5.
            Assert.Equal(62.5, CDbl(Ctl(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(f, "t_gjithsejt").Value))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = kultura
        End Try
    End Sub

    <Fact>
    Public Sub Receipt_discount_keeps_the_floor_price_and_the_fiscal_limit_stops_the_receipt()
        Logo_I_Art(Path.Combine(Path.GetTempPath(), Db))
        ' A fiscal limit of 100, below this receipt's total.
        Postavi("Prg_Fiscal_limit", "100")
        Dim log = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "fiscal.log")
        File.Delete(log)
        Dim f = Otvori(Of Global.Jalvelix.Pos_Shitje)()
        Vnesi(f, 1, "000011")
        Vnesi(f, 3, "2")
        Vnesi(f, 1, "000020")
        ' A 10 % discount on the whole receipt; DoEvents lets the form recompute the total.
        Ctl(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(f, "t_rabat_komplet").Value = 10
        Application.DoEvents()
        ' 10% off: Kafe would be 45 but stays at its floor 48 (2 x 48), Caj 36.
        Assert.Equal(2 * 48.0 + 36.0, CDbl(Ctl(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(f, "t_gjithsejt").Value))
        Poraki.Clear()
        Klik(f, "btn_F5")
        ' The receipt above the limit is refused with one message, nothing reaches the printer
        ' log, and no till line is saved.
        Assert.Single(Poraki)
        Assert.False(File.Exists(log))
        Assert.Equal(0, CInt(Q("SELECT COUNT(*) FROM mat_stavki_out_kasa")))
    End Sub

    <Fact>
    Public Sub An_unknown_club_card_after_a_known_one_takes_the_card_discount_off_the_receipt()
        Logo_I_Art(Path.Combine(Path.GetTempPath(), Db))
        ' Customer 7 with club card 777 and a 10 % discount.
        X("INSERT INTO klient (Klient_ID, Klient_Emri, Klient_Konto, Klient_Konto_Sub, Klient_KD, Klient_KlubCardID, Klient_perqindja) VALUES (7, 'Kupuvac', '120007', '120007', 'K', '777', 10)")
        Dim f = Otvori(Of Global.Jalvelix.Pos_Shitje)()
        Vnesi(f, 1, "000020")
        Dim vkupno = Ctl(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(f, "t_gjithsejt")
        For Each karta In {"777", "999"}
            Dim k = karta
            Odgovori("Par_Input_Custom") = Sub(d)
                                               Ctl(Of TextBox)(d, "txt_Pass").Text = k
                                               Klik(d, "btn_OK")
                                           End Sub
            ' The club card button opens the input dialog that the answer fills with the card
            ' number.
            Klik(f, "btn_ClubCard")
            ' 10% off Caj (40) with the card, the full price again after the unknown one
            Assert.Equal(If(k = "777", 36.0, 40.0), CDbl(vkupno.Value))
        Next
        ' under the program's own culture (mk-MK, neither "mk" nor "sq") the unknown card is told in words
        Dim kultura = Threading.Thread.CurrentThread.CurrentUICulture
        Try
            Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("mk-MK")
            Poraki.Clear()
            Odgovori("Par_Input_Custom") = Sub(d)
                                               Ctl(Of TextBox)(d, "txt_Pass").Text = "999"
                                               Klik(d, "btn_OK")
                                           End Sub
            Klik(f, "btn_ClubCard")
            ' Assert.Single returns the one message, which must match the Macedonian text exactly.
            Assert.Equal("Непостои оваа Картичка на Системот, Ве молиме Проверете", Assert.Single(Poraki))
        Finally
            Threading.Thread.CurrentThread.CurrentUICulture = kultura
        End Try
    End Sub

    <Fact>
    Public Sub Pos_card_payment_and_storno_go_to_the_fiscal_printer_and_the_till()
        Logo_I_Art(Path.Combine(Path.GetTempPath(), Db))
        Postavi("Prg_Fiscal_limit", "50000")
        Dim log = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "fiscal.log")
        File.Delete(log)
        Dim f = Otvori(Of Global.Jalvelix.Pos_Shitje)()
        Vnesi(f, 1, "000011")
        Vnesi(f, 3, "2")
        Vnesi(f, 1, "000020")
        ' 100 of the 140 by card, the rest in cash
        Odgovori("POS_CC_Par") = Sub(d)
                                     Ctl(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(d, "t_cc").Value = 100
                                     Klik(d, "btn_prodolzi")
                                 End Sub
        Klik(f, "btn_F8")
        Dim lg = File.ReadAllText(log)
        ' 100 by card in group C of the receipt's total.
        Assert.Contains("Total data=\tC100", lg)
        ' The till holds the whole 140, card and cash together.
        Assert.Equal(140.0, CDbl(Q("SELECT SUM(Mat_Stavki_Out_Kasa_IznosSoDDV) FROM mat_stavki_out_kasa")))
        File.Delete(log)
        Vnesi(f, 1, "000011")
        ' b_Kesh chooses a cash storno.
        Odgovori("POS_Storno_Zgjidh") = Sub(d) Klik(d, "b_Kesh")
        Klik(f, "btn_F10")
        lg = File.ReadAllText(log)
        ' The storno opens its receipt with an R.
        Assert.Contains("OpenReceipt data=1,0001,1,R", lg)
        Assert.Contains("Sell data=КАФЕ\tC50*1", lg)
        ' The storno line is saved with a negative amount: 1 x 50 makes -50.
        Assert.Equal(-50.0, CDbl(Q("SELECT SUM(Mat_Stavki_Out_Kasa_IznosSoDDV) FROM mat_stavki_out_kasa WHERE Mat_Stavki_Out_Kasa_Storno = 1")))
        ' a card storno on printer types 3 and 6 pays by card, as their card receipts do
        For Each tip In {3, 6}
            Postavi("Fiskalna_tip", tip)
            File.Delete(log)
            Vnesi(f, 1, "000020")
            ' Column 14 takes a 10 % line discount.
            Vnesi(f, 14, "10")
            Odgovori("POS_Storno_Zgjidh") = Sub(d) Klik(d, "b_kart")
            Klik(f, "btn_F10")
            ' Each printer type writes its own total line for a card storno; "\t" and "\n" are
            ' literal two-character sequences in these strings.
            Assert.Contains(If(tip = 3, "Total data=1\t\t", "Total data=\n\tD"), File.ReadAllText(log))
        Next
        ' the last, type 6, carries the line's discount, as its receipt does
        Assert.Contains("+40*1,-10", File.ReadAllText(log))
        Postavi("Fiskalna_tip", 1)
        ' a storno whose line cannot be saved (the database gone) stops there and keeps the line on the grid
        Vnesi(f, 1, "000020")
        Odgovori("POS_Storno_Zgjidh") = Sub(d) Klik(d, "b_Kesh")
        ' Port 1 has no server, so the storno's save fails to connect; the Finally restores the
        ' connection string for the steps after it.
        Postavi("DBConnStr", Server.Replace("Port=3306", "Port=1") & ";database=" & Db)
        Try
            Klik(f, "btn_F10")
        Finally
            Postavi("DBConnStr", Server & ";database=" & Db)
        End Try
        ' One real row left on the grid: the Caj line typed before the failed storno.
        Assert.Equal(1, Ctl(Of DataGridView)(f, "DG").Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        ' so does the F11 void (DICX) when the database refuses its line
        X("CREATE TRIGGER odbij BEFORE INSERT ON mat_stavki_out_kasa FOR EACH ROW SIGNAL SQLSTATE '45000'")
        Postavi("Prg_llojProgrami", "DICX")
        Try
            Klik(f, "btn_F11")
        Finally
            X("DROP TRIGGER odbij")
            Postavi("Prg_llojProgrami", "ALL")
        End Try
        ' The same line is still on the grid after the refused void.
        Assert.Equal(1, Ctl(Of DataGridView)(f, "DG").Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
    End Sub

    <Fact>
    Public Sub A_line_removed_from_the_receipt_is_logged_and_stays_when_the_log_cannot_be_written()
        Logo_I_Art(Path.Combine(Path.GetTempPath(), Db))
        ' mat_kasadel is made by the schema upgrade at start (Mod_Ndrime_Ne_Baze), as there.
        X("CREATE TABLE `mat_kasadel` (`KasaArtDel_ID` int(11) NOT NULL AUTO_INCREMENT,`KasaArtDel_OE` varchar(12) DEFAULT '',`KasaArtDel_User` int(11) DEFAULT '0',`KasaArtDel_Kasa` int(11) DEFAULT '0',`KasaArtDel_BrDok` int(11) DEFAULT '0',`KasaArtDel_Datum` datetime DEFAULT NULL,`KasaArtDel_Rbr` int(11) DEFAULT '0',`KasaArtDel_Sifra` varchar(12) DEFAULT '',`KasaArtDel_Kolicina` double DEFAULT '0',`KasaArtDel_Cena` double DEFAULT '0',PRIMARY KEY (`KasaArtDel_ID`)) ENGINE=InnoDB DEFAULT CHARSET=utf8")
        Dim f = Otvori(Of Global.Jalvelix.Pos_Shitje)()
        Vnesi(f, 1, "000011")
        Vnesi(f, 1, "000020")
        Dim dg = Ctl(Of DataGridView)(f, "DG")
        ' The private DG_KeyDown handler is called with Delete on the first row, as the grid would
        ' call it.
        Dim brisi = Sub()
                        dg.CurrentCell = dg.Item(1, 0)
                        f.GetType.GetMethod("DG_KeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {dg, New KeyEventArgs(Keys.Delete)})
                        Application.DoEvents()
                    End Sub
        ' With the database unreachable the removal cannot be logged.
        Postavi("DBConnStr", Server.Replace("Port=3306", "Port=1") & ";database=" & Db)
        Poraki.Clear()
        Try
            brisi()
        Finally
            Postavi("DBConnStr", Server & ";database=" & Db)
        End Try
        Assert.Single(Poraki)
        ' Both lines stay on the receipt, and one message is shown.
        Assert.Equal(2, dg.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        brisi()
        ' With the database back the removal goes through.
        Assert.Equal(1, dg.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        ' The removed Kafe line is logged.
        Assert.Equal("000011", CStr(Q("SELECT KasaArtDel_Sifra FROM mat_kasadel")))
    End Sub

    <Fact>
    Public Sub A_storno_on_the_fp700_printer_sends_quantity_and_price_with_a_decimal_point_under_the_macedonian_settings()
        Logo_I_Art(Path.Combine(Path.GetTempPath(), Db))
        ' Printer type 7.
        Postavi("Fiskalna_tip", 7)
        Dim log = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "fiscal.log")
        File.Delete(log)
        Dim kultura = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("mk-MK")
        Try
            Dim f = Otvori(Of Global.Jalvelix.Pos_Shitje)()
            Vnesi(f, 1, "000011")
            Vnesi(f, 3, "2")
            Odgovori("POS_Storno_Zgjidh") = Sub(d) Klik(d, "b_Kesh")
            Klik(f, "btn_F10")
            ' Under the comma culture, quantity and price are sent with points, three and two
            ' decimals.
            Assert.Contains("data=D^00000011*2.000#50.00", File.ReadAllText(log))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = kultura
        End Try
    End Sub

    <Fact>
    Public Sub A_discounted_line_goes_to_the_fp700_printer_with_its_discount_on_sale_card_payment_and_storno()
        Logo_I_Art(Path.Combine(Path.GetTempPath(), Db))
        Postavi("Fiskalna_tip", 7) : Postavi("Prg_Fiscal_limit", "50000")
        Dim log = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "fiscal.log")
        File.Delete(log)
        Dim f = Otvori(Of Global.Jalvelix.Pos_Shitje)()
        Vnesi(f, 1, "000020")
        Vnesi(f, 14, "10")
        Klik(f, "btn_F5")
        ' The sale line carries its 10 % discount after the price.
        Assert.Contains("data=D00000020*1.000#40.00,-10", File.ReadAllText(log))
        File.Delete(log)
        Vnesi(f, 1, "000020")
        ' The 10 % discount on the whole receipt, with the whole 36 by card.
        Ctl(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(f, "t_rabat_komplet").Value = 10
        Application.DoEvents()
        Odgovori("POS_CC_Par") = Sub(d)
                                     Ctl(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(d, "t_cc").Value = 36
                                     Klik(d, "btn_prodolzi")
                                 End Sub
        Klik(f, "btn_F8")
        ' Caj at 40 with 10% off: the receipt line carries the discount that the saved line has.
        Assert.Contains("data=D00000020*1.000#40.00,-10", File.ReadAllText(log))
        Vnesi(f, 1, "000020")
        Vnesi(f, 14, "10")
        Odgovori("POS_Storno_Zgjidh") = Sub(d) Klik(d, "b_Kesh")
        Klik(f, "btn_F10")
        ' The storno line carries its line discount the same way.
        Assert.Contains("data=D^00000020*1.000#40.00,-10", File.ReadAllText(log))
    End Sub

    <Fact>
    Public Sub Pos_sale_by_name_takes_the_only_match_or_the_article_picked_in_the_browser()
        Logo_I_Art(Path.Combine(Path.GetTempPath(), Db))
        ' A third article, Sok, which has no "a" in its name.
        X("INSERT INTO art (Art_ID,Art_NrIntern,Art_Emri,Art_Njesia,Art_Cmimi_Pakic,Art_Cmimi_Pakic_DDV,Art_Tatim_ID,Art_Grup_ID) VALUES ('5310000000037','000037','Sok','kom',50.85,60,1,1)")
        Dim ponudeni As String() = Nothing
        Dim dijalog As Form = Nothing
        Odgovori("Mat_VlezniFakturi_Art_Browse") = Sub(d)
                                                       dijalog = d
                                                       Dim dg = Ctl(Of DataGridView)(d, "DG")
                                                       ' The browser's names are sorted, so the grid's
                                                       ' order does not matter.
                                                       ponudeni = dg.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(2).Value)).OrderBy(Function(n) n).ToArray()
                                                       Dim kafe = dg.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(r) CStr(r.Cells(1).Value) = "000011")
                                                       ' Without a Kafe row the browser is closed without a
                                                       ' pick.
                                                       If kafe Is Nothing Then d.Close() : Return
                                                       dg.CurrentCell = kafe.Cells(1)
                                                       ' Enter on the Kafe row, through the browser's
                                                       ' private KeyDown handler, picks it.
                                                       d.GetType.GetMethod("DG_KeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(d, New Object() {dg, New KeyEventArgs(Keys.Enter)})
                                                   End Sub
        Dim f = Otvori(Of Global.Jalvelix.Pos_Shitje)()
        ' "ca" matches only Caj, which is taken without the browser.
        Vnesi(f, 1, "ca")
        ' "a" matches Caj and Kafe, so the browser opens and Kafe is picked.
        Vnesi(f, 1, "a")
        dijalog.Dispose()
        Assert.Equal({"Caj", "Kafe"}, ponudeni)
        Assert.Equal({"Caj", "Kafe"}, Ctl(Of DataGridView)(f, "DG").Rows.Cast(Of DataGridViewRow).Where(Function(r) r.Cells(2).Value IsNot Nothing).Select(Function(r) CStr(r.Cells(2).Value)).ToArray())
        ' 40 + 50 = 90.
        Assert.Equal(90.0, CDbl(Ctl(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(f, "t_gjithsejt").Value))
    End Sub

    <Fact>
    Public Sub A_sale_becomes_a_delivery_note_or_an_invoice_for_the_chosen_customer_with_its_lines()
        Logo_I_Art(Path.Combine(Path.GetTempPath(), Db))
        ' Prg_Fin_Subanalitika 0 before the delivery note.
        Postavi("Prg_Fin_Subanalitika", 0)
        X("INSERT INTO klient (Klient_ID, Klient_Emri, Klient_Konto, Klient_Konto_Sub, Klient_KD, Klient_Vendi) VALUES (7, 'Kupuvac', '120007', '120007', 'K', 'Skopje')")
        ' The tables the delivery note reads (klient_sub, kurs) are made by the schema upgrade of the first login, as there.
        Jalvelix.GetType("Jalvelix.Mod_Ndrime_Ne_Baze").GetMethod("Ndro_Databazat", BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).Invoke(Nothing, Nothing)
        Dim f = Otvori(Of Global.Jalvelix.Pos_Shitje)()
        Vnesi(f, 1, "000020")
        Vnesi(f, 1, "000011")
        Vnesi(f, 3, "2")
        Dim linii As String() = Nothing
        Dim dijalozi As New List(Of Form)
        ' BeginInvoke lets this tick return before the choice dialog's button is clicked.
        Odgovori("MatEX_POS_Select_PrintFisk") = Sub(d) d.BeginInvoke(Sub() Klik(d, "B_Ispratnica"))
        Odgovori("MatEX_Prodazba_Ispratnica_Par") = Sub(d)
                                                        dijalozi.Add(d)
                                                        ' first without a customer: the code's check keeps the form open
                                                        d.BeginInvoke(Sub()
                                                                          Klik(d, "btn_prodolzi")
                                                                          ' After the click without a customer, the customer
                                                                          ' is chosen and the dialog goes on.
                                                                          Ctl(Of Infragistics.Win.UltraWinGrid.UltraCombo)(d, "cmb_Kupuvac").Value = "120007"
                                                                          Klik(d, "btn_prodolzi")
                                                                      End Sub)
                                                    End Sub
        ' The document's form: its lines (code*quantity) are read, then it is saved.
        Dim snimi = Sub(d As Form)
                        dijalozi.Add(d)
                        Dim dg = Ctl(Of DataGridView)(d, "DG")
                        ' Each line of the document form is read as code*quantity from columns 1
                        ' and 4, skipping the new row and empty lines.
                        linii = dg.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow AndAlso r.Cells(1).Value IsNot Nothing).Select(Function(r) r.Cells(1).Value.ToString & "*" & r.Cells(4).Value.ToString).ToArray()
                        d.BeginInvoke(Sub() Klik(d, "Btn_Snimi"))
                    End Sub
        Odgovori("MatEX_Prodazba_Ispratnica_Stavki") = snimi
        Poraki.Clear()
        Klik(f, "btn_F1")
        For Each d In dijalozi
            d.Dispose()
        Next
        ' One message: the refusal of the first click without a customer.
        Assert.Equal({"Проверетеги податоците / Kontrollonı të dhënat / Bilgileri kontrol edin "}, Poraki.ToArray())
        Assert.Equal({"000020*1", "000011*2"}, linii)
        Assert.Equal("1:000020*1,2:000011*2", CStr(Q("SELECT GROUP_CONCAT(Mat_Isprat_Out_Rbr, ':', Mat_Isprat_Out_Sifra, '*', Mat_Isprat_Out_Kolicina ORDER BY Mat_Isprat_Out_Rbr) FROM mat_stavki_isprat_out WHERE Mat_Isprat_Out_TipDok='663660' AND Mat_Isprat_Out_Kupuvac='120007'")))
        ' 1 x 40 + 2 x 50 = 140.
        Assert.Equal(140.0, CDbl(Q("SELECT SUM(Mat_Isprat_Out_ProdIznosSoDDV) FROM mat_stavki_isprat_out")))
        ' After the delivery note the sale grid has no line with a code.
        Assert.Equal(0, Ctl(Of DataGridView)(f, "DG").Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow AndAlso r.Cells(1).Value IsNot Nothing))

        ' The next sale becomes an invoice (F1, Фактура) for the same customer, saved in mat_stavki_out.
        Vnesi(f, 1, "000011")
        Vnesi(f, 1, "000020")
        Vnesi(f, 3, "3")
        ' linii is reset so values left from the first document cannot satisfy the check.
        linii = Nothing
        Odgovori("MatEX_POS_Select_PrintFisk") = Sub(d) d.BeginInvoke(Sub() Klik(d, "b_Faktura"))
        Odgovori("MatEX_Prodazba_Izlezna_Faktura_Par") = Sub(d)
                                                             dijalozi.Add(d)
                                                             Ctl(Of Infragistics.Win.UltraWinGrid.UltraCombo)(d, "cmb_Kupuvac").Value = "120007"
                                                             d.BeginInvoke(Sub() Klik(d, "btn_prodolzi"))
                                                         End Sub
        Odgovori("MatEX_Prodazba_Izlezni_Fakturi_Stavki") = snimi
        Klik(f, "btn_F1")
        For Each d In dijalozi
            d.Dispose()
        Next
        Assert.Equal({"000011*1", "000020*3"}, linii)
        Assert.Equal("1:000011*1,2:000020*3", CStr(Q("SELECT GROUP_CONCAT(Mat_Stavki_Out_Rbr, ':', Mat_Stavki_Out_Sifra, '*', Mat_Stavki_Out_Kolicina ORDER BY Mat_Stavki_Out_Rbr) FROM mat_stavki_out WHERE Mat_Stavki_Out_TipDok='663550' AND Mat_Stavki_Out_Kupuvac='120007'")))
        ' 1 x 50 + 3 x 40 = 170.
        Assert.Equal(170.0, CDbl(Q("SELECT SUM(Mat_Stavki_Out_IznosSoDDV) FROM mat_stavki_out WHERE Mat_Stavki_Out_TipDok='663550'")))
    End Sub

    <Fact>
    Public Sub Weight_from_the_scale_becomes_the_quantity_of_the_line()
        Logo_I_Art(Path.Combine(Path.GetTempPath(), Db))
        ' Prg_Kasa_F7 1 makes F7 on a quantity read the scale.
        Postavi("Prg_Kasa_F7", "1")
        ' totals kept to two decimals (the company's rounding)
        Postavi("Firma_RumbDec", "2")
        ' The scanner-scale stand-in weighs what scale-weight.txt beside the program says.
        Dim vaga = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "scale-weight.txt")
        ' The scale file holds 1.250, deleted in the Finally so no other test reads a weight.
        File.WriteAllText(vaga, "1.250")
        Try
            Dim f = Otvori(Of Global.Jalvelix.Pos_Shitje)()
            Vnesi(f, 1, "000011")
            Dim dg = Ctl(Of DataGridView)(f, "DG")
            dg.CurrentCell = dg.Item(3, 0)
            ' F7 on the quantity, as the grid's KeyDown handler receives it
            f.GetType.GetMethod("DG_KeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {dg, New KeyEventArgs(Keys.F7)})
            Application.DoEvents()
            ' The weight becomes the quantity: 1.25, making 1.25 x 50 = 62.5.
            Assert.Equal(1.25, CDbl(dg.Item(3, 0).Value))
            Assert.Equal(62.5, CDbl(Ctl(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(f, "t_gjithsejt").Value))
        Finally
            File.Delete(vaga)
        End Try
    End Sub

    <Fact>
    Public Sub Admin_and_licence_parameters_close_after_a_wrong_password()
        Odgovori("Par_Input_Pass") = Sub(d)
                                         Ctl(Of TextBox)(d, "txt_Pass").Text = "not-the-password"
                                         Klik(d, "btn_OK")
                                     End Sub
        Dim p = Otvori(Of Global.Jalvelix.Par_Program_Par)()
        ' The answer was used, so the password dialog did open.
        Assert.False(Odgovori.ContainsKey("Par_Input_Pass"))
        ' After the wrong password the form is disposed or hidden.
        Assert.True(p.IsDisposed OrElse Not p.Visible)
    End Sub

    ' Saving the program type RES (Krijo_Bazen_Porosia; the save itself is behind the admin password) makes the
    ' device table and keeps the devices already stored in it.
    <Fact>
    Public Sub Restaurant_program_type_makes_the_device_table_and_keeps_its_devices()
        ' The form is only constructed, not shown; its public method runs without it.
        Dim p As New Global.Jalvelix.Par_Program_Par
        p.Krijo_Bazen_Porosia()
        X("INSERT INTO restdevice (Device_ID) VALUES ('T1')")
        ' The second call runs after a device was stored.
        p.Krijo_Bazen_Porosia()
        ' The stored device is still there and no other row was added.
        Assert.Equal(1, CInt(Q("SELECT COUNT(*) FROM restdevice")))
    End Sub

    <Fact>
    Public Sub Client_settings_store_server_fiscal_port_and_mail_and_refuse_an_empty_password()
        Dim c = Otvori(Of Global.Jalvelix.Pomos_Par_Prog)()
        ' The form opens with the current database.
        Assert.Equal(Db, Ctl(Of Control)(c, "txt_Database").Text)
        Ctl(Of Control)(c, "txt_Password").Text = ""
        Poraki.Clear()
        Klik(c, "btn_ok")
        ' With an empty password the form shows one message and stays open.
        Assert.Single(Poraki)
        Assert.True(c.Visible)
        Ctl(Of Control)(c, "txt_Password").Text = "jalvelix"
        Ctl(Of Control)(c, "Email_Server").Text = "127.0.0.1"
        Ctl(Of Infragistics.Win.UltraWinEditors.UltraOptionSet)(c, "opt_Fiskalna").Value = 1
        Ctl(Of Infragistics.Win.UltraWinEditors.UltraComboEditor)(c, "cmb_port").Value = 4
        Klik(c, "btn_ok")
        Assert.Equal("127.0.0.1", CStr(Procitaj("Prg_SMTP_Server")))
        ' The option set's value 1 becomes the fiscal type, and the port combo's 4 becomes the COM
        ' port.
        Assert.Equal(1, CInt(Procitaj("Fiskalna_tip")))
        Assert.Equal(4, CInt(Procitaj("Fiskalna_ComPort")))
        Assert.Contains("database=" & Db, CStr(Procitaj("DBConnStr")))
    End Sub

    <Fact>
    Public Sub Receipt_layout_is_stored_and_read_back()
        Dim l = Otvori(Of Global.Jalvelix.Par_Llogaria_Forma)()
        Ctl(Of TextBox)(l, "t_titulli1").Text = "DEMO DOO"
        Ctl(Of TextBox)(l, "t_llogaria").Text = "Smetka br."
        Ctl(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(l, "t_lloggjat").Value = 42
        ' Button2 then UltraButton1, the order in which the form stores its layout.
        Klik(l, "Button2")
        Klik(l, "UltraButton1")
        Assert.Equal("DEMO DOO", CStr(Procitaj("llog_titulli1")))
        Assert.Equal(42, CInt(Procitaj("llog_gjatsia")))
        ' A second instance reads the stored layout back.
        Dim l2 = Otvori(Of Global.Jalvelix.Par_Llogaria_Forma)()
        Assert.Equal("Smetka br.", Ctl(Of TextBox)(l2, "t_llogaria").Text)
    End Sub

    <Fact>
    Public Sub Receipt_layout_opens_without_its_logo_when_the_stored_logo_file_is_gone()
        ' The stored logo path is inside a folder that was never created.
        Postavi("Llog_PicBox", Path.Combine(Path.GetTempPath(), Db, "gone.png"))
        Dim l = Otvori(Of Global.Jalvelix.Par_Llogaria_Forma)()
        Assert.True(l.Visible)
        ' The form opens with no image in its picture box.
        Assert.Null(Ctl(Of PictureBox)(l, "Pic_Box").Image)
    End Sub

    <Fact>
    Public Sub Main_window_buttons_open_the_pos_and_administration_windows()
        Dim otvoreni As New List(Of String)
        ' Each name gets an answer that records it and closes the form.
        For Each ime In {"MatEX_Prod_ZatDnevProm", "Par_Korisnici_Browse", "Par_Beckup", "Pomos_Avtor", "Rest_Kat_IntMagacin"}
            Dim n = ime
            Odgovori(n) = Sub(d)
                              otvoreni.Add(n)
                              d.Close()
                          End Sub
        Next
        Dim glaven As New Global.Jalvelix.Jalvelix_New_Start
        ' The five private click handlers, each of which must open its window.
        For Each h In {"RadButtonElement41_Click", "RadButtonElement82_Click", "RadButtonElement85_Click", "RadButtonElement92_Click", "RadButtonElement9_Click"}
            glaven.GetType.GetMethod(h, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(glaven, New Object() {glaven, EventArgs.Empty})
        Next
        ' The windows opened in the order of the handlers.
        Assert.Equal({"MatEX_Prod_ZatDnevProm", "Par_Korisnici_Browse", "Par_Beckup", "Pomos_Avtor", "Rest_Kat_IntMagacin"}, otvoreni.ToArray())
    End Sub

    <Fact>
    Public Sub Old_data_import_copies_the_previous_years_articles_and_keeps_those_already_there()
        ' stara is 2018_pos plus this test's hex, a previous year for this test only.
        Dim stara = "2018_" & Db.Substring(5)
        X("INSERT INTO art (Art_ID,Art_NrIntern,Art_Emri) VALUES ('1','000011','Kafe')")
        X("CREATE DATABASE `" & stara & "` CHARACTER SET utf8")
        Try
            ' X uses the test database's connection, so the other database's tables are reached by
            ' their full names; LIKE copies art's structure.
            X("CREATE TABLE `" & stara & "`.art LIKE art")
            ' Article 1 under another name and article 2 only in the old year.
            X("INSERT INTO `" & stara & "`.art (Art_ID,Art_NrIntern,Art_Emri) VALUES ('1','000011','Stara kafe'),('2','000020','Caj')")
            ' The program leaves its dialogs undisposed: Mono's finalizer of a dialog whose owner is gone
            ' kills the test process, so the test disposes it.
            Dim dijalog As Form = Nothing
            Odgovori("Par_Import_Old") = Sub(d)
                                             dijalog = d
                                             Dim l = Ctl(Of CheckedListBox)(d, "lst_Tabeli")
                                             For i = 0 To l.Items.Count - 1
                                                 ' Only art is ticked.
                                                 l.SetItemChecked(i, l.Items(i).ToString = "art")
                                             Next
                                             ' Clicked after the tick, so the next tick can answer the report's message box.
                                             d.BeginInvoke(Sub()
                                                               Klik(d, "btn_Uvezi")
                                                               d.Close()
                                                           End Sub)
                                         End Sub
            Dim glaven As New Global.Jalvelix.Jalvelix_New_Start
            glaven.GetType.GetMethod("RadButtonElement86_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(glaven, New Object() {glaven, EventArgs.Empty})
            dijalog.Dispose()
            ' Article 1 keeps its current name.
            Assert.Equal("Kafe", CStr(Q("SELECT Art_Emri FROM art WHERE Art_ID='1'")))
            ' Article 2 is copied.
            Assert.Equal("Caj", CStr(Q("SELECT Art_Emri FROM art WHERE Art_ID='2'")))
            ' One message: the import's report.
            Assert.Single(Poraki)
        Finally
            ' The old year's database is dropped even when an assertion failed.
            X("DROP DATABASE IF EXISTS `" & stara & "`")
        End Try
    End Sub

    ' A memo is kept where the main window's list reads it: in the system database, shared by the editions, and for
    ' RES in the company database (the upgrade makes its prg_memo there, as for DIC and DICX).
    <Fact>
    Public Sub A_memo_added_on_the_main_window_is_kept_where_its_list_reads_it_and_removed_again()
        ' The memo text holds Db, so it is unique across runs in the shared system database.
        Dim memo = "Memo " & Db
        ' The company database gets its own prg_memo, copied from the system one.
        X("CREATE TABLE prg_memo LIKE jalvelix_system.prg_memo")
        ' A pass for ALL, which keeps memos in the system database, and one for RES, which keeps
        ' them in the company database.
        For Each pass In {({"ALL", "jalvelix_system"}), ({"RES", Db})}
            Dim baza = pass(1)
            Dim upit = Function(sql As String)
                           Using c As New MySqlConnection(Server & ";database=" & baza)
                               c.Open()
                               Dim cmd As New MySqlCommand(sql, c)
                               ' The memo is passed as the @m parameter, not spliced into the SQL.
                               cmd.Parameters.AddWithValue("@m", memo)
                               Return cmd.ExecuteScalar()
                           End Using
                       End Function
            Postavi("Prg_llojProgrami", pass(0))
            Dim dijalog As Form = Nothing
            Odgovori("Par_Input_Custom") = Sub(d)
                                               dijalog = d
                                               Ctl(Of TextBox)(d, "txt_Pass").Text = memo
                                               Klik(d, "btn_OK")
                                           End Sub
            Dim glaven As New Global.Jalvelix.Jalvelix_New_Start
            Dim t = glaven.GetType
            ' The plus button's private handler, answered with the memo text.
            t.GetMethod("MemoPlus_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(glaven, New Object() {glaven, EventArgs.Empty})
            dijalog.Dispose()
            ' The memo is found by its text in the pass's database.
            Dim id = CInt(upit("SELECT memo_ID FROM prg_memo WHERE memo_memo = @m"))
            ' _RLV2 is the main window's memo list, read through its private field.
            Dim lista = CType(t.GetField("_RLV2", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(glaven), Telerik.WinControls.UI.RadListView)
            ' The list's first item key is the new memo's id.
            Assert.Equal(id.ToString, lista.Items(0).Key)
            ' The memo the user clicked (RLV2_MouseClick keeps its key) is the one the minus button removes.
            t.GetField("_RLVIndex", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(glaven, id)
            t.GetMethod("MemoMinus_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(glaven, New Object() {glaven, EventArgs.Empty})
            ' The minus button removes the memo, so the system database is left as it was.
            Assert.Equal(0L, CLng(upit("SELECT COUNT(*) FROM prg_memo WHERE memo_memo = @m")))
        Next
    End Sub

    <Fact>
    Public Sub Program_update_starts_DownUpdate_beside_the_program_and_closes_the_main_window()
        ' DownUpdate.exe beside the program is here the stand-in that notes its start in jalvelix-started.txt.
        Dim folder = Path.Combine(Path.GetTempPath(), Db)
        Directory.CreateDirectory(folder)
        ' The test's own executable is copied in under the name DownUpdate.exe.
        File.Copy(Path.Combine(Path.GetDirectoryName(GetType(PosTests).Assembly.Location), "JalvelixStandIn.exe"), Path.Combine(folder, "DownUpdate.exe"))
        Globalna("AppStartup", folder)
        Dim glaven As New Global.Jalvelix.Jalvelix_New_Start
        Dim zatvoren = False
        ' FormClosed is raised only for a window that was shown, hence the Show.
        AddHandler glaven.FormClosed, Sub() zatvoren = True
        glaven.Show()
        glaven.GetType.GetMethod("RadButtonElement84_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(glaven, New Object() {glaven, EventArgs.Empty})
        Dim znak = Path.Combine(folder, "jalvelix-started.txt")
        Dim kraj = Now.AddSeconds(20)
        ' The process starts on its own, so its marker file is waited for up to 20 seconds,
        ' checked every 100 ms.
        While Not File.Exists(znak) AndAlso Now < kraj
            Threading.Thread.Sleep(100)
        End While
        Assert.True(File.Exists(znak))
        ' The main window closed after starting the update.
        Assert.True(zatvoren)
    End Sub

    <Fact>
    Public Sub Help_on_legal_regulations_lists_the_documents_kept_beside_the_program()
        Dim folder = Path.Combine(Path.GetTempPath(), Db)
        Directory.CreateDirectory(Path.Combine(folder, "Pravna_Regulativa"))
        ' A file with only a PDF header.
        File.WriteAllText(Path.Combine(folder, "Pravna_Regulativa", "Zakon za DDV.pdf"), "%PDF-1.4")
        Globalna("AppStartup", folder)
        Dim dokumenti As String() = Nothing
        Dim dijalog As Form = Nothing
        Odgovori("Pomos_Pravna_Regulativa") = Sub(d)
                                                  dijalog = d
                                                  dokumenti = Ctl(Of ListBox)(d, "lst_Dokumenti").Items.Cast(Of Object).Select(Function(o) o.ToString).ToArray()
                                                  d.Close()
                                              End Sub
        Dim glaven As New Global.Jalvelix.Jalvelix_New_Start
        glaven.GetType.GetMethod("RadButtonElement93_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(glaven, New Object() {glaven, EventArgs.Empty})
        dijalog.Dispose()
        ' The list shows just the file's name.
        Assert.Equal({"Zakon za DDV.pdf"}, dokumenti)
    End Sub

    <Fact>
    Public Sub Old_payroll_import_copies_the_employees_of_one_payroll_company_to_another()
        Dim sistem = Function(sql As String)
                         Using c As New MySqlConnection(Server & ";database=jalvelix_system")
                             c.Open()
                             Dim cmd As New MySqlCommand(sql, c)
                             ' Db is passed as @db, used both as the company name and as the
                             ' employee's id.
                             cmd.Parameters.AddWithValue("@db", Db)
                             Return cmd.ExecuteScalar()
                         End Using
                     End Function
        ' The insert and LAST_INSERT_ID run in one command on one connection, so it returns this
        ' insert's id.
        Dim od = CInt(sistem("INSERT INTO plt_firma (Firma_Emri) VALUES (@db); SELECT LAST_INSERT_ID()"))
        Dim vo = CInt(sistem("INSERT INTO plt_firma (Firma_Emri) VALUES (@db); SELECT LAST_INSERT_ID()"))
        Try
            ' One employee in the source company.
            sistem("INSERT INTO plt_vraboteni (Vrb_Firma, Vrb_EMBG) VALUES (" & od & ", @db)")
            Dim dijalog As Form = Nothing
            Odgovori("Par_Import_Old_Plata") = Sub(d)
                                                   dijalog = d
                                                   Ctl(Of Infragistics.Win.UltraWinGrid.UltraCombo)(d, "cmb_Od").Value = od
                                                   Ctl(Of Infragistics.Win.UltraWinGrid.UltraCombo)(d, "cmb_Vo").Value = vo
                                                   d.BeginInvoke(Sub()
                                                                     Klik(d, "btn_Uvezi")
                                                                     d.Close()
                                                                 End Sub)
                                               End Sub
            Dim glaven As New Global.Jalvelix.Jalvelix_New_Start
            glaven.GetType.GetMethod("RadButtonElement135_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(glaven, New Object() {glaven, EventArgs.Empty})
            dijalog.Dispose()
            ' The employee is copied to the target company.
            Assert.Equal(1L, CLng(sistem("SELECT COUNT(*) FROM plt_vraboteni WHERE Vrb_Firma = " & vo & " AND Vrb_EMBG = @db")))
            ' One message: the import's report.
            Assert.Single(Poraki)
        Finally
            ' The employees and both companies are removed by Db in the system database, which
            ' Dispose does not drop.
            sistem("DELETE FROM plt_vraboteni WHERE Vrb_EMBG = @db")
            sistem("DELETE FROM plt_firma WHERE Firma_Emri = @db")
        End Try
    End Sub
End Class
