' Sends a date and time chosen on this form to the fiscal device over a serial port. On load both
' pickers are filled with the current moment. The confirm button calls PromeniCas, which opens the
' port, writes the formatted value with command 0x3D and closes the port, depending on the
' configured device type. The form closes only after a successful write; on failure a warning
' appears in the language from _gjuha, and text comparison mode makes those language codes match
' case-insensitively.
Option Compare Text

Public Class MatEX_Fiscal_DataOra

    Private Sub btn_stavki_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_stavki.Click
        PromeniCas()
    End Sub

    ''' <summary>
    ''' Only device types 4, 1 and 6 are handled, and types 4 and 1 run identical code. For any
    ''' other type the button does nothing and the form stays open.
    ''' </summary>
    Sub PromeniCas()

        If My.Settings.Fiskalna_tip = 4 Then

            Dim Ecr As Accent.Ecr.Ecr = Nothing
            Try

                ' Builds "dd-MM-yy HH:mm:00", with the date from c_data and the hour and minute
                ' from c_Cas. The year has two digits and the seconds are always zero, so 9:05
                ' gives "09:05:00".
                Dim t_parametar As String = Format(c_data.Value, "dd") & "-" & Format(c_data.Value, "MM") & "-" & Format(c_data.Value, "yy") & " " & Format(c_Cas.Value, "HH") & ":" & Format(c_Cas.Value, "mm") & ":00"
                ' The port name is "COM" plus the configured number, so setting 3 gives "COM3",
                ' opened at the configured speed.
                Ecr = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)
                Ecr.OpenPort()
                Ecr.WriteCommand(&H3D, t_parametar) 'Command: == (61)     
                Ecr.ClosePort()

                ' Reached only after the write succeeded; on an exception the form stays open so
                ' the user can retry.
                Me.Close()

            Catch ex As Exception
                Try
                    ' Ecr is Nothing if the constructor threw. The inner Try keeps a failing close
                    ' from skipping the warning below.
                    If Ecr IsNot Nothing Then Ecr.ClosePort()
                Catch
                End Try
                ' If _gjuha returns neither code, no message is shown.
                Select Case _gjuha()
                    Case "mk"
                        MsgBox("Проблеми со фискалниот апарат, Ве молиме проверете го Фискалниот апарат, Кабелот, КОМ портот", vbCritical, "ВНИМАНИЕ !!!")
                    Case "sq"
                        MsgBox("Ju lutemi kontrolloni aparatin fiskal, Ndodhi ndonjë gabim ,  Kabli , COM porti ", vbCritical, "KUJDES !!!!")
                End Select
            End Try

        ElseIf My.Settings.Fiskalna_tip = 1 Then

            Dim Ecr As Accent.Ecr.Ecr = Nothing
            Try

                Dim t_parametar As String = Format(c_data.Value, "dd") & "-" & Format(c_data.Value, "MM") & "-" & Format(c_data.Value, "yy") & " " & Format(c_Cas.Value, "HH") & ":" & Format(c_Cas.Value, "mm") & ":00"
                Ecr = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)
                Ecr.OpenPort()
                Ecr.WriteCommand(&H3D, t_parametar) 'Command: == (61)     
                Ecr.ClosePort()

                Me.Close()

            Catch ex As Exception
                Try
                    If Ecr IsNot Nothing Then Ecr.ClosePort()
                Catch
                End Try
                Select Case _gjuha()
                    Case "mk"
                        MsgBox("Проблеми со фискалниот апарат, Ве молиме проверете го Фискалниот апарат, Кабелот, КОМ портот", vbCritical, "ВНИМАНИЕ !!!")
                    Case "sq"
                        MsgBox("Ju lutemi kontrolloni aparatin fiskal, Ndodhi ndonjë gabim ,  Kabli , COM porti ", vbCritical, "KUJDES !!!!")
                End Select
            End Try

        ElseIf My.Settings.Fiskalna_tip = 6 Then

            Dim Ecr As Accent.Ecr.Ecr = Nothing
            Try

                Dim t_parametar As String = Format(c_data.Value, "dd") & "-" & Format(c_data.Value, "MM") & "-" & Format(c_data.Value, "yy") & " " & Format(c_Cas.Value, "HH") & ":" & Format(c_Cas.Value, "mm") & ":00"
                Ecr = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)
                Ecr.OpenPort()
                ' For type 6 the 0x3D write is preceded by 0x21 and followed by 0x21 and then
                ' 0x3F, each with an empty argument.
                Ecr.WriteCommand(&H21, "")
                Ecr.WriteCommand(&H3D, t_parametar) '                          == (61)
                Ecr.WriteCommand(&H21, "")
                Ecr.WriteCommand(&H3F, "")
                Ecr.ClosePort()

                Me.Close()

            Catch ex As Exception
                Try
                    If Ecr IsNot Nothing Then Ecr.ClosePort()
                Catch
                End Try
                Select Case _gjuha()
                    Case "mk"
                        MsgBox("Проблеми со фискалниот апарат, Ве молиме проверете го Фискалниот апарат, Кабелот, КОМ портот", vbCritical, "ВНИМАНИЕ !!!")
                    Case "sq"
                        MsgBox("Ju lutemi kontrolloni aparatin fiskal, Ndodhi ndonjë gabim ,  Kabli , COM porti ", vbCritical, "KUJDES !!!!")
                End Select
            End Try

        End If


    End Sub

    Private Sub MatEX_Fiscal_DataOra_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Types 3 and 5 only get a notice that date and time are set on the device itself.
        ' PromeniCas has no branch for them, so confirming sends nothing.
        If My.Settings.Fiskalna_tip = 3 Or My.Settings.Fiskalna_tip = 5 Then

            Dim myMessage As String = ""
            Select Case _gjuha()
                Case "mk"
                    myMessage = "За Избраниот Фискален Апарат, Датумот и Часот се сетираат во Апаратот"
                Case "sq"
                    myMessage = "Per Aparatin fiskal te Zgjedhur, Daten dhe Oren mund te rregulloni te Aparati Fiskal"
            End Select

            Dim t_data As Date = Now
            c_data.Value = Format(t_data, "dd.MM.yyyy")
            c_Cas.Value = Format(t_data, "HH:mm")
            MsgBox(myMessage)
        Else

            Dim t_data As Date = Now
            c_data.Value = Format(t_data, "dd.MM.yyyy")
            c_Cas.Value = Format(t_data, "HH:mm")

        End If



    End Sub

    ''' <summary>
    ''' Cancel closes the form without contacting the device.
    ''' </summary>
    Private Sub btn_otkazi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_otkazi.Click
        Me.Close()
    End Sub
End Class
