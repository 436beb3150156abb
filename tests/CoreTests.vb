Imports System.Threading
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient
Imports Xunit

' The start and the main window's own jobs, through the program's classes as
' its start joins them: the splash screen tests the server, the main window logs in through
' Jalvelix_Start_Login, the ribbon's buttons open their windows. Against the MariaDB of
' Jalvelix/db (the program's default settings point at it).
Public Class CoreTests

    Private Shared ReadOnly Db As String = "server=127.0.0.1;Port=3306;User Id=appuser;password=jalvelix;database=2019_demo_web;SslMode=none"

    Private Shared Sub Sql(text As String, ParamArray values As Object())
        Using con As New MySqlConnection(Db)
            con.Open()
            Dim cmd As New MySqlCommand(text, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function Scalar(text As String, ParamArray values As Object()) As Object
        Using con As New MySqlConnection(Db)
            con.Open()
            Dim cmd As New MySqlCommand(text, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>A user made for the test, with a password no other row holds; removed by Dispose.</summary>
    Private Class TryUser
        Implements IDisposable
        Public ReadOnly Pass As String = CStr(100000 + New Random().Next(800000))
        Public Sub New(name As String, surname As String, level As Integer)
            Sql("INSERT INTO prg_user (User_Emri, User_Mbiemri, User_Level, User_Pass, User_Edit, User_OE) VALUES (@p0, @p1, @p2, @p3, 0, '')", name, surname, level, Pass)
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            Sql("DELETE FROM prg_user WHERE User_Pass = @p0", Pass)
        End Sub
    End Class

    ''' <summary>Runs the windows on a thread of their own; the answers close the dialogs the code opens.</summary>
    Private Shared Sub OnUi(body As Action)
        Dim failure As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    body()
                                Catch ex As Exception
                                    failure = ex
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        Assert.True(t.Join(120000), "the windows answered within two minutes")
        If failure IsNot Nothing Then Throw New Exception("on the window thread: " & failure.Message, failure)
    End Sub

    ''' <summary>Answers each login dialog with the next password; message boxes are noted and closed.</summary>
    Private Class Answers
        Public ReadOnly Passwords As New Queue(Of String)
        Public ReadOnly Messages As New List(Of String)
        Private ReadOnly _timer As New System.Windows.Forms.Timer With {.Interval = 200}
        Private ReadOnly _answered As New HashSet(Of Form)
        Public Sub New(ParamArray passwords As String())
            For Each p In passwords
                Me.Passwords.Enqueue(p)
            Next
            AddHandler _timer.Tick, AddressOf Tick
            _timer.Start()
        End Sub
        Private Sub Tick(sender As Object, e As EventArgs)
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                If _answered.Contains(f) OrElse Not f.Visible Then Continue For
                If TypeOf f Is Jalvelix.Jalvelix_Start_Login AndAlso Passwords.Count > 0 Then
                    _answered.Add(f)
                    Dim login = DirectCast(f, Jalvelix.Jalvelix_Start_Login)
                    login.t_Pass.Text = Passwords.Dequeue()
                    login.b_login.PerformClick()
                    ' a wrong password leaves the dialog open: the next password is typed again
                    If Not login.IsDisposed AndAlso login.Visible Then _answered.Remove(f)
                ElseIf TypeOf f Is Jalvelix.Jalvelix_Start_Login Then
                    ' no password left: the login is refused and the dialog closed, so the test ends
                    _answered.Add(f)
                    Messages.Add("login refused")
                    f.Close()
                ElseIf f.GetType().FullName.Contains("MessageBox") Then
                    _answered.Add(f)
                    Dim textField = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    Messages.Add(If(textField Is Nothing, f.Text, CStr(textField.GetValue(f))))
                    f.Close()
                End If
            Next
        End Sub
        Public Sub [Stop]()
            _timer.Stop()
        End Sub
    End Class

    Private Shared Function OpenMainWindow(answers As Answers) As Jalvelix.Jalvelix_New_Start
        Jalvelix.My.Settings.Reset()
        Using splash As New Jalvelix.Jalvelix_SplashScreen()
        End Using
        Assert.True(Jalvelix.Variables._Server_OK, "the splash screen finds the server")
        Dim w As New Jalvelix.Jalvelix_New_Start()
        w.Show()
        Application.DoEvents()
        Return w
    End Function

    ' Login: a wrong password empties the field and leaves the dialog open; the right one shows the
    ' main window with the edition's tabs (DICX) and the user's name.
    <Fact>
    Public Sub LoginShowsTheEditionsTabsAndTheUsersName()
        Using u As New TryUser("Ana", "Proba", 9)
            OnUi(Sub()
                     Dim login As New Jalvelix.Jalvelix_Start_Login()
                     login.Show()
                     login.t_Pass.Text = "x" & u.Pass
                     login.b_login.PerformClick()
                     Assert.Equal("", login.t_Pass.Text)
                     Assert.NotEqual(DialogResult.Yes, login.DialogResult)
                     login.Close()

                     Dim answers As New Answers(u.Pass)
                     Dim w = OpenMainWindow(answers)
                     answers.Stop()
                     Assert.Equal("Ana Proba", w.UltraStatusBar1.Panels(5).Text)
                     Dim visible = {w.RibbonTab2, w.RibbonTab3, w.RibbonTab4, w.RibbonTab5, w.RibbonTab6, w.RibbonTab7, w.RibbonTab8, w.RibbonTab10, w.RibbonTab11}.
                                   Where(Function(t) t.Visibility = Telerik.WinControls.ElementVisibility.Visible).Select(Function(t) t.Name).ToArray()
                     Assert.Equal({"RibbonTab2", "RibbonTab6", "RibbonTab7", "RibbonTab8", "RibbonTab11"}, visible)
                     Assert.True(w.LBMat.Visible)
                     w.Close()
                 End Sub)
        End Using
    End Sub

    ' Login with the database out of reach: the user is told, and the PIN stays for another try.
    <Fact>
    Public Sub LoginTellsWhenTheDatabaseCannotBeReached()
        OnUi(Sub()
                 Jalvelix.My.Settings.Reset()
                 Jalvelix.My.Settings.DBConnStr = "server=127.0.0.1;Port=1;User Id=appuser;password=jalvelix;database=2019_demo_web;SslMode=none"
                 Dim answers As New Answers()
                 Dim login As New Jalvelix.Jalvelix_Start_Login()
                 login.t_Pass.Text = "4321"
                 login.logini()
                 answers.Stop()
                 Jalvelix.My.Settings.Reset()
                 Assert.Equal(1, answers.Messages.Count)
                 Assert.Equal("4321", login.t_Pass.Text)
                 Assert.NotEqual(DialogResult.Yes, login.DialogResult)
                 login.Dispose()
             End Sub)
    End Sub

    ' Switching user (RB89): the ribbon falls back to the login tab, the new user's login brings the
    ' edition back and the status bar names the new user (RB88 logs in again the same way).
    <Fact>
    Public Sub SwitchingUserNamesTheNewUser()
        Using first As New TryUser("Prv", "Korisnik", 9), second As New TryUser("Vtor", "Korisnik", 9)
            OnUi(Sub()
                     Dim answers As New Answers(first.Pass)
                     Dim w = OpenMainWindow(answers)
                     answers.Passwords.Enqueue(second.Pass)
                     w.RadButtonElement89.PerformClick()
                     answers.Stop()
                     Assert.Equal("Vtor Korisnik", Jalvelix.My.Settings.App_User_login)
                     Assert.Equal(Telerik.WinControls.ElementVisibility.Visible, w.RibbonTab2.Visibility)
                     answers.Passwords.Enqueue(first.Pass)
                     Dim again As New Answers(first.Pass)
                     w.RadButtonElement88.PerformClick()
                     again.Stop()
                     Assert.Equal("Prv Korisnik", w.UltraStatusBar1.Panels(5).Text)
                     w.Close()
                 End Sub)
        End Using
    End Sub

    ' Company data (RB79): Firma shows firma row 1 and its save writes the row back.
    <Fact>
    Public Sub CompanyDataReadsAndSavesFirmaRowOne()
        Dim oldName = CStr(Scalar("SELECT Firma_Emri FROM firma WHERE Firma_ID = 1"))
        Dim before As New DataTable
        Using con As New MySqlConnection(Db)
            Call New MySqlDataAdapter("SELECT * FROM firma WHERE Firma_ID = 1", con).Fill(before)
        End Using
        Try
            OnUi(Sub()
                     Jalvelix.My.Settings.Reset()
                     Dim answers As New Answers()
                     Dim f As New Jalvelix.Firma()
                     f.Show()
                     Application.DoEvents()
                     If answers.Messages.Count > 0 Then Throw New Exception(answers.Messages(0))
                     Assert.Equal(oldName, f.txt_emri.Text)
                     ' the decision image's save with no image loaded does nothing
                     f.UltraTabControl1.Tabs(1).Selected = True
                     Application.DoEvents()
                     f.pic_Box_Odluka.Image = Nothing
                     f.btn_Snimi_odluka.PerformClick()
                     f.txt_emri.Text = "Proba Firma"
                     f.Button1.PerformClick()
                     answers.Stop()
                     Assert.Equal("", String.Join(" | ", answers.Messages))
                     f.Close()
                 End Sub)
            Assert.Equal("Proba Firma", CStr(Scalar("SELECT Firma_Emri FROM firma WHERE Firma_ID = 1")))
        Finally
            ' the row as it was (the save writes every column of the form)
            Dim cols = before.Columns.Cast(Of DataColumn)().ToList()
            Sql("UPDATE firma SET " & String.Join(", ", cols.Select(Function(c, i) "`" & c.ColumnName & "` = @p" & i)) & " WHERE Firma_ID = 1",
                cols.Select(Function(c) before.Rows(0)(c)).ToArray())
        End Try
    End Sub

    ' Company data: a register number left empty stops the save with a message before anything is
    ' written, and the window stays open.
    <Fact>
    Public Sub CompanyDataRefusesAnEmptyRegisterNumber()
        Dim oldName = CStr(Scalar("SELECT Firma_Emri FROM firma WHERE Firma_ID = 1"))
        Try
            OnUi(Sub()
                     Jalvelix.My.Settings.Reset()
                     Dim answers As New Answers()
                     Dim f As New Jalvelix.Firma()
                     f.Show()
                     Application.DoEvents()
                     answers.Messages.Clear()
                     f.txt_emri.Text = "Proba Firma"
                     f.txt_arkaNum.Text = ""
                     f.Button1.PerformClick()
                     answers.Stop()
                     Assert.Equal(1, answers.Messages.Count)
                     Assert.True(f.Visible)
                     f.Close()
                 End Sub)
            Assert.Equal(oldName, CStr(Scalar("SELECT Firma_Emri FROM firma WHERE Firma_ID = 1")))
        Finally
            Sql("UPDATE firma SET Firma_Emri = @p0 WHERE Firma_ID = 1", oldName)
        End Try
    End Sub

    ' Minimum-stock watch (UltraButton1): articles whose stock is under 110% of their minimum are
    ' listed, the others are not.
    <Fact>
    Public Sub MinimumStockWatchListsArticlesUnderTheirMinimum()
        Sql("DELETE FROM art WHERE Art_NrIntern IN ('T90001','T90002')")
        Sql("INSERT INTO art (Art_ID, Art_NrIntern, Art_Emri, Art_MinZaliha) VALUES ('T90001', 'T90001', 'Proba Pod', 5), ('T90002', 'T90002', 'Proba Nad', 0)")
        Try
            Using u As New TryUser("Mag", "Proba", 9)
                OnUi(Sub()
                         Dim answers As New Answers(u.Pass)
                         Dim w = OpenMainWindow(answers)
                         w.UltraTabControl1.Tabs(2).Selected = True
                         Application.DoEvents()
                         w.txt_filter.Text = "Proba"
                         answers.Messages.Clear()
                         w.UltraButton1.PerformClick()
                         answers.Stop()
                         If answers.Messages.Count > 0 Then Throw New Exception(String.Join(" | ", answers.Messages))
                         Dim listed = w.DG.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
                         Assert.Contains("T90001", listed)
                         Assert.DoesNotContain("T90002", listed)
                         w.Close()
                     End Sub)
            End Using
        Finally
            Sql("DELETE FROM art WHERE Art_NrIntern IN ('T90001','T90002')")
        End Try
    End Sub

    ' Lloj_Programi: each edition shows its own tabs.
    <Theory>
    <InlineData("KNIG", "RibbonTab2 RibbonTab3 RibbonTab4 RibbonTab6 RibbonTab7 RibbonTab8 RibbonTab11")>
    <InlineData("RES", "RibbonTab7 RibbonTab8 RibbonTab10 RibbonTab11")>
    <InlineData("PLTB", "RibbonTab3 RibbonTab5 RibbonTab7 RibbonTab8")>
    Public Sub EachEditionShowsItsTabs(edition As String, tabs As String)
        OnUi(Sub()
                 Jalvelix.My.Settings.Reset()
                 Jalvelix.My.Settings.Prg_llojProgrami = edition
                 Jalvelix.My.Settings.Prg_Nivo = 9
                 Dim w As New Jalvelix.Jalvelix_New_Start()
                 w.login_NoSuccess()
                 w.Lloj_Programi()
                 Dim visible = {w.RibbonTab2, w.RibbonTab3, w.RibbonTab4, w.RibbonTab5, w.RibbonTab6, w.RibbonTab7, w.RibbonTab8, w.RibbonTab10, w.RibbonTab11}.
                               Where(Function(t) t.Visibility = Telerik.WinControls.ElementVisibility.Visible).Select(Function(t) t.Name)
                 Assert.Equal(tabs, String.Join(" ", visible))
                 w.Dispose()
             End Sub)
    End Sub

    ' loj_Niveli: level 1 (sales clerk) loses the catalogue and parameter tabs and the purchase
    ' buttons but keeps the sales documents; level 14 (storekeeper) loses the list bars.
    <Fact>
    Public Sub LevelsLimitTheRibbon()
        OnUi(Sub()
                 Jalvelix.My.Settings.Reset()
                 Jalvelix.My.Settings.Prg_llojProgrami = "DICX"
                 Jalvelix.My.Settings.Prg_Nivo = 1
                 Dim w As New Jalvelix.Jalvelix_New_Start()
                 w.Lloj_Programi()
                 Assert.Equal(Telerik.WinControls.ElementVisibility.Hidden, w.RibbonTab7.Visibility)
                 Assert.Equal(Telerik.WinControls.ElementVisibility.Hidden, w.RibbonTab8.Visibility)
                 Assert.False(w.RadButtonElement20.Enabled)
                 Assert.True(w.RadButtonElement16.Enabled)
                 w.Dispose()

                 Jalvelix.My.Settings.Prg_Nivo = 14
                 Dim s As New Jalvelix.Jalvelix_New_Start()
                 s.Lloj_Programi()
                 Assert.False(s.LBMat.Enabled)
                 Assert.False(s.LBFin.Enabled)
                 Assert.Equal(Telerik.WinControls.ElementVisibility.Hidden, s.RibbonTab6.Visibility)
                 s.Dispose()
             End Sub)
    End Sub

    ' Remote support (RB91) when the tool is not installed at its path: a message, not an exception
    ' out of the button.
    <Fact>
    Public Sub RemoteSupportWithoutTheToolTellsTheUser()
        OnUi(Sub()
                 Jalvelix.My.Settings.Reset()
                 Dim answers As New Answers()
                 Dim w As New Jalvelix.Jalvelix_New_Start()
                 w.RadButtonElement91.PerformClick()
                 answers.Stop()
                 Assert.Equal(1, answers.Messages.Count)
                 w.Dispose()
             End Sub)
    End Sub

End Class
