' Lets the user pick a date range and prints a short or detailed fiscal-memory report on whichever
' fiscal device the settings name. The caller sets Par_llojforme before the form loads. The Load
' handler then calls fillimiformes, which fills in the default range and picks captions in the
' language returned by _gjuha(). The continue button passes the two editor dates to print_Skraten
' or print_Detalen. Each of those switches on My.Settings.Fiskalna_tip to reach the device through
' a command file, an Accent.Ecr.Ecr serial port or the Razvigorec library. Option Compare Text
' makes every string Select Case in the file case-insensitive, so "skraten" or "MK" match too.
Option Compare Text
Public Class MatEX_Fiscal_Skraten_Izveshtaj
    ''' <summary>
    ''' Backing field for Par_llojforme. It is read both when the form loads and when the continue
    ''' button is clicked. It should hold "Skraten" or "Detalen"; any other value leaves the
    ''' designer captions in place and makes the continue button do nothing.
    ''' </summary>
    Private _Par_llojForme As String
    ''' <summary>
    ''' Captions are chosen only here, once, so Par_llojforme must be set before the form is shown.
    ''' Setting it later does not relabel the form unless fillimiformes is called again.
    ''' </summary>
    Private Sub MatEX_Fiscal_Skraten_Izveshtaj_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        fillimiformes()
    End Sub

    ''' <summary>
    ''' Resets both date editors and relabels the form. Because it is public, calling it again after
    ''' changing Par_llojforme or the language reapplies both.
    ''' </summary>
    Public Sub fillimiformes()
        Dim vardate As String = "01."
        Dim varmuaj As String = Now.Month
        Dim varviti As Date = Now
        Dim toda As Date
        ' Builds a string of the form "01." + month + "." + year and converts it implicitly to a
        ' Date. The month is not zero-padded, so in month 3 the string starts "01.3.". The result
        ' is the first day of the current month only when the current culture reads the string as
        ' day, month, year.
        toda = vardate & varmuaj & "." & varviti.Year
        c_od.Value = toda
        ' Today has no time part, so the default range runs from the first of this month to today.
        c_do.Value = Today

        ' A value other than the two cases below leaves every caption as the designer set it.
        Select Case Par_llojforme
            Case "Skraten"
                ' Only the codes "mk" and "sq" change the captions; any other code from _gjuha()
                ' leaves the designer text.
                Select Case _gjuha()
                    Case "mk"
                        lbl_Texti.Text = "Скратен извештај од Фискална Меморија"
                        lbl_Od.Text = "Од Датум :"
                        lbl_Do.Text = "До Датум :"
                        Me.Text = "Скратен извештај од Фискална Меморија"
                        b_prodolzi.Text = "Продолжи"
                        b_otkazi.Text = "Откажи"
                    Case "sq"
                        lbl_Texti.Text = "Raport i shkurtë nga Memorja Fiskale"
                        lbl_Od.Text = "nga Data :"
                        lbl_Do.Text = "deri Data :"
                        Me.Text = "Raport i shkurtë nga Memorja Fiskale"
                        b_prodolzi.Text = "Vazhdo"
                        b_otkazi.Text = "Anulo"
                End Select
            ' Same controls as the short branch: the field labels and button texts are identical,
            ' and only the title and window caption differ.
            Case "Detalen"
                Select Case _gjuha()
                    Case "mk"
                        lbl_Texti.Text = "Детален извештај од Фискална Меморија"
                        lbl_Od.Text = "Од Датум :"
                        lbl_Do.Text = "До Датум :"
                        Me.Text = "Детален извештај од Фискална Меморија"
                        b_prodolzi.Text = "Продолжи"
                        b_otkazi.Text = "Откажи"
                    Case "sq"
                        lbl_Texti.Text = "Raport Detal nga Memorja Fiskale"
                        lbl_Od.Text = "nga Data :"
                        lbl_Do.Text = "deri Data :"
                        Me.Text = "Raport Detal nga Memorja Fiskale"
                        b_prodolzi.Text = "Vazhdo"
                        b_otkazi.Text = "Anulo"
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Sends the short-report command for the configured model. Serial models use command 79 and
    ''' the file model uses the prefix "7O". print_Detalen uses 94 and "7^" in the same places, so
    ''' change each pair together. Errors are shown as a message box and not rethrown.
    ''' </summary>
    Public Sub print_Skraten(ByVal OdData As Date, ByVal dodata As Date)
        ' Codes 0 to 7 each have a branch and there is no Case Else. Any other value sends nothing
        ' and shows no message, and the click handler still closes the form.
        Select Case My.Settings.Fiskalna_tip
            ' No device configured: nothing is sent or shown.
            Case 0 'Asnje 

            Case 2 '2 come modeli i aparatit Eurosoft me File
                Try
                    ' Each date becomes six digits, DDMMYY. For example, dd=05, MM=11, yy=23 gives
                    ' "051123", and a range ending on dd=30 of the same month gives the file line
                    ' "7O051123,301123".
                    Dim teksti_OD As String = Format(OdData, "dd") + Format(OdData, "MM") + Format(OdData, "yy")
                    Dim teksti_DO As String = Format(dodata, "dd") + Format(dodata, "MM") + Format(dodata, "yy")
                    Dim pergatit_file As String = "7O" & teksti_OD & "," & teksti_DO
                    ' The command text is handed to _FileIN_Fiskalna first and
                    ' _Print_Fiskalna_File is called only after it returns. An exception from
                    ' either call skips the rest and lands in the Catch below.
                    _FileIN_Fiskalna(pergatit_file)
                    _Print_Fiskalna_File()
                Catch ex As Exception
                    Select Case _gjuha()
                        Case "mk"
                            MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                        Case "sq"
                            MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    End Select

                End Try

            Case 4 '4 Eurosoft
                Dim teksti_OD As String = Format(OdData, "dd") + Format(OdData, "MM") + Format(OdData, "yy")
                Dim teksti_DO As String = Format(dodata, "dd") + Format(dodata, "MM") + Format(dodata, "yy")

                ' Starts as Nothing so the Catch can tell whether the constructor got far enough
                ' to have a port worth closing.
                Dim myComm As Accent.Ecr.Ecr = Nothing
                Try
                    ' The port name is "COM" followed by the setting, so a setting of 3 opens
                    ' "COM3" at the baud rate in Fiskalna_Speed.
                    myComm = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)
                    myComm.OpenPort()
                    myComm.WriteCommand(79, teksti_OD & "," & teksti_DO)
                    ' On success the port is closed here. If OpenPort or WriteCommand throws, this
                    ' line is skipped and the Catch closes the port instead.
                    myComm.ClosePort()
                Catch ex As Exception
                    ' The close is wrapped in its own empty Try so that a second failure while
                    ' closing cannot stop the message box from appearing.
                    Try
                        If myComm IsNot Nothing Then myComm.ClosePort()
                    Catch
                    End Try
                    Select Case _gjuha()
                        Case "mk"
                            MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                        Case "sq"
                            MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    End Select
                End Try
            ' Sends exactly the same command and argument as the Eurosoft serial branch above.
            Case 1 '1 Eurotronic
                Dim teksti_OD As String = Format(OdData, "dd") + Format(OdData, "MM") + Format(OdData, "yy")
                Dim teksti_DO As String = Format(dodata, "dd") + Format(dodata, "MM") + Format(dodata, "yy")

                Dim myComm As Accent.Ecr.Ecr = Nothing
                Try
                    myComm = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)
                    myComm.OpenPort()
                    myComm.WriteCommand(79, teksti_OD & "," & teksti_DO)
                    myComm.ClosePort()
                Catch ex As Exception
                    Try
                        If myComm IsNot Nothing Then myComm.ClosePort()
                    Catch
                    End Try
                    Select Case _gjuha()
                        Case "mk"
                            MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                        Case "sq"
                            MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    End Select
                End Try
            Case 6 '6 Binea
                Dim myComm As Accent.Ecr.Ecr = Nothing
                Try
                    Dim teksti_OD As String = Format(OdData, "dd") + Format(OdData, "MM") + Format(OdData, "yy")
                    Dim teksti_DO As String = Format(dodata, "dd") + Format(dodata, "MM") + Format(dodata, "yy")
                    myComm = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)
                    myComm.OpenPort()
                    ' Three commands go out before the report command, in this order. The two text
                    ' commands carry "SKRATEN" and "IZVESHTAJ", each centred by TextCenter to a
                    ' width of 20. Only then does command 79 send the date range.
                    myComm.WriteCommand(33, "")
                    myComm.WriteCommand(47, TextCenter("SKRATEN", 20))
                    myComm.WriteCommand(35, TextCenter("IZVESHTAJ", 20))
                    myComm.WriteCommand(79, teksti_OD & "," & teksti_DO)
                    myComm.ClosePort()
                Catch ex As Exception
                    Try
                        If myComm IsNot Nothing Then myComm.ClosePort()
                    Catch
                    End Try
                    Select Case _gjuha()
                        Case "mk"
                            MsgBox("Проблеми со фискалниот апарат, Ве молиме проверете го Фискалниот апарат, Кабелот, КОМ портот", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                        Case "sq"
                            MsgBox("Ju lutemi kontrolloni aparatin fiskal, Ndodhi ndonjë gabim ,  Kabli , COM porti ", MsgBoxStyle.Critical, "KUJDES !!!!")
                    End Select
                End Try
            ' This model takes the dates from the two editors, not from the parameters, so dates
            ' passed in by other callers are ignored here. Errors are shown as a message box, as
            ' on the other branches.
            Case 5 '5 Razvigorec
                Try
                ' This library takes the port as a plain integer, with no "COM" prefix and no
                ' speed setting, unlike the Accent.Ecr.Ecr branches.
                Dim port As Integer
                port = My.Settings.Fiskalna_ComPort
                Dim [myClass] As New DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec(port)
                Dim vOd As Date
                Dim vDo As Date
                ' CDate converts each editor value to a Date before it is passed as the period
                ' bounds.
                vOd = CDate(c_od.Value)
                vDo = CDate(c_do.Value)
                [myClass].Izvestaj_Periodicen(vOd, vDo)
                Catch ex As Exception
                    Select Case _gjuha()
                        Case "mk"
                            MsgBox("Проблеми со фискалниот апарат, Ве молиме проверете го Фискалниот апарат, Кабелот, КОМ портот", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                        Case "sq"
                            MsgBox("Ju lutemi kontrolloni aparatin fiskal, Ndodhi ndonjë gabim ,  Kabli , COM porti ", MsgBoxStyle.Critical, "KUJDES !!!!")
                    End Select
                End Try
            ' Daisy is the one model whose short report uses 94, the same command number the
            ' detailed report uses. The two differ only in the leading flag of the argument.
            Case 3 '3 Daisy
                Dim myComm As Accent.Ecr.Ecr = Nothing
                Try
                    Dim teksti_OD As String = Format(OdData, "dd") + Format(OdData, "MM") + Format(OdData, "yy")
                    Dim teksti_DO As String = Format(dodata, "dd") + Format(dodata, "MM") + Format(dodata, "yy")
                    myComm = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)
                    myComm.OpenPort()
                    ' The fields are tab-separated with a trailing tab after the last one, and the
                    ' flag is "0" here. With the dates from the earlier example the argument is
                    ' "0", TAB, "051123", TAB, "301123", TAB.
                    myComm.WriteCommand(94, "0" & vbTab & teksti_OD & vbTab & teksti_DO & vbTab)
                    myComm.ClosePort()
                Catch ex As Exception
                    Try
                        If myComm IsNot Nothing Then myComm.ClosePort()
                    Catch
                    End Try
                    Select Case _gjuha()
                        Case "mk"
                            MsgBox("Проблеми со фискалниот апарат, Ве молиме проверете го Фискалниот апарат, Кабелот, КОМ портот", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                        Case "sq"
                            MsgBox("Ju lutemi kontrolloni aparatin fiskal, Ndodhi ndonjë gabim ,  Kabli , COM porti ", MsgBoxStyle.Critical, "KUJDES !!!!")
                    End Select
                End Try
            ' Follows the same three-command preamble as Binea, but the header text is Albanian.
            Case 7 ' 7 Geletron
                Dim myComm As Accent.Ecr.Ecr = Nothing
                Try
                    Dim teksti_OD As String = Format(OdData, "dd") + Format(OdData, "MM") + Format(OdData, "yy")
                    Dim teksti_DO As String = Format(dodata, "dd") + Format(dodata, "MM") + Format(dodata, "yy")
                    myComm = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)
                    myComm.OpenPort()
                    ' The header lines are "RAPORT I" and "SHKURTE", each centred to a width of
                    ' 20, and they precede command 79.
                    myComm.WriteCommand(33, "")
                    myComm.WriteCommand(47, TextCenter("RAPORT I", 20))
                    myComm.WriteCommand(35, TextCenter("SHKURTE", 20))
                    myComm.WriteCommand(79, teksti_OD & "," & teksti_DO)
                    myComm.ClosePort()
                Catch ex As Exception
                    Try
                        If myComm IsNot Nothing Then myComm.ClosePort()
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
    ''' <summary>
    ''' Sends the detailed report and mirrors print_Skraten branch for branch, using command 94 and
    ''' the file prefix "7^". There is no Case 5, so with the Razvigorec model selected it sends
    ''' nothing and shows nothing. For Daisy the argument flag is "1" instead of "0", and the Binea
    ''' and Geletron header lines change to their detailed wording. As in the short version, every
    ''' device error is caught and shown as a message box in the current language, and nothing is
    ''' rethrown.
    ''' </summary>
    Public Sub print_Detalen(ByVal OdData As Date, ByVal dodata As Date)
        Select Case My.Settings.Fiskalna_tip
            Case 0 'Asnje 

            Case 2 '2 come modeli i aparatit Eurosoft me File
                Try
                    Dim teksti_OD As String = Format(OdData, "dd") + Format(OdData, "MM") + Format(OdData, "yy")
                    Dim teksti_DO As String = Format(dodata, "dd") + Format(dodata, "MM") + Format(dodata, "yy")
                    ' Same DDMMYY,DDMMYY layout as the short report; only the two-character prefix
                    ' differs.
                    Dim pergatit_file As String = "7^" & teksti_OD & "," & teksti_DO
                    _FileIN_Fiskalna(pergatit_file)
                    _Print_Fiskalna_File()
                Catch ex As Exception
                    Select Case _gjuha()
                        Case "mk"
                            MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                        Case "sq"
                            MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    End Select

                End Try

            Case 4 '4 Eurosoft
                Dim teksti_OD As String = Format(OdData, "dd") + Format(OdData, "MM") + Format(OdData, "yy")
                Dim teksti_DO As String = Format(dodata, "dd") + Format(dodata, "MM") + Format(dodata, "yy")

                Dim myComm As Accent.Ecr.Ecr = Nothing
                Try
                    myComm = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)
                    myComm.OpenPort()
                    ' Same argument as the short report on this model; only the command number
                    ' changes.
                    myComm.WriteCommand(94, teksti_OD & "," & teksti_DO)
                    myComm.ClosePort()
                Catch ex As Exception
                    Try
                        If myComm IsNot Nothing Then myComm.ClosePort()
                    Catch
                    End Try
                    Select Case _gjuha()
                        Case "mk"
                            MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                        Case "sq"
                            MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    End Select
                End Try
            Case 1 '1 Eurotronic
                Dim teksti_OD As String = Format(OdData, "dd") + Format(OdData, "MM") + Format(OdData, "yy")
                Dim teksti_DO As String = Format(dodata, "dd") + Format(dodata, "MM") + Format(dodata, "yy")

                Dim myComm As Accent.Ecr.Ecr = Nothing
                Try
                    myComm = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)
                    myComm.OpenPort()
                    myComm.WriteCommand(94, teksti_OD & "," & teksti_DO)
                    myComm.ClosePort()
                Catch ex As Exception
                    Try
                        If myComm IsNot Nothing Then myComm.ClosePort()
                    Catch
                    End Try
                    Select Case _gjuha()
                        Case "mk"
                            MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                        Case "sq"
                            MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    End Select
                End Try
            Case 6 '6 Binea
                Dim myComm As Accent.Ecr.Ecr = Nothing
                Try
                    Dim teksti_OD As String = Format(OdData, "dd") + Format(OdData, "MM") + Format(OdData, "yy")
                    Dim teksti_DO As String = Format(dodata, "dd") + Format(dodata, "MM") + Format(dodata, "yy")
                    myComm = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)
                    myComm.OpenPort()
                    myComm.WriteCommand(33, "")
                    ' The header lines become "DETALEN" and "IZVESHTAJ", centred to a width of 20,
                    ' still sent before the report command.
                    myComm.WriteCommand(47, TextCenter("DETALEN", 20))
                    myComm.WriteCommand(35, TextCenter("IZVESHTAJ", 20))
                    myComm.WriteCommand(94, teksti_OD & "," & teksti_DO)
                    myComm.ClosePort()
                Catch ex As Exception
                    Try
                        If myComm IsNot Nothing Then myComm.ClosePort()
                    Catch
                    End Try
                    Select Case _gjuha()
                        Case "mk"
                            MsgBox("Проблеми со фискалниот апарат, Ве молиме проверете го Фискалниот апарат, Кабелот, КОМ портот", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                        Case "sq"
                            MsgBox("Ju lutemi kontrolloni aparatin fiskal, Ndodhi ndonjë gabim ,  Kabli , COM porti ", MsgBoxStyle.Critical, "KUJDES !!!!")
                    End Select
                End Try
            Case 3 '3 Daisy
                Dim myComm As Accent.Ecr.Ecr = Nothing
                Try
                    Dim teksti_OD As String = Format(OdData, "dd") + Format(OdData, "MM") + Format(OdData, "yy")
                    Dim teksti_DO As String = Format(dodata, "dd") + Format(dodata, "MM") + Format(dodata, "yy")
                    myComm = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)
                    myComm.OpenPort()
                    ' The flag "1" selects the detailed form; the rest of the tab-separated layout
                    ' matches the Daisy short report.
                    myComm.WriteCommand(94, "1" & vbTab & teksti_OD & vbTab & teksti_DO & vbTab)
                    myComm.ClosePort()
                Catch ex As Exception
                    Try
                        If myComm IsNot Nothing Then myComm.ClosePort()
                    Catch
                    End Try
                    Select Case _gjuha()
                        Case "mk"
                            MsgBox("Проблеми со фискалниот апарат, Ве молиме проверете го Фискалниот апарат, Кабелот, КОМ портот", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                        Case "sq"
                            MsgBox("Ju lutemi kontrolloni aparatin fiskal, Ndodhi ndonjë gabim ,  Kabli , COM porti ", MsgBoxStyle.Critical, "KUJDES !!!!")
                    End Select
                End Try
            Case 7 ' 7 Geletron
                Dim myComm As Accent.Ecr.Ecr = Nothing
                Try
                    Dim teksti_OD As String = Format(OdData, "dd") + Format(OdData, "MM") + Format(OdData, "yy")
                    Dim teksti_DO As String = Format(dodata, "dd") + Format(dodata, "MM") + Format(dodata, "yy")
                    myComm = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)
                    myComm.OpenPort()
                    myComm.WriteCommand(33, "")
                    ' The header lines become "RAPORT" and "DETAL" here; the command order stays
                    ' the same as in the short report.
                    myComm.WriteCommand(47, TextCenter("RAPORT", 20))
                    myComm.WriteCommand(35, TextCenter("DETAL", 20))
                    myComm.WriteCommand(94, teksti_OD & "," & teksti_DO)
                    myComm.ClosePort()
                Catch ex As Exception
                    Try
                        If myComm IsNot Nothing Then myComm.ClosePort()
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

    ''' <summary>
    ''' Reads both editors through CDate and passes them as the range. Because both print methods
    ''' catch their own errors, the form closes even after a failed send. If Par_llojforme matches
    ''' neither case, nothing is sent and the form stays open.
    ''' </summary>
    Private Sub b_prodolzi_Click(sender As System.Object, e As System.EventArgs) Handles b_prodolzi.Click
        Select Case Par_llojforme
            Case "Skraten"
                print_Skraten(CDate(c_od.Value), CDate(c_do.Value))
                Me.Close()

            Case "Detalen"
                print_Detalen(CDate(c_od.Value), CDate(c_do.Value))
                Me.Close()
        End Select

    End Sub

    ''' <summary>
    ''' Closes the form without contacting any device.
    ''' </summary>
    Private Sub b_otkazi_Click(sender As System.Object, e As System.EventArgs) Handles b_otkazi.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Plain pass-through with no validation. Callers set it to "Skraten" or "Detalen" before
    ''' showing the form, since the Load handler reads it once to choose the captions.
    ''' </summary>
    Public Property Par_llojforme As String
        Get
            Return _Par_llojForme
        End Get
        Set(ByVal value As String)
            _Par_llojForme = value
        End Set
    End Property

End Class
