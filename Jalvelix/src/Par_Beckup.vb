' Load proposes a Beckup folder under AppStartup and shows the database name with the stored
' backup date. The backup button calls Napravi_Beckup, which creates the folder, runs
' mysqldump.exe from AppStartup with the server, user, password and database from My.Settings,
' reads its error stream to the end and waits for it to exit. Only when the exit code is 0 and the
' file exists does it store today's date in Prg_BeckupData and save the settings. The reminder
' check box writes Prg_Beckup_15 and saves at once. Poraka shows every message in Albanian or
' Macedonian, depending on _gjuha().
Option Compare Text
Imports System.IO
''' <summary>
''' Backup of the working company database: mysqldump (beside the program, as in Pomos_Settings)
''' writes database_yyyyMMdd_HHmm.sql into the chosen folder. A backup that finishes stores its
''' date in Prg_BeckupData, which the main window's 15-day reminder (Prg_Beckup_15) reads.
''' </summary>
Public Class Par_Beckup

    Private Sub Par_Beckup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txt_Folder.Text = Path.Combine(AppStartup, "Beckup")
        ' Any nonzero value counts as on. Setting Checked here can fire CheckedChanged, which
        ' writes back the same value.
        chk_Potsetnik.Checked = (My.Settings.Prg_Beckup_15 <> 0)
        lbl_Posleden.Text = My.Settings.Prg_Database & "   :   " & Format(My.Settings.Prg_BeckupData, "dd.MM.yyyy")
    End Sub

    Private Sub Poraka(ByVal mk As String, ByVal sq As String, ByVal stil As MsgBoxStyle)
        If _gjuha() = "sq" Then
            MsgBox(sq, stil, "Beckup")
        Else
            MsgBox(mk, stil, "Beckup")
        End If
    End Sub

    ''' <summary>
    ''' Dumps Prg_Database into the folder and returns the file written, or "" after a message when
    ''' the folder is empty or mysqldump fails.
    ''' </summary>
    Public Function Napravi_Beckup(ByVal Folder As String) As String
        ' A folder of spaces only counts as empty.
        If Folder.Trim = "" Then
            Poraka("Внесете папка за снимање.", "Shkruani dosjen për ruajtje.", MsgBoxStyle.Exclamation)
            Return ""
        End If
        Dim Fajl As String = ""
        Try
            ' Creates any missing folders along the path and does nothing if the folder already
            ' exists.
            Directory.CreateDirectory(Folder)
            ' The file name uses Now as yyyyMMdd_HHmm, which gives one name per minute. A second
            ' backup within the same minute writes to the same file.
            Fajl = Path.Combine(Folder, My.Settings.Prg_Database & "_" & Format(Now, "yyyyMMdd_HHmm") & ".sql")
            Dim startInfo As New ProcessStartInfo()
            startInfo.FileName = Path.Combine(AppStartup, "mysqldump.exe")
            ' --routines also dumps stored procedures and functions. With -r, mysqldump writes the
            ' file itself; standard output is not redirected here.
            startInfo.Arguments = " -u """ + My.Settings.Prg_Username + """ -p""" + My.Settings.Prg_Password + """ -h """ + My.Settings.Prg_Server + """ --default-character-set=utf8 --routines """ + My.Settings.Prg_Database + """ -r """ + Fajl + """"
            startInfo.UseShellExecute = False
            startInfo.CreateNoWindow = True
            startInfo.RedirectStandardError = True
            startInfo.WorkingDirectory = AppStartup
            Dim p As Process = Process.Start(startInfo)
            ' Standard error is read to the end before WaitForExit: if the pipe buffer filled,
            ' mysqldump would block while this waited for it.
            Dim Greshka As String = p.StandardError.ReadToEnd()
            p.WaitForExit()
            ' Both checks are needed: a nonzero exit code can still leave a partial file, and the
            ' file may be missing even after a zero exit code.
            If p.ExitCode <> 0 OrElse Not File.Exists(Fajl) Then
                Poraka("Снимањето не успеа." & vbNewLine & Greshka, "Beckup-i dështoi." & vbNewLine & Greshka, MsgBoxStyle.Critical)
                Return ""
            End If
        Catch ex As Exception
            Poraka("Снимањето не успеа." & vbNewLine & ex.Message, "Beckup-i dështoi." & vbNewLine & ex.Message, MsgBoxStyle.Critical)
            Return ""
        End Try
        ' Reached only on success, so the reminder date never moves after a failed dump.
        My.Settings.Prg_BeckupData = Today
        My.Settings.Save()
        Return Fajl
    End Function

    Private Sub btn_Beckup_Click(sender As Object, e As EventArgs) Handles btn_Beckup.Click
        ' The call runs on the UI thread, so the form stays unresponsive until mysqldump ends; the
        ' wait cursor marks that time.
        Me.UseWaitCursor = True
        Dim Fajl As String = Napravi_Beckup(txt_Folder.Text)
        Me.UseWaitCursor = False
        If Fajl <> "" Then
            lbl_Posleden.Text = My.Settings.Prg_Database & "   :   " & Format(My.Settings.Prg_BeckupData, "dd.MM.yyyy")
            Poraka("Податоците се снимени во " & Fajl, "Të dhënat u ruajtën në " & Fajl, MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub btn_Folder_Click(sender As Object, e As EventArgs) Handles btn_Folder.Click
        Dim dlg As New FolderBrowserDialog
        dlg.SelectedPath = txt_Folder.Text
        If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then txt_Folder.Text = dlg.SelectedPath
    End Sub

    Private Sub chk_Potsetnik_CheckedChanged(sender As Object, e As EventArgs) Handles chk_Potsetnik.CheckedChanged
        ' Stored as 1 or 0 and saved at once, without waiting for a backup.
        My.Settings.Prg_Beckup_15 = If(chk_Potsetnik.Checked, 1, 0)
        My.Settings.Save()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub
End Class
