' Lists the file names found in the Pravna_Regulativa folder under AppStartup and opens the
' selected one with Process.Start. The open button and a double-click both call Otvori.
Option Compare Text
Imports System.IO
''' <summary>
''' Help, Legal regulations: the documents kept in the Pravna_Regulativa folder beside the
''' program; the chosen one opens in the program the system gives its kind.
''' </summary>
Public Class Pomos_Pravna_Regulativa
    ''' <summary>
    ''' Computed once, when the form instance is created.
    ''' </summary>
    Dim Folder As String = Path.Combine(AppStartup, "Pravna_Regulativa")

    Private Sub Pomos_Pravna_Regulativa_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lst_Dokumenti.Items.Clear()
        If Directory.Exists(Folder) Then
            For Each f As String In Directory.GetFiles(Folder)
                lst_Dokumenti.Items.Add(Path.GetFileName(f))
            Next
        End If
        ' A missing folder and an empty folder give the same message. The message is Albanian when
        ' _gjuha() is "sq" and Macedonian otherwise.
        If lst_Dokumenti.Items.Count = 0 Then
            If _gjuha() = "sq" Then
                lbl_Info.Text = "Nuk ka dokumente në " & Folder
            Else
                lbl_Info.Text = "Нема документи во " & Folder
            End If
        Else
            lbl_Info.Text = Folder
            ' Preselecting the first document lets Open work without a click first.
            lst_Dokumenti.SelectedIndex = 0
        End If
    End Sub

    Private Sub Otvori()
        If lst_Dokumenti.SelectedItem Is Nothing Then Exit Sub
        Try
            Process.Start(Path.Combine(Folder, lst_Dokumenti.SelectedItem.ToString))
        Catch ex As Exception
            ' Only the message is shown, as a warning.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btn_Otvori_Click(sender As Object, e As EventArgs) Handles btn_Otvori.Click
        Otvori()
    End Sub

    Private Sub lst_Dokumenti_DoubleClick(sender As Object, e As EventArgs) Handles lst_Dokumenti.DoubleClick
        Otvori()
    End Sub

    Private Sub btn_Zatvori_Click(sender As Object, e As EventArgs) Handles btn_Zatvori.Click
        Me.Close()
    End Sub
End Class
