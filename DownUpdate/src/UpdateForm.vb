' Downloads a fixed list of update files one after another, saves them under temporary names, then
' copies them into place and starts the updated program. GetTable supplies the download addresses
' and, for some rows, a relative target path. The grid bound on Load holds these, and each DoWork
' handler reads its own row by index. btnDownload_Click_1 drives the sequence: for each step it
' sets the shared whereToSave path, starts one BackgroundWorker and pumps messages with
' Application.DoEvents until that worker is done. Workers report progress and completion to the UI
' thread through Invoke with the two delegates, and DownloadComplete sets downloadAborted, which
' ends the sequence.
Imports System.ComponentModel
Imports System.Net
Imports System.IO
Imports System.Diagnostics

Public Class UpdateForm
    ''' <summary>
    ''' Runs on the UI thread through Invoke at the end of every download, with cancelled True for
    ''' both a Cancel click and a failed request. Setting downloadAborted is what tells
    ''' btnDownload_Click_1 to close the form instead of starting the next worker. Clearing the
    ''' labels back to their prefixes and the progress bar to 0 leaves the form ready for the next
    ''' step.
    ''' </summary>
    Public Sub DownloadComplete(ByVal cancelled As Boolean)
        btnDownload.Enabled = True
        btnCancel.Enabled = False
        ' Cleared first so that only one of the two status texts below remains.
        Label4.Text = ""
        If cancelled Then
            downloadAborted = True
            Label4.Text = "Cancelled"
            MessageBox.Show("Download aborted", "Aborted", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            Label4.Text = "Successfully downloaded"
        End If
        ProgressBar1.Value = 0
        Label5.Text = "Downloading: "
        Label6.Text = "Save to: "
        Label3.Text = "File size: "
        Label2.Text = "Download speed: "
    End Sub
    ''' <summary>
    ''' Formats raw byte counts as kilobytes rounded to two places. For example, length 8192 and
    ''' position 2048 show "File Size: 8 KB" and "Downloaded 2 KB of 8KB (25%)". A speed of -1 is
    ''' the marker the workers send before their first measurement.
    ''' </summary>
    Public Sub ChangeTexts(ByVal length As Long, ByVal position As Integer, ByVal percent As Short, ByVal speed As Double)
        Label3.Text = "File Size: " & Math.Round(length / 1024, 2) & " KB"
        Label4.Text = "Downloaded " & Math.Round(position / 1024, 2) & " KB of " & Math.Round(length / 1024, 2) & "KB (" & percent & "%)"
        If speed = -1 Then
            Label2.Text = "Speed: calculating..."
        Else
            Label2.Text = "Speed: " & Math.Round(speed / 1024, 2) & " KB/s"
        End If
        ' The bar takes percent directly, so it relies on the bar's range covering 0 to 100.
        ProgressBar1.Value = System.Convert.ToInt32(percent)
    End Sub
    ''' <summary>
    ''' CancelAsync only sets _taskJalvelix.CancellationPending. Each download loop reads that flag
    ''' before its next chunk, so the stop takes effect after the current read. It throws
    ''' InvalidOperationException unless WorkerSupportsCancellation is enabled on that worker.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        _taskJalvelix.CancelAsync()
    End Sub

   
    ''' <summary>
    ''' Target file of the download in progress. The click handler writes it before each
    ''' RunWorkerAsync and the running worker reads it to create and, on cancel, delete the file, so
    ''' it must not change while a worker is busy.
    ''' </summary>
    Private whereToSave As String
    ''' <summary>
    ''' Reset to False when a download run starts and set to True only by DownloadComplete(True).
    ''' btnDownload_Click_1 checks it after every step.
    ''' </summary>
    Private downloadAborted As Boolean
    ''' <summary>
    ''' Base folder for every staged and final file path used below.
    ''' </summary>
    Friend AppStartup As String = Application.StartupPath
    ''' <summary>
    ''' Used with Invoke so that worker threads update controls on the UI thread. Controls touched
    ''' directly from a worker thread would throw a cross-thread exception.
    ''' </summary>
    Public Delegate Sub DownloadCompleteSafe(ByVal cancelled As Boolean)
    ''' <summary>
    ''' Same purpose as DownloadCompleteSafe, for the progress update. ChangeTexts receives the
    ''' percent that the workers compute.
    ''' </summary>
    Public Delegate Sub ChangeTextsSafe(ByVal length As Long, ByVal position As Integer, ByVal percent As Integer, ByVal speed As Double)

    ''' <summary>
    ''' Column 0 holds each download address and column 1 a path relative to the startup folder.
    ''' Column 1 is used only for rows 4 to 7. Rows 0 to 3 are empty there because
    ''' btnDownload_Click_1 gives them fixed target paths. The order of rows is part of the
    ''' contract: each DoWork handler and each step of the click handler reads a row by its index,
    ''' so inserting or reordering rows changes which file goes where.
    ''' </summary>
    Public Function GetTable() As DataTable
        Dim table As New DataTable()

        table.Columns.Add("File_For_Download", GetType(String))
        table.Columns.Add("Col2", GetType(String))
        

        table.Rows.Add("http://srv.vendor.example/prg/DownUpdate.exe", "")
        table.Rows.Add("http://srv.vendor.example/prg/Jalvelix.exe", "")
        table.Rows.Add("http://srv.vendor.example/prg/mysql.exe", "")
        table.Rows.Add("http://srv.vendor.example/prg/newfirma.sql", "")
        table.Rows.Add("http://srv.vendor.example/prg/sq/Jalvelix.resources.dll", "sq\Jalvelix.resources.dll")
        table.Rows.Add("http://srv.vendor.example/prg/mk/Jalvelix.resources.dll", "mk\Jalvelix.resources.dll")
        table.Rows.Add("http://srv.vendor.example/prg/mk-MK/Jalvelix.resources.dll", "mk-MK\Jalvelix.resources.dll")
        table.Rows.Add("http://srv.vendor.example/prg/itextsharp.dll", "dll\itextsharp.dll")


        Return table
    End Function


    Private Sub UpdateForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim table As DataTable = GetTable()
        DG.DataSource = table

        ' Column 1 holds only target paths, so it is hidden but still read through DG(1, n).
        DG.Columns(1).Visible = False

    End Sub


    ''' <summary>
    ''' This second handler is also wired to btnCancel.Click and makes the same CancelAsync call on
    ''' _taskJalvelix.
    ''' </summary>
    Private Sub btnCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        _taskJalvelix.CancelAsync()
    End Sub

    ''' <summary>
    ''' Worker for grid row 1, started as step two with whereToSave set to the first staged
    ''' executable in the startup folder.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles _taskJalvelix.DoWork
        Dim request As Net.HttpWebRequest
        Dim response As Net.HttpWebResponse

        Try
            ' The address is read from the grid on the worker thread. GetResponse blocks until the
            ' server answers and throws for an error status, which sends control to the Catch.
            request = DirectCast(Net.WebRequest.Create(DG(0, 1).Value), Net.HttpWebRequest)
            response = DirectCast(request.GetResponse(), Net.HttpWebResponse)
        Catch ex As Exception
            MessageBox.Show("An error occurred while downloading file. Possibe causes:" & ControlChars.NewLine & "1) File doesn't exist" & ControlChars.NewLine & "2) Remote server error", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' A failed request is reported as cancelled, so downloadAborted becomes True and the
            ' click handler closes the form instead of going on.
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), True)
            Exit Sub
        End Try

        ' ContentLength is -1 when the server sends no length. The percent calculation below
        ' checks for this.
        Dim fileSize As Long = response.ContentLength

        ' Shows the file size at once, with position and percent at 0 and speed 0 before any data
        ' arrives.
        Invoke(New ChangeTextsSafe(AddressOf ChangeTexts), fileSize, 0, 0, 0)

        ' FileMode.Create overwrites a file left by an earlier run at the same path.
        Dim writeStream As New FileStream(whereToSave, FileMode.Create)
        Try

        ' The stopwatch runs only across the read, progress and write of each pass, and its time
        ' adds up over five passes before it is reset.
        Dim watch As New Stopwatch
        Dim speed As Double = -1
        Dim watchCounter As Integer = 0
        Dim totalRead As Integer

        ' Cancellation is polled once per chunk, on _taskJalvelix, which is the worker whose flag
        ' the Cancel handlers set.
        Do While Not _taskJalvelix.CancellationPending

            watch.Start()

            Dim buffer As Byte() = New [Byte](4095) {}
            ' Read may return fewer than 4096 bytes, so only read bytes are counted and written.
            ' It returns 0 only at the end of the stream.
            Dim read As Integer = response.GetResponseStream.Read(buffer, 0, 4096)
            totalRead += read
            ' Example: 2048 bytes read of a 8192-byte file gives 2048 / 8192 * 100 = 25. With no
            ' known size the percent stays 0.
            Dim percent As Short = If(fileSize > 0, totalRead / fileSize * 100, 0)
            Invoke(New ChangeTextsSafe(AddressOf ChangeTexts), fileSize, totalRead, percent, speed)


            ' Progress for the final total is already reported before this exit, so the last
            ' update shows the full count.
            If read = 0 Then Exit Do

            writeStream.Write(buffer, 0, read)

            watch.Stop()

            watchCounter += 1

            ' Speed assumes five full 4096-byte chunks. Example: five chunks in 500 ms give 20480
            ' / 0.5 = 40960 bytes per second, shown as 40 KB/s.
            If watchCounter >= 5 Then
                speed = 4096 * 5 / (watch.ElapsedMilliseconds / 1000)
                watch.Reset()
                watchCounter = 0
            End If

        Loop

        Finally
        ' The Finally closes the response stream and the file even when a read or write throws, so
        ' the file handle is released before the delete below can run.
        response.GetResponseStream.Close()
        writeStream.Close()
        End Try


        ' After a Cancel the partial file is removed and completion is reported as cancelled.
        ' Otherwise the file stays at whereToSave for the copy step.
        If _taskJalvelix.CancellationPending Then
            File.Delete(whereToSave)
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), True)
        Else
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), False)
        End If

    End Sub

    ''' <summary>
    ''' Runs the whole update in sequence: eight downloads, then the copy step and the launch. Each
    ''' step follows the same pattern: set whereToSave, set the label, disable Download and enable
    ''' Cancel, start one worker and wait. It continues only if downloadAborted is still False.
    ''' </summary>
    Private Sub btnDownload_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownload.Click
        Dim file As String
        Dim file1 As String
        ' Must be cleared here, because DownloadComplete only ever sets it to True.
        downloadAborted = False

        ' The download and copy targets live in these folders, and FileStream does not create
        ' missing folders, so they are made before any worker starts.
        If Not System.IO.Directory.Exists(AppStartup & "\OnLineUpdate\") Then
            System.IO.Directory.CreateDirectory(AppStartup & "\OnLineUpdate\")
        End If
        If Not System.IO.Directory.Exists(AppStartup & "\sq\") Then
            System.IO.Directory.CreateDirectory(AppStartup & "\sq\")
        End If
        If Not System.IO.Directory.Exists(AppStartup & "\mk\") Then
            System.IO.Directory.CreateDirectory(AppStartup & "\mk\")
        End If
        If Not System.IO.Directory.Exists(AppStartup & "\mk-MK\") Then
            System.IO.Directory.CreateDirectory(AppStartup & "\mk-MK\")
        End If
        If Not System.IO.Directory.Exists(AppStartup & "\dll\") Then
            System.IO.Directory.CreateDirectory(AppStartup & "\dll\")
        End If
        ' Step one: grid row 0, saved under a temporary name in the OnLineUpdate folder and
        ' renamed in the copy step.
        whereToSave = AppStartup & "\OnLineUpdate\DownUpdate1.exe"
        Label6.Text = "Save to: " & AppStartup & "\"
        ' Download stays disabled for the whole run, so another click cannot start a second
        ' sequence while the loops below pump messages.
        btnDownload.Enabled() = False
        btnCancel.Enabled() = True
        _taskDownUpdate.RunWorkerAsync()

        ' DoEvents keeps processing window messages while the handler waits. This lets the Invoke
        ' calls from the worker update labels and lets the Cancel button be clicked, while each
        ' step still finishes before the next starts.
        While _taskDownUpdate.IsBusy

            Application.DoEvents()

        End While
        ' A Cancel or a failed request in this step stops the sequence here and closes the form.
        ' No later download and no copy or launch takes place.
        If downloadAborted Then Me.Close() : Exit Sub
        ' Highlights the grid row whose download is about to start.
        DG.Rows(1).Selected() = True
        ' Step two: grid row 1, saved straight into the startup folder under a temporary name.
        whereToSave = AppStartup & "\jalvelix1.exe"
        Label6.Text = "Save to: " & AppStartup & "\"
        btnDownload.Enabled() = False
        btnCancel.Enabled() = True
        _taskJalvelix.RunWorkerAsync()

        While _taskJalvelix.IsBusy

            Application.DoEvents()

        End While
        If downloadAborted Then Me.Close() : Exit Sub
        DG.Rows(2).Selected() = True
        ' Step three: grid row 2, staged in OnLineUpdate.
        whereToSave = AppStartup & "\OnLineUpdate\mysql1.exe"
        Label6.Text = "Save to: " & AppStartup & "\"
        btnDownload.Enabled() = False
        btnCancel.Enabled() = True
        _TaskKontplananal.RunWorkerAsync()

        While _TaskKontplananal.IsBusy

            Application.DoEvents()

        End While
        If downloadAborted Then Me.Close() : Exit Sub
        DG.Rows(3).Selected() = True
        ' Step four: grid row 3, staged in OnLineUpdate.
        whereToSave = AppStartup & "\OnLineUpdate\newfirma1.sql"
        Label6.Text = "Save to: " & AppStartup & "\"
        btnDownload.Enabled() = False
        btnCancel.Enabled() = True
        _TaskNewFirma.RunWorkerAsync()

        While _TaskNewFirma.IsBusy

            Application.DoEvents()

        End While
        If downloadAborted Then Me.Close() : Exit Sub
        DG.Rows(4).Selected() = True
        ' From step five on, the target path comes from the hidden column 1, such as a language
        ' subfolder created above.
        whereToSave = AppStartup & "\" & DG(1, 4).Value
        Label6.Text = "Save to: " & whereToSave
        btnDownload.Enabled() = False
        btnCancel.Enabled() = True
        _Task4.RunWorkerAsync()

        While _Task4.IsBusy

            Application.DoEvents()

        End While
        If downloadAborted Then Me.Close() : Exit Sub
        DG.Rows(5).Selected() = True
        whereToSave = AppStartup & "\" & DG(1, 5).Value
        Label6.Text = "Save to: " & whereToSave
        btnDownload.Enabled() = False
        btnCancel.Enabled() = True
        _Task_5.RunWorkerAsync()

        While _Task_5.IsBusy

            Application.DoEvents()

        End While
        If downloadAborted Then Me.Close() : Exit Sub
        DG.Rows(6).Selected() = True
        whereToSave = AppStartup & "\" & DG(1, 6).Value
        Label6.Text = "Save to: " & whereToSave
        btnDownload.Enabled() = False
        btnCancel.Enabled() = True
        _Task_6.RunWorkerAsync()

        While _Task_6.IsBusy

            Application.DoEvents()

        End While
        If downloadAborted Then Me.Close() : Exit Sub
        DG.Rows(7).Selected() = True
        ' Step eight saves into the dll subfolder, and the copy step then places it in the startup
        ' folder.
        whereToSave = AppStartup & "\" & DG(1, 7).Value
        Label6.Text = "Save to: " & whereToSave
        btnDownload.Enabled() = False
        btnCancel.Enabled() = True
        _Task_itextdll.RunWorkerAsync()

        While _Task_itextdll.IsBusy

            Application.DoEvents()

        End While
        If downloadAborted Then Me.Close() : Exit Sub
        ' Runs only when all eight downloads finished without an abort. Each temporary file is
        ' copied over its final name with overwrite on. The staged copies in OnLineUpdate and the
        ' dll folder are then deleted. The files from steps five to seven were already saved at
        ' their final paths and are not touched.
        Try
            file = AppStartup & "\jalvelix1.exe"
            file1 = AppStartup & "\jalvelix.exe"
            ' The staged executable is copied but not deleted, so the temporary copy stays in the
            ' startup folder.
            System.IO.File.Copy(file, file1, True)

            file = AppStartup & "\OnLineUpdate\newfirma1.sql"
            file1 = AppStartup & "\OnLineUpdate\newfirma.sql"
            System.IO.File.Copy(file, file1, True)
            System.IO.File.Delete(file)

            file = AppStartup & "\OnLineUpdate\mysql1.exe"
            file1 = AppStartup & "\OnLineUpdate\mysql.exe"
            System.IO.File.Copy(file, file1, True)
            System.IO.File.Delete(file)

            file = AppStartup & "\OnLineUpdate\DownUpdate1.exe"
            file1 = AppStartup & "\OnLineUpdate\DownUpdate.exe"
            System.IO.File.Copy(file, file1, True)
            System.IO.File.Delete(file)

            file = AppStartup & "\dll\itextsharp.dll"
            file1 = AppStartup & "\itextsharp.dll"
            System.IO.File.Copy(file, file1, True)
            System.IO.File.Delete(file)


            ' Reached only if every copy succeeded. An exception in any copy skips the remaining
            ' copies and the launch and shows its message instead.
            Process.Start(AppStartup & "\jalvelix.exe")
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' The form closes whether the copy step succeeded or failed.
        Me.Close()
    End Sub


    ''' <summary>
    ''' Worker for grid row 2, started as step three. It follows the same request, chunk loop,
    ''' progress and completion path as BackgroundWorker1_DoWork.
    ''' </summary>
    Private Sub _TaskKontplananal_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles _TaskKontplananal.DoWork
        Dim request As Net.HttpWebRequest
        Dim response As Net.HttpWebResponse

        Try
            request = DirectCast(Net.WebRequest.Create(DG(0, 2).Value), Net.HttpWebRequest)
            response = DirectCast(request.GetResponse(), Net.HttpWebResponse)
        Catch ex As Exception
            MessageBox.Show("An error occurred while downloading file. Possibe causes:" & ControlChars.NewLine & "1) File doesn't exist" & ControlChars.NewLine & "2) Remote server error", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Reporting failure as cancelled makes the click handler close the form after this
            ' step.
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), True)
            Exit Sub
        End Try

        Dim fileSize As Long = response.ContentLength

        Invoke(New ChangeTextsSafe(AddressOf ChangeTexts), fileSize, 0, 0, 0)

        Dim writeStream As New FileStream(whereToSave, FileMode.Create)
        Try

        Dim watch As New Stopwatch
        Dim speed As Double = -1
        Dim watchCounter As Integer = 0
        Dim totalRead As Integer

        ' Stops on the flag of _taskJalvelix, the worker the Cancel handlers signal, not on its
        ' own worker.
        Do While Not _taskJalvelix.CancellationPending

            watch.Start()

            Dim buffer As Byte() = New [Byte](4095) {}
            Dim read As Integer = response.GetResponseStream.Read(buffer, 0, 4096)
            totalRead += read
            Dim percent As Short = If(fileSize > 0, totalRead / fileSize * 100, 0)
            Invoke(New ChangeTextsSafe(AddressOf ChangeTexts), fileSize, totalRead, percent, speed)


            If read = 0 Then Exit Do

            writeStream.Write(buffer, 0, read)

            watch.Stop()

            watchCounter += 1

            If watchCounter >= 5 Then
                speed = 4096 * 5 / (watch.ElapsedMilliseconds / 1000)
                watch.Reset()
                watchCounter = 0
            End If

        Loop

        Finally
        response.GetResponseStream.Close()
        writeStream.Close()
        End Try


        ' On cancel the partly written staged file is deleted before completion is reported.
        If _taskJalvelix.CancellationPending Then
            File.Delete(whereToSave)
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), True)
        Else
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), False)
        End If

    End Sub
    ''' <summary>
    ''' Worker for grid row 3, started as step four. The file is written to the staged path that the
    ''' copy step later renames.
    ''' </summary>
    Private Sub _TaskNewFirma_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles _TaskNewFirma.DoWork
        Dim request As Net.HttpWebRequest
        Dim response As Net.HttpWebResponse

        Try
            request = DirectCast(Net.WebRequest.Create(DG(0, 3).Value), Net.HttpWebRequest)
            response = DirectCast(request.GetResponse(), Net.HttpWebResponse)
        Catch ex As Exception
            MessageBox.Show("An error occurred while downloading file. Possibe causes:" & ControlChars.NewLine & "1) File doesn't exist" & ControlChars.NewLine & "2) Remote server error", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), True)
            Exit Sub
        End Try

        Dim fileSize As Long = response.ContentLength

        Invoke(New ChangeTextsSafe(AddressOf ChangeTexts), fileSize, 0, 0, 0)

        Dim writeStream As New FileStream(whereToSave, FileMode.Create)
        Try

        Dim watch As New Stopwatch
        Dim speed As Double = -1
        Dim watchCounter As Integer = 0
        Dim totalRead As Integer

        ' Cancellation again comes from _taskJalvelix.CancellationPending.
        Do While Not _taskJalvelix.CancellationPending

            watch.Start()

            Dim buffer As Byte() = New [Byte](4095) {}
            Dim read As Integer = response.GetResponseStream.Read(buffer, 0, 4096)
            totalRead += read
            Dim percent As Short = If(fileSize > 0, totalRead / fileSize * 100, 0)
            Invoke(New ChangeTextsSafe(AddressOf ChangeTexts), fileSize, totalRead, percent, speed)


            If read = 0 Then Exit Do

            writeStream.Write(buffer, 0, read)

            watch.Stop()

            watchCounter += 1

            If watchCounter >= 5 Then
                speed = 4096 * 5 / (watch.ElapsedMilliseconds / 1000)
                watch.Reset()
                watchCounter = 0
            End If

        Loop

        Finally
        response.GetResponseStream.Close()
        writeStream.Close()
        End Try


        If _taskJalvelix.CancellationPending Then
            File.Delete(whereToSave)
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), True)
        Else
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), False)
        End If

    End Sub

    ''' <summary>
    ''' Handles _taskDownUpdate despite its name, so it is the worker for step one and reads grid
    ''' row 0.
    ''' </summary>
    Private Sub _Task_4_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles _taskDownUpdate.DoWork
        Dim request As Net.HttpWebRequest
        Dim response As Net.HttpWebResponse

        Try
            request = DirectCast(Net.WebRequest.Create(DG(0, 0).Value), Net.HttpWebRequest)
            response = DirectCast(request.GetResponse(), Net.HttpWebResponse)
        Catch ex As Exception
            MessageBox.Show("An error occurred while downloading file. Possibe causes:" & ControlChars.NewLine & "1) File doesn't exist" & ControlChars.NewLine & "2) Remote server error", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), True)
            Exit Sub
        End Try

        Dim fileSize As Long = response.ContentLength

        Invoke(New ChangeTextsSafe(AddressOf ChangeTexts), fileSize, 0, 0, 0)

        Dim writeStream As New FileStream(whereToSave, FileMode.Create)
        Try

        Dim watch As New Stopwatch
        Dim speed As Double = -1
        Dim watchCounter As Integer = 0
        Dim totalRead As Integer

        ' As in the other workers, a Cancel click on the form is seen here through _taskJalvelix.
        Do While Not _taskJalvelix.CancellationPending

            watch.Start()

            Dim buffer As Byte() = New [Byte](4095) {}
            Dim read As Integer = response.GetResponseStream.Read(buffer, 0, 4096)
            totalRead += read
            Dim percent As Short = If(fileSize > 0, totalRead / fileSize * 100, 0)
            Invoke(New ChangeTextsSafe(AddressOf ChangeTexts), fileSize, totalRead, percent, speed)


            If read = 0 Then Exit Do

            writeStream.Write(buffer, 0, read)

            watch.Stop()

            watchCounter += 1

            If watchCounter >= 5 Then
                speed = 4096 * 5 / (watch.ElapsedMilliseconds / 1000)
                watch.Reset()
                watchCounter = 0
            End If

        Loop

        Finally
        response.GetResponseStream.Close()
        writeStream.Close()
        End Try


        If _taskJalvelix.CancellationPending Then
            File.Delete(whereToSave)
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), True)
        Else
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), False)
        End If

    End Sub
    ''' <summary>
    ''' Worker for grid row 5, started as step six. Its target comes from hidden column 1 of that
    ''' row.
    ''' </summary>
    Private Sub _Task_5_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles _Task_5.DoWork
        Dim request As Net.HttpWebRequest
        Dim response As Net.HttpWebResponse

        Try
            request = DirectCast(Net.WebRequest.Create(DG(0, 5).Value), Net.HttpWebRequest)
            response = DirectCast(request.GetResponse(), Net.HttpWebResponse)
        Catch ex As Exception
            MessageBox.Show("An error occurred while downloading file. Possibe causes:" & ControlChars.NewLine & "1) File doesn't exist" & ControlChars.NewLine & "2) Remote server error", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), True)
            Exit Sub
        End Try

        Dim fileSize As Long = response.ContentLength

        Invoke(New ChangeTextsSafe(AddressOf ChangeTexts), fileSize, 0, 0, 0)

        Dim writeStream As New FileStream(whereToSave, FileMode.Create)
        Try

        Dim watch As New Stopwatch
        Dim speed As Double = -1
        Dim watchCounter As Integer = 0
        Dim totalRead As Integer

        Do While Not _taskJalvelix.CancellationPending

            watch.Start()

            Dim buffer As Byte() = New [Byte](4095) {}
            Dim read As Integer = response.GetResponseStream.Read(buffer, 0, 4096)
            totalRead += read
            Dim percent As Short = If(fileSize > 0, totalRead / fileSize * 100, 0)
            Invoke(New ChangeTextsSafe(AddressOf ChangeTexts), fileSize, totalRead, percent, speed)


            If read = 0 Then Exit Do

            writeStream.Write(buffer, 0, read)

            watch.Stop()

            watchCounter += 1

            If watchCounter >= 5 Then
                speed = 4096 * 5 / (watch.ElapsedMilliseconds / 1000)
                watch.Reset()
                watchCounter = 0
            End If

        Loop

        Finally
        response.GetResponseStream.Close()
        writeStream.Close()
        End Try


        If _taskJalvelix.CancellationPending Then
            File.Delete(whereToSave)
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), True)
        Else
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), False)
        End If

    End Sub
    ''' <summary>
    ''' Worker for grid row 6, started as step seven, saving to the path in column 1 of row 6.
    ''' </summary>
    Private Sub _Task_6_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles _Task_6.DoWork
        Dim request As Net.HttpWebRequest
        Dim response As Net.HttpWebResponse

        Try
            request = DirectCast(Net.WebRequest.Create(DG(0, 6).Value), Net.HttpWebRequest)
            response = DirectCast(request.GetResponse(), Net.HttpWebResponse)
        Catch ex As Exception
            MessageBox.Show("An error occurred while downloading file. Possibe causes:" & ControlChars.NewLine & "1) File doesn't exist" & ControlChars.NewLine & "2) Remote server error", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), True)
            Exit Sub
        End Try

        Dim fileSize As Long = response.ContentLength

        Invoke(New ChangeTextsSafe(AddressOf ChangeTexts), fileSize, 0, 0, 0)

        Dim writeStream As New FileStream(whereToSave, FileMode.Create)
        Try

        Dim watch As New Stopwatch
        Dim speed As Double = -1
        Dim watchCounter As Integer = 0
        Dim totalRead As Integer

        Do While Not _taskJalvelix.CancellationPending

            watch.Start()

            Dim buffer As Byte() = New [Byte](4095) {}
            Dim read As Integer = response.GetResponseStream.Read(buffer, 0, 4096)
            totalRead += read
            Dim percent As Short = If(fileSize > 0, totalRead / fileSize * 100, 0)
            Invoke(New ChangeTextsSafe(AddressOf ChangeTexts), fileSize, totalRead, percent, speed)


            If read = 0 Then Exit Do

            writeStream.Write(buffer, 0, read)

            watch.Stop()

            watchCounter += 1

            If watchCounter >= 5 Then
                speed = 4096 * 5 / (watch.ElapsedMilliseconds / 1000)
                watch.Reset()
                watchCounter = 0
            End If

        Loop

        Finally
        response.GetResponseStream.Close()
        writeStream.Close()
        End Try


        If _taskJalvelix.CancellationPending Then
            File.Delete(whereToSave)
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), True)
        Else
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), False)
        End If

    End Sub
    ''' <summary>
    ''' Handles _Task_itextdll: worker for grid row 7, started as step eight, saving into the dll
    ''' subfolder.
    ''' </summary>
    Private Sub _Task_7_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles _Task_itextdll.DoWork
        Dim request As Net.HttpWebRequest
        Dim response As Net.HttpWebResponse

        Try
            request = DirectCast(Net.WebRequest.Create(DG(0, 7).Value), Net.HttpWebRequest)
            response = DirectCast(request.GetResponse(), Net.HttpWebResponse)
        Catch ex As Exception
            MessageBox.Show("An error occurred while downloading file. Possibe causes:" & ControlChars.NewLine & "1) File doesn't exist" & ControlChars.NewLine & "2) Remote server error", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), True)
            Exit Sub
        End Try

        Dim fileSize As Long = response.ContentLength

        Invoke(New ChangeTextsSafe(AddressOf ChangeTexts), fileSize, 0, 0, 0)

        Dim writeStream As New FileStream(whereToSave, FileMode.Create)
        Try

        Dim watch As New Stopwatch
        Dim speed As Double = -1
        Dim watchCounter As Integer = 0
        Dim totalRead As Integer

        Do While Not _taskJalvelix.CancellationPending

            watch.Start()

            Dim buffer As Byte() = New [Byte](4095) {}
            Dim read As Integer = response.GetResponseStream.Read(buffer, 0, 4096)
            totalRead += read
            Dim percent As Short = If(fileSize > 0, totalRead / fileSize * 100, 0)
            Invoke(New ChangeTextsSafe(AddressOf ChangeTexts), fileSize, totalRead, percent, speed)


            If read = 0 Then Exit Do

            writeStream.Write(buffer, 0, read)

            watch.Stop()

            watchCounter += 1

            If watchCounter >= 5 Then
                speed = 4096 * 5 / (watch.ElapsedMilliseconds / 1000)
                watch.Reset()
                watchCounter = 0
            End If

        Loop

        Finally
        response.GetResponseStream.Close()
        writeStream.Close()
        End Try


        If _taskJalvelix.CancellationPending Then
            File.Delete(whereToSave)
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), True)
        Else
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), False)
        End If

    End Sub

    ''' <summary>
    ''' Reads its address from item 8 of ListBox1 rather than from the grid. The click handler shown
    ''' here does not start _Task_8.
    ''' </summary>
    Private Sub _Task_8_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles _Task_8.DoWork
        Dim request As Net.HttpWebRequest
        Dim response As Net.HttpWebResponse

        Try
            ' The list item is passed to WebRequest.Create, so it has to hold a valid absolute
            ' address.
            request = DirectCast(Net.WebRequest.Create(ListBox1.Items(8)), Net.HttpWebRequest)
            response = DirectCast(request.GetResponse(), Net.HttpWebResponse)
        Catch ex As Exception
            MessageBox.Show("An error occurred while downloading file. Possibe causes:" & ControlChars.NewLine & "1) File doesn't exist" & ControlChars.NewLine & "2) Remote server error", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), True)
            Exit Sub
        End Try

        Dim fileSize As Long = response.ContentLength

        Invoke(New ChangeTextsSafe(AddressOf ChangeTexts), fileSize, 0, 0, 0)

        Dim writeStream As New FileStream(whereToSave, FileMode.Create)

        Dim watch As New Stopwatch
        Dim speed As Double = -1
        Dim watchCounter As Integer = 0
        Dim totalRead As Integer

        Do While Not _taskJalvelix.CancellationPending

            watch.Start()

            Dim buffer As Byte() = New [Byte](4095) {}
            Dim read As Integer = response.GetResponseStream.Read(buffer, 0, 4096)
            totalRead += read
            Dim percent As Short = totalRead / fileSize * 100
            Invoke(New ChangeTextsSafe(AddressOf ChangeTexts), fileSize, totalRead, percent, speed)


            If read = 0 Then Exit Do

            writeStream.Write(buffer, 0, read)

            watch.Stop()

            watchCounter += 1

            If watchCounter >= 5 Then
                speed = 4096 * 5 / (watch.ElapsedMilliseconds / 1000)
                watch.Reset()
                watchCounter = 0
            End If

        Loop

        response.GetResponseStream.Close()
        writeStream.Close()


        If _taskJalvelix.CancellationPending Then
            File.Delete(whereToSave)
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), True)
        Else
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), False)
        End If

    End Sub
    ''' <summary>
    ''' Reads its address from item 8 of ListBox1. The click handler shown here does not start
    ''' _Task_9.
    ''' </summary>
    Private Sub _Task_9_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles _Task_9.DoWork
        Dim request As Net.HttpWebRequest
        Dim response As Net.HttpWebResponse

        Try
            request = DirectCast(Net.WebRequest.Create(ListBox1.Items(8)), Net.HttpWebRequest)
            response = DirectCast(request.GetResponse(), Net.HttpWebResponse)
        Catch ex As Exception
            MessageBox.Show("An error occurred while downloading file. Possibe causes:" & ControlChars.NewLine & "1) File doesn't exist" & ControlChars.NewLine & "2) Remote server error", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), True)
            Exit Sub
        End Try

        Dim fileSize As Long = response.ContentLength

        Invoke(New ChangeTextsSafe(AddressOf ChangeTexts), fileSize, 0, 0, 0)

        Dim writeStream As New FileStream(whereToSave, FileMode.Create)

        Dim watch As New Stopwatch
        Dim speed As Double = -1
        Dim watchCounter As Integer = 0
        Dim totalRead As Integer

        Do While Not _taskJalvelix.CancellationPending

            watch.Start()

            Dim buffer As Byte() = New [Byte](4095) {}
            Dim read As Integer = response.GetResponseStream.Read(buffer, 0, 4096)
            totalRead += read
            Dim percent As Short = totalRead / fileSize * 100
            Invoke(New ChangeTextsSafe(AddressOf ChangeTexts), fileSize, totalRead, percent, speed)


            If read = 0 Then Exit Do

            writeStream.Write(buffer, 0, read)

            watch.Stop()

            watchCounter += 1

            If watchCounter >= 5 Then
                speed = 4096 * 5 / (watch.ElapsedMilliseconds / 1000)
                watch.Reset()
                watchCounter = 0
            End If

        Loop

        response.GetResponseStream.Close()
        writeStream.Close()


        If _taskJalvelix.CancellationPending Then
            File.Delete(whereToSave)
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), True)
        Else
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), False)
        End If

    End Sub
    ''' <summary>
    ''' Reads its address from item 9 of ListBox1. The click handler shown here does not start
    ''' _Task_10.
    ''' </summary>
    Private Sub _Task_10_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles _Task_10.DoWork
        Dim request As Net.HttpWebRequest
        Dim response As Net.HttpWebResponse

        Try
            request = DirectCast(Net.WebRequest.Create(ListBox1.Items(9)), Net.HttpWebRequest)
            response = DirectCast(request.GetResponse(), Net.HttpWebResponse)
        Catch ex As Exception
            MessageBox.Show("An error occurred while downloading file. Possibe causes:" & ControlChars.NewLine & "1) File doesn't exist" & ControlChars.NewLine & "2) Remote server error", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), True)
            Exit Sub
        End Try

        Dim fileSize As Long = response.ContentLength

        Invoke(New ChangeTextsSafe(AddressOf ChangeTexts), fileSize, 0, 0, 0)

        Dim writeStream As New FileStream(whereToSave, FileMode.Create)

        Dim watch As New Stopwatch
        Dim speed As Double = -1
        Dim watchCounter As Integer = 0
        Dim totalRead As Integer

        Do While Not _taskJalvelix.CancellationPending

            watch.Start()

            Dim buffer As Byte() = New [Byte](4095) {}
            Dim read As Integer = response.GetResponseStream.Read(buffer, 0, 4096)
            totalRead += read
            Dim percent As Short = totalRead / fileSize * 100
            Invoke(New ChangeTextsSafe(AddressOf ChangeTexts), fileSize, totalRead, percent, speed)


            If read = 0 Then Exit Do

            writeStream.Write(buffer, 0, read)

            watch.Stop()

            watchCounter += 1

            If watchCounter >= 5 Then
                speed = 4096 * 5 / (watch.ElapsedMilliseconds / 1000)
                watch.Reset()
                watchCounter = 0
            End If

        Loop

        response.GetResponseStream.Close()
        writeStream.Close()


        If _taskJalvelix.CancellationPending Then
            File.Delete(whereToSave)
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), True)
        Else
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), False)
        End If

    End Sub

    ''' <summary>
    ''' Worker for grid row 4, started as step five, saving to the path in hidden column 1 of that
    ''' row.
    ''' </summary>
    Private Sub _Task4_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles _Task4.DoWork
        Dim request As Net.HttpWebRequest
        Dim response As Net.HttpWebResponse

        Try
            request = DirectCast(Net.WebRequest.Create(DG(0, 4).Value), Net.HttpWebRequest)
            response = DirectCast(request.GetResponse(), Net.HttpWebResponse)
        Catch ex As Exception
            MessageBox.Show("An error occurred while downloading file. Possibe causes:" & ControlChars.NewLine & "1) File doesn't exist" & ControlChars.NewLine & "2) Remote server error", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), True)
            Exit Sub
        End Try

        Dim fileSize As Long = response.ContentLength

        Invoke(New ChangeTextsSafe(AddressOf ChangeTexts), fileSize, 0, 0, 0)

        ' The target folder must already exist. btnDownload_Click_1 creates the language folders
        ' before the first step.
        Dim writeStream As New FileStream(whereToSave, FileMode.Create)
        Try

        Dim watch As New Stopwatch
        Dim speed As Double = -1
        Dim watchCounter As Integer = 0
        Dim totalRead As Integer

        Do While Not _taskJalvelix.CancellationPending

            watch.Start()

            Dim buffer As Byte() = New [Byte](4095) {}
            Dim read As Integer = response.GetResponseStream.Read(buffer, 0, 4096)
            totalRead += read
            Dim percent As Short = If(fileSize > 0, totalRead / fileSize * 100, 0)
            Invoke(New ChangeTextsSafe(AddressOf ChangeTexts), fileSize, totalRead, percent, speed)


            If read = 0 Then Exit Do

            writeStream.Write(buffer, 0, read)

            watch.Stop()

            watchCounter += 1

            If watchCounter >= 5 Then
                speed = 4096 * 5 / (watch.ElapsedMilliseconds / 1000)
                watch.Reset()
                watchCounter = 0
            End If

        Loop

        Finally
        response.GetResponseStream.Close()
        writeStream.Close()
        End Try


        ' A cancelled download leaves no partial file in the language folder.
        If _taskJalvelix.CancellationPending Then
            File.Delete(whereToSave)
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), True)
        Else
            Invoke(New DownloadCompleteSafe(AddressOf DownloadComplete), False)
        End If

    End Sub
End Class
