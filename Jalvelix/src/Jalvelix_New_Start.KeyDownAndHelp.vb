Option Compare Text
' Members that only CalriFen's copy of Jalvelix_New_Start holds, merged into the copy that is built
' (Jalvelix's; the other copy is left out of the build, README).

Imports MySql.Data.MySqlClient

Partial Public Class Jalvelix_New_Start
    Private Sub Jalvelix_New_Start_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F1
                If My.Settings.Prg_llojProgrami = "RES" Then
                    Exit Sub
                End If
                If Me.UltraStatusBar1.Panels(5).Text = " >> LOGIN << " Then
                    Dim mesazhi As String
                    If _gjuha() = "mk" Then
                        mesazhi = "Ве молиме одите на ЛОГИН и логирајте со соодветна лозинка "
                        MsgBox(mesazhi, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    ElseIf _gjuha() = "sq" Then
                        mesazhi = "Ju lutemi shkoni në Ndihma - > LOGIN dhe p=rdorni passwordin përkatës "
                        MsgBox(mesazhi, MsgBoxStyle.Critical, "KUJDES !!!")
                    ElseIf _gjuha() = "tr" Then
                        mesazhi = "Lütfen GİRİŞ'e gidin ve uygun şifre ile giriş yapın. "
                        MsgBox(mesazhi, MsgBoxStyle.Critical, "KUJDES !!!")
                    Else
                        mesazhi = "Ве молиме одите на ЛОГИН и логирајте со соодветна лозинка "
                        MsgBox(mesazhi, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    End If
                Else
                    Dim forma As New Pos_Shitje
                    forma.ShowDialog()
                End If
        End Select
    End Sub
    Private Sub RadRibbonBarGroup2_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Pomos As New Pomos_Par_Prog
        Pomos.Show()
    End Sub

    ' CalriFen's copy wires RadButtonElement1 to the local-copy settings; Jalvelix's RadButtonElement1_Click
    ' (Mat_Kalkulacija) is not wired, so this one keeps the name the designer gives a second handler.
    Private Sub RadButtonElement1_Click_1(sender As Object, e As EventArgs) Handles RadButtonElement1.Click
        Dim forma As New Pomos_Settings
        forma.ShowDialog()
    End Sub

End Class
