' Runs DownUpdate's UpdateForm end to end against an UpdateServer.ProxyServer that serves a
' temporary folder, with http_proxy pointed at it so the form's downloads read that folder. Each
' test builds its own root under the temp path, holding a server tree and an app folder. It drives
' the form on a background thread bounded by a 60-second Join, then checks what landed in app. The
' shared constructor runs before any test and starts the pump thread the form threads rely on.
' Proxy settings are process-wide, so each test restores them in Finally.
Imports System.IO
Imports System.Net
Imports System.Threading
Imports Xunit

Public Class DownUpdateTests
    ' Mono's WinForms ends each BackgroundWorker through the first thread that made a window; a thread that
    ' outlives the tests takes that part, so that each test can run its window on a thread of its own.
    Shared Sub New()
        ' The pump thread sets ready only after it has built its synchronization context, so
        ' WaitOne returns once that thread exists and can take its role.
        Dim ready As New ManualResetEvent(False)
        Dim pump As New Thread(
            Sub()
                Dim context As New System.Windows.Forms.WindowsFormsSynchronizationContext()
                ready.Set()
                System.Windows.Forms.Application.Run()
            End Sub)
        ' Application.Run never returns on this thread, so IsBackground is what lets the test
        ' process exit.
        pump.IsBackground = True
        pump.Start()
        ready.WaitOne()
    End Sub

    ' Update: UpdateForm downloads the eight files of GetTable from the update server (the stand-in,
    ' reached through http_proxy as in DownUpdate/run.sh), puts each in its place and starts jalvelix.exe.
    <Fact>
    Public Sub UpdateDownloadsPlacesTheFilesAndStartsJalvelix()
        ' The GUID in N format gives every run its own root, so runs never share or inherit files.
        Dim root As String = Path.Combine(Path.GetTempPath(), "downupdate-" & Guid.NewGuid().ToString("N"))
        Dim served As String = Path.Combine(root, "server")
        Dim app As String = Path.Combine(root, "app")
        Directory.CreateDirectory(app)
        Dim standIn As String = Path.Combine(Path.GetDirectoryName(GetType(DownUpdateTests).Assembly.Location), "JalvelixStandIn.exe")
        ' file on the server -> where DownUpdate keeps it
        Dim places As New Dictionary(Of String, String) From {
            {"prg/DownUpdate.exe", "OnLineUpdate/DownUpdate.exe"},
            {"prg/Jalvelix.exe", "jalvelix.exe"},
            {"prg/mysql.exe", "OnLineUpdate/mysql.exe"},
            {"prg/newfirma.sql", "OnLineUpdate/newfirma.sql"},
            {"prg/sq/Jalvelix.resources.dll", "sq/Jalvelix.resources.dll"},
            {"prg/mk/Jalvelix.resources.dll", "mk/Jalvelix.resources.dll"},
            {"prg/mk-MK/Jalvelix.resources.dll", "mk-MK/Jalvelix.resources.dll"},
            {"prg/itextsharp.dll", "itextsharp.dll"}}
        ' n counts only the generated files, 1 to 7: n = 1 gives 10000 bytes of i Mod 251, and n =
        ' 2 gives 11000 bytes of (2i) Mod 251. Because sizes and contents differ, a file placed
        ' under the wrong name fails the byte comparison.
        Dim n As Integer = 0
        For Each name As String In places.Keys
            Dim file As String = Path.Combine(served, name)
            Directory.CreateDirectory(Path.GetDirectoryName(file))
            ' The served Jalvelix.exe is a copy of JalvelixStandIn.exe from the test output
            ' folder, so the program the update starts is one that actually runs.
            If name = "prg/Jalvelix.exe" Then
                IO.File.Copy(standIn, file)
            Else
                n += 1
                IO.File.WriteAllBytes(file, Enumerable.Range(0, 9000 + n * 1000).Select(Function(i) CByte((i * n) Mod 251)).ToArray())
            End If
        Next

        Dim server As New UpdateServer.ProxyServer(0, served)
        server.Start()
        Dim oldProxyVariable As String = Environment.GetEnvironmentVariable("http_proxy")
        Dim oldProxy As IWebProxy = WebRequest.DefaultWebProxy
        Try
            ' The port is read from server.Port after Start, so http_proxy names the port that
            ' ProxyServer(0, ...) ended on.
            Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & server.Port)
            WebRequest.DefaultWebProxy = WebRequest.GetSystemWebProxy() ' read http_proxy again, in case it was read before
            Dim failure As Exception = Nothing
            ' the window runs on its own thread, so that an error box that nobody closes fails the test instead of hanging it
            Dim ui As New Thread(
                Sub()
                    Try
                        Dim form As New DownUpdate.UpdateForm()
                        form.AppStartup = app
                        form.Show()
                        ' DoEvents lets the shown form handle its pending messages before the
                        ' click.
                        System.Windows.Forms.Application.DoEvents()
                        form.btnDownload.PerformClick()
                        ' The form must already be disposed when PerformClick returns, so the
                        ' update runs to its end within the click.
                        Assert.True(form.IsDisposed, "UpdateForm closes when the update is done")
                    Catch ex As Exception
                        ' An assertion failing on this thread would not fail the test by itself,
                        ' so the exception is kept and rethrown on the test thread after Join.
                        failure = ex
                    End Try
                End Sub)
            ui.IsBackground = True
            ui.Start()
            ' The timeout turns a hang into a failure; the background thread is abandoned, not
            ' stopped.
            Assert.True(ui.Join(TimeSpan.FromSeconds(60)), "the update did not end")
            If failure IsNot Nothing Then Throw New Exception("Update failed", failure)

            For Each kv As KeyValuePair(Of String, String) In places
                Dim placed As String = Path.Combine(app, kv.Value)
                Assert.True(IO.File.Exists(placed), kv.Value & " not placed")
                ' Every placed file must match its server source byte for byte, jalvelix.exe
                ' included.
                Assert.Equal(IO.File.ReadAllBytes(Path.Combine(served, kv.Key)), IO.File.ReadAllBytes(placed))
            Next
            ' None of these paths may remain in app once the update has finished.
            For Each temporary As String In {"OnLineUpdate/DownUpdate1.exe", "OnLineUpdate/mysql1.exe", "OnLineUpdate/newfirma1.sql", "dll/itextsharp.dll"}
                Assert.False(IO.File.Exists(Path.Combine(app, temporary)), temporary & " left behind")
            Next
            Dim marker As String = Path.Combine(app, "jalvelix-started.txt")
            Dim waited As Integer = 0
            ' Polls every 200 ms for up to 30000 ms (150 tries), since the marker can appear after
            ' the form has closed.
            While Not IO.File.Exists(marker) AndAlso waited < 30000
                Thread.Sleep(200)
                waited += 200
            End While
            Assert.True(IO.File.Exists(marker), "jalvelix.exe was not started")
        Finally
            ' Restoring in Finally happens even when an assertion fails, so later tests do not
            ' send requests through a stopped server.
            server.Stop()
            Environment.SetEnvironmentVariable("http_proxy", oldProxyVariable)
            WebRequest.DefaultWebProxy = oldProxy
        End Try
        ' An IOException while deleting the root is ignored, so cleanup cannot fail a test that
        ' passed.
        Try
            Directory.Delete(root, True)
        Catch ex As IOException
        End Try
    End Sub

    ' A file the server does not have stops the update after the error is told: nothing is put in its place
    ' and jalvelix.exe is not started (the boxes are closed as they come).
    <Fact>
    Public Sub UpdateStopsWhenAFileIsMissingOnTheServer()
        Dim root As String = Path.Combine(Path.GetTempPath(), "downupdate-" & Guid.NewGuid().ToString("N"))
        Dim served As String = Path.Combine(root, "server")
        Dim app As String = Path.Combine(root, "app")
        Directory.CreateDirectory(Path.Combine(served, "prg"))
        Directory.CreateDirectory(app)
        ' New Byte(999) has 1000 elements, so both served files are 1000 zero bytes.
        IO.File.WriteAllBytes(Path.Combine(served, "prg", "DownUpdate.exe"), New Byte(999) {})
        IO.File.WriteAllBytes(Path.Combine(served, "prg", "Jalvelix.exe"), New Byte(999) {}) ' mysql.exe and the rest are missing

        Dim server As New UpdateServer.ProxyServer(0, served)
        server.Start()
        Dim oldProxyVariable As String = Environment.GetEnvironmentVariable("http_proxy")
        Dim oldProxy As IWebProxy = WebRequest.DefaultWebProxy
        ' The timer on the ui thread increments boxes; this thread reads it only after Join.
        Dim boxes As Integer = 0
        Try
            Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & server.Port)
            WebRequest.DefaultWebProxy = WebRequest.GetSystemWebProxy()
            Dim failure As Exception = Nothing
            Dim ui As New Thread(
                Sub()
                    ' A WinForms Timer ticks through the ui thread's message loop, including the
                    ' loop a modal box runs during PerformClick, so it can close the boxes the
                    ' failed download shows.
                    Dim watch As New System.Windows.Forms.Timer With {.Interval = 100}
                    AddHandler watch.Tick,
                        Sub()
                            ' ToList copies OpenForms first because closing a form changes the
                            ' collection being walked.
                            For Each f As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form).ToList()
                                If f.GetType().FullName.Contains("MessageBox") Then
                                    boxes += 1
                                    f.Close()
                                End If
                            Next
                        End Sub
                    Try
                        Dim form As New DownUpdate.UpdateForm()
                        form.AppStartup = app
                        form.Show()
                        watch.Start()
                        form.btnDownload.PerformClick()
                        Assert.True(form.IsDisposed, "UpdateForm closes when the update stops")
                    Catch ex As Exception
                        failure = ex
                    Finally
                        ' Stopping and disposing the timer in Finally keeps it from ticking after
                        ' the ui work ends.
                        watch.Stop()
                        watch.Dispose()
                    End Try
                End Sub)
            ui.IsBackground = True
            ui.Start()
            Assert.True(ui.Join(TimeSpan.FromSeconds(60)), "the update did not end")
            If failure IsNot Nothing Then Throw New Exception("Update failed", failure)
            ' At least one closed box is required as proof that the error was reported.
            Assert.True(boxes > 0, "the failed download was not told")
            ' No jalvelix.exe may exist in app, since the update stopped before placing anything.
            Assert.False(IO.File.Exists(Path.Combine(app, "jalvelix.exe")), "jalvelix.exe put in place after a failed download")
        Finally
            server.Stop()
            Environment.SetEnvironmentVariable("http_proxy", oldProxyVariable)
            WebRequest.DefaultWebProxy = oldProxy
        End Try
        Try
            Directory.Delete(root, True)
        Catch ex As IOException
        End Try
    End Sub
End Class
