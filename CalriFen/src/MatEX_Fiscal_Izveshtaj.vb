' Lets the user print a report on the fiscal register chosen in the settings, and then closes the
' form. The button handler checks the single option and calls print_Bez. print_Bez branches on
' My.Settings.Fiskalna_tip. Model 2 passes a fixed string to _FileIN_Fiskalna and then calls
' _Print_Fiskalna_File, models 1, 3, 4, 6 and 7 talk to an Accent.Ecr.Ecr on the configured COM
' port, and model 5 uses the DunaComputers clsRazvigorec driver. Each branch catches its own
' device errors and shows a message in the language from _gjuha(), and Option Compare Text makes
' those language checks case-insensitive.
Option Compare Text

Public Class MatEX_Fiscal_Izveshtaj

    Private Sub MatEX_Fiscal_Izveshtaj_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Selecting the option here means the print button works at once, without the user
        ' choosing anything first.
        opt_sel.Value = 0
    End Sub

    Private Sub btn_stavki_Click(sender As System.Object, e As System.EventArgs) Handles btn_stavki.Click
        ' Value is an Object. The only item's DataValue is the string "0", and Load sets the
        ' integer 0; both match Case 0. Any other value prints nothing and leaves the form open.
        Select Case opt_sel.Value
            Case 0
                print_Bez()
                ' The form closes even when printing failed, because print_Bez catches and reports
                ' the errors itself.
                Me.Close()

        End Select
    End Sub

    ''' <summary>
    ''' Public because it has no modifier. The device calls in every branch are inside a Try, so a
    ''' device failure ends in a message box rather than reaching btn_stavki_Click.
    ''' </summary>
    Sub print_Bez()

        ' Fiskalna_tip picks the register model. For 0 or any value not listed, nothing is sent
        ' and no message is shown.
        Select Case My.Settings.Fiskalna_tip

            Case 0


            Case 2
                Try


                    Dim Fiskalna_Fajll_Content As String
                    Fiskalna_Fajll_Content = "@E3"
                    ' The content must reach _FileIN_Fiskalna before _Print_Fiskalna_File runs. If
                    ' the first call throws, the second is skipped and control goes straight to
                    ' the Catch.
                    _FileIN_Fiskalna(Fiskalna_Fajll_Content)
                    _Print_Fiskalna_File()

                Catch ex As Exception
                    ' Option Compare Text makes this match case-insensitive. A language other than
                    ' mk or sq shows no message at all.
                    Select Case _gjuha()
                        Case "mk"
                            MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                        Case "sq"
                            MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    End Select
                End Try


            Case 4
                'Ecr sa Nje port qe levizin komandat
                Dim ecr As Accent.Ecr.Ecr

                ' ecr is declared outside the Try so that the Catch can reach it. If the
                ' constructor throws, ecr is still Nothing and the IsNot Nothing test below skips
                ' ClosePort.
                Try

                    ' The port number is appended to "COM", so a setting of 3 opens "COM3".
                    ecr = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)

                    ' The port stays open from here until ClosePort. On success it is closed in
                    ' line; on failure the Catch closes it.
                    ecr.OpenPort()

                    ecr.WriteCommand(&H45, "3")

                    ecr.ClosePort()

                Catch ex As Exception
                    Try
                        ' The error may have happened after OpenPort, so the port is closed here.
                        ' An error from ClosePort itself is swallowed so that the message below is
                        ' still shown.
                        If ecr IsNot Nothing Then ecr.ClosePort()
                    Catch
                    End Try
                    Select Case _gjuha()
                        Case "mk"
                            MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                        Case "sq"
                            MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    End Select
                End Try

            ' Case 1 sends exactly the same commands as case 4.
            Case 1
                'Ecr sa Nje port qe levizin komandat
                Dim ecr As Accent.Ecr.Ecr

                Try

                    ecr = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)

                    ecr.OpenPort()

                    ' This is the same command and argument "3" as case 4, so both settings print
                    ' the same way.
                    ecr.WriteCommand(&H45, "3")

                    ecr.ClosePort()

                Catch ex As Exception
                    Try
                        If ecr IsNot Nothing Then ecr.ClosePort()
                    Catch
                    End Try
                    Select Case _gjuha()
                        Case "mk"
                            MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                        Case "sq"
                            MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    End Select
                End Try

            Case 6

                Dim ecr As Accent.Ecr.Ecr

                Try

                    ecr = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)

                    ecr.OpenPort()
                    ' Cases 6 and 7 send the same command sequence. Only the two header texts
                    ' differ, in Macedonian and Albanian wording.
                    ecr.WriteCommand(&H21, "")
                    ' The commands go in a fixed order on one open port: &H21 with an empty
                    ' argument, then the two centred header lines, then &H45 with "2" instead of
                    ' the "3" used by cases 1 and 4.
                    ecr.WriteCommand(&H2F, TextCenter("KONTROLEN", 20))
                    ecr.WriteCommand(&H23, TextCenter("IZVESHTAJ", 20))
                    ecr.WriteCommand(&H45, "2")
                    ecr.ClosePort()

                Catch ex As Exception
                    Try
                        If ecr IsNot Nothing Then ecr.ClosePort()
                    Catch
                    End Try
                    ' Cases 3, 5, 6 and 7 show this longer message, which asks the user to check
                    ' the cable and COM port. Cases 1, 2 and 4 show the shorter one.
                    Select Case _gjuha()
                        Case "mk"
                            MsgBox("Проблеми со фискалниот апарат, Ве молиме проверете го Фискалниот апарат, Кабелот, КОМ портот", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                        Case "sq"
                            MsgBox("Ju lutemi kontrolloni aparatin fiskal, Ndodhi ndonjë gabim ,  Kabli , COM porti ", MsgBoxStyle.Critical, "KUJDES !!!!")
                    End Select
                End Try


            Case 5
                ' This driver takes the bare port number instead of a "COM" string, and
                ' Fiskalna_Speed is not passed.
                Dim COM_PORTI As Integer = My.Settings.Fiskalna_ComPort
                Try
                Dim NovaFiskalna As New DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec(COM_PORTI)
                ' Both dates are Date.MinValue, so the driver gets no real date range from this
                ' form. No close or dispose call is made on NovaFiskalna afterwards.
                NovaFiskalna.Izvestaj_X(Date.MinValue, Date.MinValue)
                Catch ex As Exception
                    Select Case _gjuha()
                        Case "mk"
                            MsgBox("Проблеми со фискалниот апарат, Ве молиме проверете го Фискалниот апарат, Кабелот, КОМ портот", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                        Case "sq"
                            MsgBox("Ju lutemi kontrolloni aparatin fiskal, Ndodhi ndonjë gabim ,  Kabli , COM porti ", MsgBoxStyle.Critical, "KUJDES !!!!")
                    End Select
                End Try

            Case 3

                Dim ecr As Accent.Ecr.Ecr

                Try
                ecr = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)

                ecr.OpenPort()

                ' Here ClosePort sits in a Finally, so the port is closed whether or not
                ' WriteCommand succeeds, and the exception still reaches the outer Catch. If the
                ' constructor or OpenPort throws, no close is attempted.
                Try
                ' The argument is the letter X followed by a tab character, unlike the bare digits
                ' sent by the other Accent models.
                ecr.WriteCommand(&H45, "X" & vbTab)
                Finally
                ecr.ClosePort()
                End Try
                Catch ex As Exception
                    Select Case _gjuha()
                        Case "mk"
                            MsgBox("Проблеми со фискалниот апарат, Ве молиме проверете го Фискалниот апарат, Кабелот, КОМ портот", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                        Case "sq"
                            MsgBox("Ju lutemi kontrolloni aparatin fiskal, Ndodhi ndonjë gabim ,  Kabli , COM porti ", MsgBoxStyle.Critical, "KUJDES !!!!")
                    End Select
                End Try

            Case 7
                Dim ecr As Accent.Ecr.Ecr

                Try
                    ' The same port string and speed settings are used as in every other Accent
                    ' branch, so one COM setting serves all those models.
                    ecr = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)

                    ecr.OpenPort()
                    ecr.WriteCommand(&H21, "")
                    ecr.WriteCommand(&H2F, TextCenter("RAPORT", 20))
                    ecr.WriteCommand(&H23, TextCenter("KONTROLLUES", 20))
                    ecr.WriteCommand(&H45, "2")
                    ' ClosePort runs here only when every command succeeded. A failure part way
                    ' through leaves the port to the Catch below.
                    ecr.ClosePort()
                Catch ex As Exception
                    Try
                        ' The port is closed on the error path just as in cases 1, 4 and 6, and
                        ' any error from that close is ignored.
                        If ecr IsNot Nothing Then ecr.ClosePort()
                    Catch
                    End Try
                    Select Case _gjuha()
                        Case "mk"
                            MsgBox("Проблеми со фискалниот апарат, Ве молиме проверете го Фискалниот апарат, Кабелот, КОМ портот", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                        Case "sq"
                            MsgBox("Ju lutemi kontrolloni aparatin fiskal, Ndodhi ndonjë gabim ,  Kabli , COM porti ", MsgBoxStyle.Critical, "KUJDES !!!!")
                    End Select
                End Try

        End Select


    End Sub

    Private Sub btn_otkazi_Click(sender As System.Object, e As System.EventArgs) Handles btn_otkazi.Click
        ' Closes the form without calling print_Bez, so nothing is sent to the register.
        Me.Close()
    End Sub
End Class
