' Shows a small dialog where the user enters an amount that is then sent to the fiscal device
' chosen by the Fiskalna_tip setting. Enter moves focus from field to field, and the Continue
' button calls Sluzben_Vlez and then closes the form. Sluzben_Vlez picks one branch per device
' type. Each branch either passes a command string to the shared file helpers or opens a serial
' port, writes one or more commands and closes the port. Every branch catches its own errors and
' shows a warning in the language returned by _gjuha, so nothing propagates to the caller. Option
' Compare Text makes the language checks case-insensitive.
Option Compare Text

Public Class MatEX_Fiscal_SluzbenVlezPari
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal _
        keyData As System.Windows.Forms.Keys) As Boolean

        ' When either button has focus, False leaves Enter to normal processing, so the focused
        ' button is activated instead of being turned into a Tab.
        If btn_prodolzi.Focused = True Or btn_otkazi.Focused = True Then
            Return False
        End If
        ' Enter on any other control is replaced by a Tab keystroke and reported as handled. Any
        ' other key falls through to the end and returns the default False, leaving it unhandled
        ' here.
        If keyData = Windows.Forms.Keys.Enter Then
            SendKeys.Send("{Tab}")
            Return True
        End If

    End Function

    Private Sub MatEX_Fiscal_SluzbenVlezPari_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The amount field gets focus when the form opens, so the user can type straight away.
        t_iznos.Focus()
        t_iznos.Select()
    End Sub


    Public Sub Sluzben_Vlez()

        ' A setting value without a matching Case, and Case 0, sends nothing and shows no message.
        Select Case My.Settings.Fiskalna_tip

            Case 0 'Za Nema Fiskalen Aparat

            Case 2 'Za Sharp FTP 350
                Dim Sl_Vlez As String

                Try
                    ' The command is the literal prefix followed by the amount's string form, for
                    ' example 500 gives "CF500". It is handed to the file helpers, and the print
                    ' step runs only if the write step did not throw.
                    Sl_Vlez = "CF" & t_iznos.Value
                    _FileIN_Fiskalna(Sl_Vlez)

                    _Print_Fiskalna_File()

                Catch ex As Exception
                    Dim _jaz_saat = _gjuha()

                    If _jaz_saat = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    ElseIf _jaz_saat = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    End If
                End Try

            Case 4 'Za Custom Aparat
                Dim fp As Accent.Ecr.Ecr = Nothing
                Try
                    ' The port name is built from the numeric setting, so port 3 becomes "COM3",
                    ' and it is opened at the configured speed.
                    fp = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)

                    fp.OpenPort()
                    ' The amount's string form is sent unchanged as the command data. A negative
                    ' value keeps its minus sign.
                    fp.WriteCommand(&H46, t_iznos.Value.ToString)
                    fp.ClosePort()

                Catch ex As Exception
                    ' The port is closed in its own Try so that a failing close cannot stop the
                    ' warning from appearing. fp stays Nothing if the constructor itself threw.
                    Try
                        If fp IsNot Nothing Then fp.ClosePort()
                    Catch
                    End Try
                    Dim _jaz_saat = _gjuha()

                    If _jaz_saat = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    ElseIf _jaz_saat = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    End If

                End Try

            ' This branch is identical to Case 4: the same port setup, the same single command and
            ' the same error handling.
            Case 1

                Dim fp As Accent.Ecr.Ecr = Nothing
                Try
                    fp = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)

                    fp.OpenPort()
                    fp.WriteCommand(&H46, t_iznos.Value.ToString)
                    fp.ClosePort()

                Catch ex As Exception
                    Try
                        If fp IsNot Nothing Then fp.ClosePort()
                    Catch
                    End Try
                    Dim _jaz_saat = _gjuha()

                    If _jaz_saat = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    ElseIf _jaz_saat = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    End If

                End Try

            Case 6 'Za Datecs 1109F

                Dim _Datecs As Accent.Ecr.Ecr = Nothing
                Try

                    _Datecs = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)

                    _Datecs.OpenPort()
                    ' Four commands are sent in order over one open port. Both text lines are
                    ' centred to 20 characters, and the last command carries the amount.
                    _Datecs.WriteCommand(&H21, "")
                    _Datecs.WriteCommand(&H2F, TextCenter("SLUZBEN VNES", 20))
                    _Datecs.WriteCommand(&H23, TextCenter(t_iznos.Value, 20))
                    _Datecs.WriteCommand(&H46, t_iznos.Value.ToString)
                    _Datecs.ClosePort()

                Catch ex As Exception
                    Try
                        If _Datecs IsNot Nothing Then _Datecs.ClosePort()
                    Catch
                    End Try
                    Dim _jaz_saat = _gjuha()

                    If _jaz_saat = "mk" Then
                        MsgBox("Проблеми со фискалниот апарат, Ве молиме проверете го Фискалниот апарат, Кабелот, КОМ портот", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    ElseIf _jaz_saat = "sq" Then
                        MsgBox("Ju lutemi kontrolloni aparatin fiskal, Ndodhi ndonjë gabim ,  Kabli , COM porti ", MsgBoxStyle.Critical, "KUJDES !!!!")
                    End If
                End Try

            Case 5
                Dim _port As Integer

                _port = My.Settings.Fiskalna_ComPort
                Try
                    ' This device object takes the numeric port setting directly, not a "COM"
                    ' name, and no port is explicitly opened or closed here.
                    Dim oRazvigorec As New DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec(_port)

                    ' Assigning the amount to an Integer rounds away any fraction before it is
                    ' sent.
                    Dim amount As Integer = t_iznos.Value

                    ' The sign chooses the operation: -150 becomes CacheOut(150), while 0 is not
                    ' greater than zero and so goes to CacheOut(0).
                    If amount > 0 Then
                        oRazvigorec.CacheIn(amount, DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.PaymentType.Cash) 'plus
                    Else
                        amount = amount * -1
                        oRazvigorec.CacheOut(amount, DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.PaymentType.Cash) 'minus
                    End If
                Catch ex As Exception
                    Dim _jaz_saat = _gjuha()

                    If _jaz_saat = "mk" Then
                        MsgBox("Проблеми со фискалниот апарат, Ве молиме проверете го Фискалниот апарат, Кабелот, КОМ портот", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    ElseIf _jaz_saat = "sq" Then
                        MsgBox("Ju lutemi kontrolloni aparatin fiskal, Ndodhi ndonjë gabim ,  Kabli , COM porti ", MsgBoxStyle.Critical, "KUJDES !!!!")
                    End If
                End Try

            Case 3 'Za Eltrade ET-1000CR
                ' Here the amount stays a Double, so fractions survive. Only its sign is turned
                ' into a leading flag.
                Dim ammount As Double = t_iznos.Value

                If ammount < 0 Then
                    ammount = ammount * (-1)
                    Dim fp As Accent.Ecr.Ecr = Nothing
                    Try
                        fp = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)

                        fp.OpenPort()
                        ' For -250 the data becomes "1", a tab, "250" and a trailing tab. The
                        ' number is formatted with the current culture's conversion.
                        fp.WriteCommand(&H46, "1" & vbTab & ammount & vbTab)
                        fp.ClosePort()

                    Catch ex As Exception
                        Try
                            If fp IsNot Nothing Then fp.ClosePort()
                        Catch
                        End Try
                        Dim _jaz_saat = _gjuha()

                        If _jaz_saat = "mk" Then
                            MsgBox("Проблеми со фискалниот апарат, Ве молиме проверете го Фискалниот апарат, Кабелот, КОМ портот", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                        ElseIf _jaz_saat = "sq" Then
                            MsgBox("Ju lutemi kontrolloni aparatin fiskal, Ndodhi ndonjë gabim ,  Kabli , COM porti ", MsgBoxStyle.Critical, "KUJDES !!!!")
                        End If
                    End Try
                Else
                    Dim fp As Accent.Ecr.Ecr = Nothing
                    Try
                        fp = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)

                        fp.OpenPort()
                        ' Zero and positive amounts use flag "0", so 300 is sent as "0", a tab,
                        ' "300" and a tab.
                        fp.WriteCommand(&H46, "0" & vbTab & ammount & vbTab)
                        fp.ClosePort()

                    Catch ex As Exception
                        Try
                            If fp IsNot Nothing Then fp.ClosePort()
                        Catch
                        End Try
                        Dim _jaz_saat = _gjuha()

                        If _jaz_saat = "mk" Then
                            MsgBox("Проблеми со фискалниот апарат, Ве молиме проверете го Фискалниот апарат, Кабелот, КОМ портот", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                        ElseIf _jaz_saat = "sq" Then
                            MsgBox("Ju lutemi kontrolloni aparatin fiskal, Ndodhi ndonjë gabim ,  Kabli , COM porti ", MsgBoxStyle.Critical, "KUJDES !!!!")
                        End If
                    End Try
                End If

            Case 7 'Za Datecs 350F
                Dim _Datecs As Accent.Ecr.Ecr = Nothing
                Try

                    _Datecs = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)

                    _Datecs.OpenPort()
                    _Datecs.WriteCommand(&H21, "")
                    ' This branch sends the same four-command sequence as Case 6, with only the
                    ' centred header text changed.
                    _Datecs.WriteCommand(&H2F, TextCenter("PARA ZYRTARE", 20))
                    _Datecs.WriteCommand(&H23, TextCenter(t_iznos.Value, 20))
                    _Datecs.WriteCommand(&H46, t_iznos.Value.ToString)
                    _Datecs.ClosePort()
                Catch ex As Exception
                    Try
                        If _Datecs IsNot Nothing Then _Datecs.ClosePort()
                    Catch
                    End Try
                    Dim _jaz_saat = _gjuha()

                    If _jaz_saat = "mk" Then
                        MsgBox("Проблеми со фискалниот апарат, Ве молиме проверете го Фискалниот апарат, Кабелот, КОМ портот", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    ElseIf _jaz_saat = "sq" Then
                        MsgBox("Ju lutemi kontrolloni aparatin fiskal, Ndodhi ndonjë gabim ,  Kabli , COM porti ", MsgBoxStyle.Critical, "KUJDES !!!!")
                    End If
                End Try
        End Select

    End Sub

    Private Sub btn_prodolzi_Click(sender As System.Object, e As System.EventArgs) Handles btn_prodolzi.Click
        ' Errors are caught inside Sluzben_Vlez for every case. After a caught failure the
        ' warning is shown and the dialog still closes.
        Sluzben_Vlez()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel closes the dialog without sending anything to the device.
    ''' </summary>
    Private Sub btn_otkazi_Click(sender As System.Object, e As System.EventArgs) Handles btn_otkazi.Click
        Me.Close()
    End Sub
End Class
