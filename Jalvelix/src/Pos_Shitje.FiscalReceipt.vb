' Sends the rows of DG to a fiscal device as one receipt, with the device protocol chosen by the
' integer in My.Settings.Fiskalna_tip. Each branch reads the same columns of every row whose
' column 1 holds a value and converts them to that device's line format. It then either writes
' commands over a COM port through Ecr, builds one text that goes to _FileIN_Fiskalna, or hands a
' list of Stavka items to clsRazvigorec. Success is recorded in the field a_U_Shtyp_Fiskalna, and
' only when it is True does a branch call Krijo_Nivelacija and then either set Nacin_Print or call
' F5_Snimi. On an exception the branch clears the flag, closes any open port through
' Fiskalna_MbyllPortin and shows an error message. Option Compare Text makes every string
' comparison with = in this file case-insensitive, so a language code of "MK" matches "mk".
Option Compare Text

Imports System.Data.SqlClient
Imports System.Drawing
Imports System.Drawing.Printing
Imports Telerik.Reporting.Processing
Imports Infragistics.Win
Imports IniFileCs
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports Accent.Ecr
Imports DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec
Imports System.Management

Partial Public Class Pos_Shitje
    Inherits System.Windows.Forms.Form
#Region "FISKALIZIM"




    ''' <summary>
    ''' Each branch builds, sends and follows up on the receipt by itself, so a change to the row
    ''' format or to the follow-up steps has to be made in every branch that should get it. Values 1
    ''' to 7 are handled. For 0 or any other value, nothing is sent, the flag is not touched and no
    ''' follow-up runs.
    ''' </summary>
    Public Sub Print_Fiskall()
        ' These locals are shared by all branches and are reassigned from DG for each row that is
        ' read. The emptiness check runs before any of them is assigned, so a skipped row never
        ' leaves its own values in them.
        Dim VleraFiskalna As Double
        Dim Emertimi As String
        Dim _TVSH_Faqja As Double
        Dim Cmimi_para_TVSH As Double
        Dim Cmimi_me_TVSH As Double

        Dim _tvsh_kodi As Integer

        Dim Emertimi_formati As String
        Dim Emertimi_Split1 As String
        Dim Emertimi_Split2 As String

        Dim _Cmimi As Double


        '📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌
        '📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌


        Select Case CType(My.Settings.Fiskalna_tip, Integer)
            ' Fiskalna_tip 0 means no fiscal device. Nothing is printed, and Krijo_Nivelacija and
            ' F5_Snimi are not called from here.
            Case 0
            '📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌
            Case 1 'DUNA COMPUTERS ACCENT
                ' The variable is declared outside the Try so that the Catch can still reach it
                ' and close the port. It stays Nothing if the constructor throws, and
                ' Fiskalna_MbyllPortin checks for that case.
                Dim ecrPrinter As Ecr = Nothing
                Try

                    ' The port name is "COM" plus the setting, so a setting of 3 opens "COM3".
                    ' This branch always uses 9600 baud and ignores Fiskalna_Speed.
                    ecrPrinter = New Ecr("COM" & My.Settings.Fiskalna_ComPort, 9600)
                    ecrPrinter.OpenPort()
                    '#################################################################################################################
                    ecrPrinter.WriteCommand(48, "1," & My.Settings.Fiskalna_Lozinka & ",1")
                    ' Command 48 is sent once, with the password from settings, before any item
                    ' line. Every command 49 for the items follows it in row order.
                    For i As Integer = 0 To DG.RowCount - 1
                        ' Rows with no value in column 1 are skipped and send nothing. OrElse
                        ' tests DBNull first and stops there when it matches.
                        If IsDBNull(DG.Item(1, i).Value) = True OrElse DG.Item(1, i).Value = Nothing Then
                            Continue For
                        Else
                            ' Column map shared by most branches: 2 is the name, 3 and 4 are the
                            ' two numbers printed around "*", 6 is the rate passed to the VAT
                            ' helper, 9 is the code that goes with it, and 14 is sent negated
                            ' after the comma. A non-numeric cell makes the implicit conversion
                            ' throw, and the Catch handles it.
                            Emertimi = DG.Item(2, i).Value
                            Cmimi_me_TVSH = DG.Item(3, i).Value
                            Cmimi_para_TVSH = DG.Item(4, i).Value
                            _TVSH_Faqja = DG.Item(6, i).Value
                            _tvsh_kodi = DG.Item(9, i).Value
                            VleraFiskalna = DG.Item(14, i).Value

                            Dim _TvshFiskall As String

                            ' The VAT text is prefixed directly to the price field, so whatever
                            ' Fiskall_DUNA_KtheTVSH returns for this rate and column 9 code
                            ' becomes part of the item line.
                            _TvshFiskall = Fiskall_DUNA_KtheTVSH(_TVSH_Faqja, _tvsh_kodi)

                            Emertimi_formati = david_char_convert(Emertimi)

                            ' Names of 30 or more converted characters are split at character 30
                            ' and the two parts are joined by a line feed. For example, 35
                            ' characters give a 30-character first part and a 5-character second
                            ' part. Exactly 30 characters give an empty second part.
                            If Emertimi_formati.Length >= 30 Then
                                Emertimi_Split1 = Emertimi_formati.Substring(0, 30)
                                Emertimi_Split2 = Emertimi_formati.Substring(30, Emertimi_formati.Length - 30)

                                ' The line layout is name, Tab, VAT text, the column 4 value with
                                ' 2 decimals, "*", the column 3 value with 3 decimals, ",", then
                                ' minus column 14. If NUmDec2 returns 50, 2 and 5, a name "Milk"
                                ' with VAT text T gives "Milk<Tab>T50*2,-5". The discount is
                                ' appended even when column 14 is zero.
                                ecrPrinter.WriteCommand(49, Emertimi_Split1 & vbLf & Emertimi_Split2 & vbTab & _TvshFiskall & NUmDec2(Cmimi_para_TVSH, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & NUmDec2(Cmimi_me_TVSH, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & NUmDec2(VleraFiskalna * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture))
                            Else
                                ecrPrinter.WriteCommand(49, Emertimi_formati & vbTab & _TvshFiskall & NUmDec2(Cmimi_para_TVSH, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & NUmDec2(Cmimi_me_TVSH, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & NUmDec2(VleraFiskalna * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture))
                            End If

                        End If

                    Next
                    '#################################################################################################################
                    ecrPrinter.WriteCommand(53, vbTab)
                    ' Commands 53 and 56 are sent only after every item line has been written
                    ' without error. An exception part way through the loop skips both.
                    ecrPrinter.WriteCommand(56, "")

                    ' The flag is set only after ClosePort returns, so any failure in OpenPort, in
                    ' a WriteCommand or in ClosePort leaves it False.
                    ecrPrinter.ClosePort()
                    a_U_Shtyp_Fiskalna = True

                Catch ex As Exception
                    ' Item lines already written before the failure are not taken back. The catch
                    ' only records failure and releases the port.
                    a_U_Shtyp_Fiskalna = False
                    Fiskalna_MbyllPortin(ecrPrinter)
                    ' Besides closing the port, the catch only shows a message in the UI language.
                    ' The Macedonian text is used for "mk" and for any language not listed.
                    If _gjuha() = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "ВНИМАНИЕ !!!!")
                    ElseIf _gjuha() = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "KUJDES   !!!!")
                    ElseIf _gjuha() = "tr" Then
                        MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Dikkat !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "ВНИМАНИЕ !!!!")
                    End If
                End Try
                ' Follow-up runs only after a successful print. With the flag False the receipt is
                ' not saved here, so a failed print leaves the sale for another attempt.
                If a_U_Shtyp_Fiskalna = True Then
                    ' Both paths call Krijo_Nivelacija first. When Par_PrejIspratnice is 1, only
                    ' Nacin_Print is set to "OK" and F5_Snimi is not called. Any other value goes
                    ' on to F5_Snimi.
                    If Par_PrejIspratnice = 1 Then
                        Krijo_Nivelacija()
                        Nacin_Print = "OK"
                    Else
                        Krijo_Nivelacija()
                        F5_Snimi()
                    End If
                End If

                '📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌
            Case 2 ' DUNA COMPUTERS
                Try

                    '#################################################################################################################
                    Dim _Kodi_PrinterFiskal_ As String
                    ' This branch opens no port. It builds the whole receipt as one text, starting
                    ' with a "!01" line that carries the password, and sends it at the end.
                    _Kodi_PrinterFiskal_ = "!01," + My.Settings.Fiskalna_Lozinka + ",1" & vbNewLine
                    ' emer sets the character that prefixes each line and rises by one per item
                    ' line written. The first item gets Chr(34) and the second Chr(35). Skipped
                    ' rows do not advance it.
                    Dim emer As Integer = 33
                    For i As Integer = 0 To DG.RowCount - 1
                        If IsDBNull(DG.Item(1, i).Value) = True OrElse DG.Item(1, i).Value = Nothing Then
                            Continue For
                        Else
                            Emertimi = DG.Item(2, i).Value
                            ' The variables are filled the other way round here: Cmimi_para_TVSH
                            ' holds column 3 and _Cmimi holds column 4. The line still puts column
                            ' 4 before "*" and column 3 after it, like the Ecr branches.
                            Cmimi_para_TVSH = CDbl(DG.Item(3, i).Value)
                            _Cmimi = CDbl(DG.Item(4, i).Value)
                            _TVSH_Faqja = DG.Item(6, i).Value
                            _tvsh_kodi = DG.Item(9, i).Value
                            VleraFiskalna = DG.Item(14, i).Value

                            Dim _TvshFiskall As String

                            ' This branch uses Fiskall_DAVID_M_KtheTVSH for the VAT text, not the
                            ' DUNA helper used in case 1.
                            _TvshFiskall = Fiskall_DAVID_M_KtheTVSH(_TVSH_Faqja, _tvsh_kodi)
                            '#####################################################################################
                            Emertimi_formati = david_char_convert(Emertimi)
                            ' Only the first 30 converted characters are kept, and the second part
                            ' is always empty. Every item line therefore carries the name, a line
                            ' feed, then a Tab, whatever the name length.
                            If Emertimi_formati.Length >= 30 Then
                                Emertimi_Split1 = Emertimi_formati.Substring(0, 30)
                                Emertimi_Split2 = ""

                                ' Each item line starts with the prefix character and "1", and
                                ' ends with CR LF. Apart from that, the fields and their formats
                                ' match the case 1 command 49 text.
                                _Kodi_PrinterFiskal_ = _Kodi_PrinterFiskal_ & Chr(emer + 1) & "1" & Emertimi_Split1 & vbLf & Emertimi_Split2 & vbTab & _TvshFiskall & NUmDec2(_Cmimi, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) _
                                  & "*" & NUmDec2(Cmimi_para_TVSH, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & NUmDec2(VleraFiskalna * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbCrLf
                            Else
                                Emertimi_Split1 = Emertimi_formati
                                Emertimi_Split2 = ""

                                _Kodi_PrinterFiskal_ = _Kodi_PrinterFiskal_ & Chr(emer + 1) & "1" & Emertimi_Split1 & vbLf & Emertimi_Split2 & vbTab & _TvshFiskall & NUmDec2(_Cmimi, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) _
                                  & "*" & NUmDec2(Cmimi_para_TVSH, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & NUmDec2(VleraFiskalna * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbCrLf

                            End If
                            '#####################################################################################
                            emer = emer + 1
                        End If

                    Next
                    ' The two closing lines continue the prefix sequence after the last item. With
                    ' 2 items, emer ends at 35, so the "5" line gets Chr(36) and the "8" line gets
                    ' Chr(37). The final line has no trailing CR LF.
                    _Kodi_PrinterFiskal_ = _Kodi_PrinterFiskal_ & Chr(emer + 1) & "5" & vbTab & vbCrLf
                    _Kodi_PrinterFiskal_ = _Kodi_PrinterFiskal_ & Chr(emer + 2) & "8"
                    ' The text is handed to _FileIN_Fiskalna before _Print_Fiskalna_File is
                    ' called. The flag becomes True only if both return without an exception.
                    _FileIN_Fiskalna(_Kodi_PrinterFiskal_)

                    _Print_Fiskalna_File()
                    ''##############################################################################################################

                    a_U_Shtyp_Fiskalna = True
                Catch ex As Exception
                    ' No port is held in this branch, so the catch only records failure and shows
                    ' the message.
                    a_U_Shtyp_Fiskalna = False
                    If _gjuha() = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "ВНИМАНИЕ !!!!")
                    ElseIf _gjuha() = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "KUJDES   !!!!")
                    ElseIf _gjuha() = "tr" Then
                        MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Dikkat !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "ВНИМАНИЕ !!!!")
                    End If
                End Try
                If a_U_Shtyp_Fiskalna = True Then
                    If Par_PrejIspratnice = 1 Then
                        Krijo_Nivelacija()
                        Nacin_Print = "OK"
                    Else
                        Krijo_Nivelacija()
                        F5_Snimi()
                    End If
                End If

                '📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌
            Case 4 'DAVID
                '#################################################################################################################
                Dim ecrPrinter As Ecr = Nothing
                Try


                    ' This branch is identical to case 1 in port, speed, command order and line
                    ' layout. It differs only in the VAT helper it calls.
                    ecrPrinter = New Ecr("COM" & My.Settings.Fiskalna_ComPort, 9600)
                    ecrPrinter.OpenPort()
                    '#################################################################################################################
                    ecrPrinter.WriteCommand(48, "1," & My.Settings.Fiskalna_Lozinka & ",1")
                    ' The row check also matches a cell whose value compares equal to Nothing
                    ' under VB rules, such as an empty string or a numeric zero, so such rows are
                    ' skipped as well.
                    For i As Integer = 0 To DG.RowCount - 1
                        If IsDBNull(DG.Item(1, i).Value) = True OrElse DG.Item(1, i).Value = Nothing Then
                            Continue For
                        Else
                            Emertimi = DG.Item(2, i).Value
                            Cmimi_me_TVSH = CDbl(DG.Item(3, i).Value)
                            Cmimi_para_TVSH = CDbl(DG.Item(4, i).Value)
                            _TVSH_Faqja = DG.Item(6, i).Value
                            _tvsh_kodi = DG.Item(9, i).Value
                            VleraFiskalna = DG.Item(14, i).Value

                            Dim _TvshFiskall As String

                            ' This branch uses Fiskall_DAVID_KtheTVSH, which is passed both the
                            ' rate and the column 9 code.
                            _TvshFiskall = Fiskall_DAVID_KtheTVSH(_TVSH_Faqja, _tvsh_kodi)

                            Emertimi_formati = david_char_convert(Emertimi)

                            ' The split is the same as in case 1: the first 30 characters, a line
                            ' feed, then the rest. The line layout is also the same.
                            If Emertimi_formati.Length >= 30 Then
                                Emertimi_Split1 = Emertimi_formati.Substring(0, 30)
                                Emertimi_Split2 = Emertimi_formati.Substring(30, (Emertimi_formati.Length - 30))

                                ecrPrinter.WriteCommand(49, Emertimi_Split1 & vbLf & Emertimi_Split2 & vbTab & _TvshFiskall & NUmDec2(Cmimi_para_TVSH, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & NUmDec2(Cmimi_me_TVSH, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & NUmDec2(VleraFiskalna * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture))
                            Else
                                ecrPrinter.WriteCommand(49, Emertimi_formati & vbTab & _TvshFiskall & NUmDec2(Cmimi_para_TVSH, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & NUmDec2(Cmimi_me_TVSH, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & NUmDec2(VleraFiskalna * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture))


                            End If

                        End If

                    Next
                    '#################################################################################################################
                    ecrPrinter.WriteCommand(53, vbTab)
                    ' Commands 53 and 56 are sent only after all item lines, and only if none of
                    ' them threw.
                    ecrPrinter.WriteCommand(56, "")

                    ecrPrinter.ClosePort()
                    a_U_Shtyp_Fiskalna = True

                Catch ex As Exception
                    ' The catch releases the port through Fiskalna_MbyllPortin, which ignores
                    ' errors from ClosePort, so the message below is always shown.
                    a_U_Shtyp_Fiskalna = False
                    Fiskalna_MbyllPortin(ecrPrinter)
                    If _gjuha() = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "ВНИМАНИЕ !!!!")
                    ElseIf _gjuha() = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "KUJDES   !!!!")
                    ElseIf _gjuha() = "tr" Then
                        MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Dikkat !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "ВНИМАНИЕ !!!!")
                    End If
                End Try
                ' The follow-up is the same as in the other branches: Krijo_Nivelacija, then
                ' either Nacin_Print = "OK" or F5_Snimi.
                If a_U_Shtyp_Fiskalna = True Then
                    If Par_PrejIspratnice = 1 Then
                        Krijo_Nivelacija()
                        Nacin_Print = "OK"
                    Else
                        Krijo_Nivelacija()
                        F5_Snimi()
                    End If
                End If

                '📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌
            Case 6 'accent
                ' This is the first Ecr branch that takes the baud rate from Fiskalna_Speed rather
                ' than a fixed 9600. A setting that cannot convert to Integer throws inside the
                ' Try.
                Dim ecrPrinter As Ecr = Nothing
                Try

                    ecrPrinter = New Ecr("COM" & My.Settings.Fiskalna_ComPort, CType(My.Settings.Fiskalna_Speed, Integer))
                    ecrPrinter.OpenPort()
                    '#################################################################################################################
                    ecrPrinter.WriteCommand(48, "01," & My.Settings.Fiskalna_Lozinka & ",1")
                    ' The login sent before this loop uses "01," where cases 1 and 4 use "1,".
                    For i As Integer = 0 To DG.RowCount - 1
                        If IsDBNull(DG.Item(1, i).Value) = True OrElse DG.Item(1, i).Value = Nothing Then
                            Continue For
                        Else
                            Emertimi = DG.Item(2, i).Value
                            Cmimi_me_TVSH = CDbl(DG.Item(3, i).Value)
                            Cmimi_para_TVSH = CDbl(DG.Item(4, i).Value)
                            _TVSH_Faqja = DG.Item(6, i).Value
                            _tvsh_kodi = DG.Item(9, i).Value
                            VleraFiskalna = DG.Item(14, i).Value

                            Dim _TvshFiskall As String

                            ' Only the rate is passed to Fiskall_ACCENT_KtheTVSH. Column 9 is
                            ' carried by a separate marker instead.
                            _TvshFiskall = Fiskall_ACCENT_KtheTVSH(_TVSH_Faqja)

                            Emertimi_formati = david_char_convert(Emertimi)
                            Dim Tvsh_Emaker As String
                            ' A column 9 code of 1 puts "@" in front of the VAT text. Any other
                            ' code gives Nothing, which the & operator treats as an empty string.
                            If _tvsh_kodi = 1 Then
                                Tvsh_Emaker = "@"
                            Else
                                Tvsh_Emaker = Nothing
                            End If

                            Dim Rabati As String
                            ' The discount part, a comma and minus column 14, is added only for a
                            ' non-zero value. A row without a discount therefore ends right after
                            ' the column 3 value.
                            If VleraFiskalna <> 0 Then
                                Rabati = "," & NUmDec2(VleraFiskalna * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture)
                            Else
                                Rabati = Nothing
                            End If


                            ' Names of 23 or more converted characters are split at character 23
                            ' and joined with a line feed. For example, 25 characters give 23 and
                            ' 2.
                            If Emertimi_formati.Length >= 23 Then
                                Emertimi_Split1 = Emertimi_formati.Substring(0, 23)
                                Emertimi_Split2 = Emertimi_formati.Substring(23, (Emertimi_formati.Length - 23))

                                ' The line layout is name, Tab, optional "@", VAT text, "+",
                                ' column 4 with 2 decimals, "*", column 3 with 3 decimals, then
                                ' the optional discount. If NUmDec2 returns 50 and 2, a short name
                                ' "Milk" with code 1, VAT text T and no discount gives
                                ' "Milk<LF><Tab>@T+50*2".
                                ecrPrinter.WriteCommand(49, Emertimi_Split1 & vbLf & Emertimi_Split2 & vbTab & Tvsh_Emaker & _TvshFiskall & "+" & NUmDec2(Cmimi_para_TVSH, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & NUmDec2(Cmimi_me_TVSH, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & Rabati)
                            Else
                                ' Short names are still followed by a line feed before the Tab, so
                                ' both paths send a name line and an empty or continued second
                                ' line.
                                ecrPrinter.WriteCommand(49, Emertimi_formati & vbLf & vbTab & Tvsh_Emaker & _TvshFiskall & "+" & NUmDec2(Cmimi_para_TVSH, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & NUmDec2(Cmimi_me_TVSH, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & Rabati)
                            End If

                        End If

                    Next
                    '#################################################################################################################
                    ecrPrinter.WriteCommand(53, vbTab)
                    ecrPrinter.WriteCommand(56, "")
                    ' Only this branch sends command 106 with "20", after 56 and before the port
                    ' is closed.
                    ecrPrinter.WriteCommand(106, "20")

                    ecrPrinter.ClosePort()
                    a_U_Shtyp_Fiskalna = True
                Catch ex As Exception
                    ' If the failure happened after the port opened, the items already written
                    ' stay written. The catch only closes the port and reports.
                    a_U_Shtyp_Fiskalna = False
                    Fiskalna_MbyllPortin(ecrPrinter)
                    If _gjuha() = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "ВНИМАНИЕ !!!!")
                    ElseIf _gjuha() = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "KUJDES   !!!!")
                    ElseIf _gjuha() = "tr" Then
                        MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Dikkat !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "ВНИМАНИЕ !!!!")
                    End If
                End Try
                ' The follow-up here matches the other branches.
                If a_U_Shtyp_Fiskalna = True Then
                    If Par_PrejIspratnice = 1 Then
                        Krijo_Nivelacija()
                        Nacin_Print = "OK"
                    Else
                        Krijo_Nivelacija()
                        F5_Snimi()
                    End If
                End If


                '📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌

            Case 5 'Duna RAZVIGOREC
                Try
                    ' The COM port setting is passed as an integer port number to clsRazvigorec,
                    ' not as a "COM" string.
                    Dim _FiscalComPort As Integer = My.Settings.Fiskalna_ComPort
                    Dim Duna As New DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec(_FiscalComPort)
                    ' Items are collected into this list and sent in one FiskalnaSmetka call after
                    ' the loop, so nothing reaches the device until every row has been converted.
                    Dim Artikujt As New List(Of DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.Stavka)
                    ' RowFiskal is created once, outside the loop, and is filled again for each
                    ' row before it is added to the list.
                    Dim RowFiskal As New DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.Stavka
                    For i As Integer = 0 To DG.RowCount - 1
                        If IsDBNull(DG.Item(1, i).Value) = True OrElse DG.Item(1, i).Value = Nothing Then
                            Continue For
                        Else
                            ' The explicit conversions throw on non-numeric cells, and the Catch
                            ' turns that into the error message before anything is sent.
                            Emertimi = CStr(DG.Item(2, i).Value)
                            Cmimi_me_TVSH = CDbl(DG.Item(3, i).Value)
                            Cmimi_para_TVSH = CDbl(DG.Item(4, i).Value)
                            _TVSH_Faqja = CDbl(DG.Item(6, i).Value)
                            _tvsh_kodi = CInt(DG.Item(9, i).Value)
                            VleraFiskalna = CDbl(DG.Item(14, i).Value)

                            '#####################################################################################
                            If Emertimi.Length > 20 Then
                                ' Names are cut to 20 characters. This branch does not pass them
                                ' through david_char_convert.
                                Emertimi = Emertimi.Substring(0, 20)
                            End If
                            RowFiskal.Artikal = Emertimi
                            ' Column 3 goes into Kolicina and column 4 into Cena, both through
                            ' NUmDec2 with 3. The other branches use 2 for column 4.
                            RowFiskal.Kolicina = NUmDec2(Cmimi_me_TVSH, 3)
                            RowFiskal.Cena = NUmDec2(Cmimi_para_TVSH, 3)
                            Dim _Edb_MK As String = My.Settings.Firma_EdbMK
                            ' This string setting is compared with the numbers 1 and 0. For any
                            ' other value, DDV is not assigned for the row.
                            Select Case _Edb_MK

                                Case 1
                                    ' With the setting at 1, rate 18 maps to A, 5 to B, 10 to D
                                    ' and 0 to C. Any other rate, such as 18.5, matches no case
                                    ' and leaves DDV unassigned for that row.
                                    Select Case _TVSH_Faqja
                                        Case 18
                                            RowFiskal.DDV = clsRazvigorec.VATgroup.A
                                        Case 5
                                            RowFiskal.DDV = clsRazvigorec.VATgroup.B
                                        Case 10
                                            RowFiskal.DDV = clsRazvigorec.VATgroup.D
                                        Case 0
                                            RowFiskal.DDV = clsRazvigorec.VATgroup.C
                                    End Select
                                Case 0
                                    ' With the setting at 0, every row gets group A, whatever its
                                    ' rate.
                                    RowFiskal.DDV = clsRazvigorec.VATgroup.A
                            End Select
                            ' A column 9 value of 1 gives MacedonianProduct.Yes and 0 gives No.
                            ' Other values leave the field unassigned for the row.
                            Select Case _tvsh_kodi
                                Case 1
                                    RowFiskal.MakedonskiProizvod = clsRazvigorec.MacedonianProduct.Yes
                                Case 0
                                    RowFiskal.MakedonskiProizvod = clsRazvigorec.MacedonianProduct.No
                            End Select


                            ' MineralnoMaslo is set to No for every row. No column is read for it.
                            RowFiskal.MineralnoMaslo = clsRazvigorec.MineralOil.No

                            ' Each row that passes the emptiness check adds one entry, in row
                            ' order.
                            Artikujt.Add(RowFiskal)
                            '#####################################################################################

                        End If

                    Next


                    '#################################################################################################################

                    'Allz fiskalizimi 
                    Duna.FiskalnaSmetka(Artikujt.ToArray, clsRazvigorec.PaymentType.Cash, False, 0D)

                    ' The flag is set only after FiskalnaSmetka returns. The whole receipt is sent
                    ' with PaymentType.Cash regardless of the sale.
                    a_U_Shtyp_Fiskalna = True
                Catch ex As Exception
                    ' This branch holds no Ecr port, so the catch only records failure and shows
                    ' the message.
                    a_U_Shtyp_Fiskalna = False
                    If _gjuha() = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "ВНИМАНИЕ !!!!")
                    ElseIf _gjuha() = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "KUJDES   !!!!")
                    ElseIf _gjuha() = "tr" Then
                        MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Dikkat !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "ВНИМАНИЕ !!!!")
                    End If
                End Try

                ' The follow-up steps are the same as in the other branches.
                If a_U_Shtyp_Fiskalna = True Then
                    If Par_PrejIspratnice = 1 Then
                        Krijo_Nivelacija()
                        Nacin_Print = "OK"
                    Else
                        Krijo_Nivelacija()
                        F5_Snimi()
                    End If
                End If
                '📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌
            Case 3 'ICP
                Dim ecrPrinter As Ecr = Nothing
                Try

                    ' The speed setting is passed without an explicit conversion, unlike case 6,
                    ' which uses CType.
                    ecrPrinter = New Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)
                    ecrPrinter.OpenPort()
                    Dim _Kodi_Fiskalna As String
                    _Kodi_Fiskalna = ""

                    '#################################################################################################################
                    ecrPrinter.WriteCommand(48, "1" & vbTab & "1" & vbTab & vbTab & "0" & vbTab)

                    ' Every command in this branch uses Tab-separated fields, each followed by a
                    ' Tab, including the opening command 48, which carries no password from
                    ' settings.
                    For i As Integer = 0 To DG.RowCount - 1
                        If IsDBNull(DG.Item(1, i).Value) = True OrElse DG.Item(1, i).Value = Nothing Then
                            Continue For
                        Else
                            Emertimi = DG.Item(2, i).Value
                            Cmimi_me_TVSH = DG.Item(3, i).Value
                            Cmimi_para_TVSH = DG.Item(4, i).Value
                            _TVSH_Faqja = DG.Item(6, i).Value
                            _tvsh_kodi = DG.Item(9, i).Value
                            VleraFiskalna = DG.Item(14, i).Value

                            Dim _TvshFiskall As String

                            ' This branch uses Fiskall_ACCENT_PF55_KtheTVSH, which is passed only
                            ' the rate.
                            _TvshFiskall = Fiskall_ACCENT_PF55_KtheTVSH(_TVSH_Faqja)

                            Emertimi_formati = david_char_convert(Emertimi)
                            Dim ECR_Emaker As String

                            ' Column 9 becomes a separate field, "1" for code 1 and "0" for any
                            ' other code.
                            If _tvsh_kodi = 1 Then
                                ECR_Emaker = "1"
                            Else
                                ECR_Emaker = "0"
                            End If


                            Dim Rabati As String
                            Dim RB_ll As String

                            ' A non-zero column 14 gives the flag field "2" and the negated value.
                            ' Zero gives "0" in both fields. For example, 5 sends "2" and "-5",
                            ' where NUmDec2 returns 5.
                            If VleraFiskalna <> 0 Then
                                Rabati = NUmDec2(VleraFiskalna * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture)
                                RB_ll = "2"
                            Else
                                Rabati = "0"
                                RB_ll = "0"
                            End If


                            ' Only the first 23 converted characters are sent for long names, and
                            ' no second line is written. Shorter names are sent whole.
                            If Emertimi_formati.Length >= 23 Then
                                Emertimi_Split1 = Emertimi_formati.Substring(0, 23)
                                Emertimi_Split2 = Emertimi_formati.Substring(23, (Emertimi_formati.Length - 23))

                                ' The field order is name, VAT text, column 4 with 2 decimals,
                                ' column 3 with 3 decimals, the column 9 field, the discount flag
                                ' and the discount, each followed by a Tab.
                                ecrPrinter.WriteCommand(49, Emertimi_Split1 & vbTab & _TvshFiskall & vbTab & NUmDec2(Cmimi_para_TVSH, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbTab & NUmDec2(Cmimi_me_TVSH, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbTab & ECR_Emaker & vbTab & RB_ll & vbTab & Rabati & vbTab)
                            Else
                                ecrPrinter.WriteCommand(49, Emertimi_formati & vbTab & _TvshFiskall & vbTab & NUmDec2(Cmimi_para_TVSH, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbTab & NUmDec2(Cmimi_me_TVSH, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbTab & ECR_Emaker & vbTab & RB_ll & vbTab & Rabati & vbTab)
                            End If

                        End If

                    Next
                    '#################################################################################################################
                    ecrPrinter.WriteCommand(53, "0" & vbTab & vbTab)
                    ' Command 53 here carries "0" and two Tabs instead of the single Tab used in
                    ' the comma-style branches. Command 56 follows it.
                    ecrPrinter.WriteCommand(56, "")

                    ecrPrinter.ClosePort()
                    a_U_Shtyp_Fiskalna = True

                Catch ex As Exception
                    a_U_Shtyp_Fiskalna = False
                    Fiskalna_MbyllPortin(ecrPrinter)
                    If _gjuha() = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "ВНИМАНИЕ !!!!")
                    ElseIf _gjuha() = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "KUJDES   !!!!")
                    ElseIf _gjuha() = "tr" Then
                        MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Dikkat !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "ВНИМАНИЕ !!!!")
                    End If
                    ' Only this branch leaves the method from the catch. The flag is already
                    ' False, so the follow-up check below would not run in either case.
                    Exit Sub
                End Try
                ' The follow-up here matches the other branches.
                If a_U_Shtyp_Fiskalna = True Then
                    If Par_PrejIspratnice = 1 Then
                        Krijo_Nivelacija()
                        Nacin_Print = "OK"
                    Else
                        Krijo_Nivelacija()
                        F5_Snimi()
                    End If
                End If
                '📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌
            Case 7 'datck FP
                Dim ecrPrinter As Ecr = Nothing
                Try

                    ' The speed setting is passed directly, as in case 3.
                    ecrPrinter = New Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)
                    ecrPrinter.OpenPort()
                    Dim _Kodi_Fiskalna As String
                    ' Command 66 with "1" is sent before the login, and the login fields are
                    ' separated by semicolons instead of commas.
                    ecrPrinter.WriteCommand(66, "1")

                    ecrPrinter.WriteCommand(48, "1" & ";" & My.Settings.Fiskalna_Lozinka & ";" & "1")
                    _Kodi_Fiskalna = ""

                    '#################################################################################################################


                    For i As Integer = 0 To DG.RowCount - 1
                        If IsDBNull(DG.Item(1, i).Value) = True OrElse DG.Item(1, i).Value = Nothing Then
                            Continue For
                        Else
                            ' This branch sends column 12 instead of the name, and it does not
                            ' read columns 2 or 9. A cell value that cannot convert to a string
                            ' throws and goes to the Catch.
                            _Kodi_Fiskalna = DG.Item(12, i).Value
                            Cmimi_me_TVSH = DG.Item(3, i).Value
                            Cmimi_para_TVSH = DG.Item(4, i).Value
                            _TVSH_Faqja = DG.Item(6, i).Value
                            VleraFiskalna = DG.Item(14, i).Value
                            ' The VAT helper is called with the rate, but its result is not part
                            ' of command 58.
                            Dim FiscalTVSH As String = Fiskall_DATEKS_FP700_KS_KtheTVSH(_TVSH_Faqja)

                            Dim Rabati As String
                            ' As in case 6, the discount suffix is added only for a non-zero
                            ' column 14.
                            If VleraFiskalna <> 0 Then
                                Rabati = "," & NUmDec2(VleraFiskalna * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture)
                            Else
                                Rabati = Nothing
                            End If

                            ' For example, code "123" with column 3 = 2 and column 4 = 50 gives
                            ' "D00000123*2.000#50.00" under any culture. "F3" and "F2" use the
                            ' invariant culture, so the decimal separator is always a point and
                            ' no group separators are sent.
                            ecrPrinter.WriteCommand(58, "D" & _Kodi_Fiskalna.PadLeft(8, "0"c) & "*" & NUmDec2(Cmimi_me_TVSH, 3).ToString("F3", System.Globalization.CultureInfo.InvariantCulture) & "#" & NUmDec2(Cmimi_para_TVSH, 2).ToString("F2", System.Globalization.CultureInfo.InvariantCulture) & Rabati)
                        End If
                    Next
                    '#################################################################################################################
                    ecrPrinter.WriteCommand(53, "")
                    ecrPrinter.WriteCommand(56, "")
                    ' Command 53 is sent with an empty argument, then 56, then the port closes.
                    ' The flag becomes True only if all three return.
                    ecrPrinter.ClosePort()
                    a_U_Shtyp_Fiskalna = True


                Catch ex As Exception
                    ' Commands already written stay sent. The catch closes the port and reports
                    ' the failure.
                    a_U_Shtyp_Fiskalna = False
                    Fiskalna_MbyllPortin(ecrPrinter)
                    If _gjuha() = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "ВНИМАНИЕ !!!!")
                    ElseIf _gjuha() = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "KUJDES   !!!!")
                    ElseIf _gjuha() = "tr" Then
                        MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Dikkat !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "ВНИМАНИЕ !!!!")
                    End If
                End Try
                ' The follow-up here matches the other branches.
                If a_U_Shtyp_Fiskalna = True Then
                    If Par_PrejIspratnice = 1 Then
                        Krijo_Nivelacija()
                        Nacin_Print = "OK"
                    Else
                        Krijo_Nivelacija()
                        F5_Snimi()
                    End If
                End If

                '📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌📌
        End Select
    End Sub

    ''' <summary>
    ''' Closes an Ecr port on the error paths without letting a second exception replace the
    ''' original one. After this call, each catch always reaches its message box.
    ''' </summary>
    Private Sub Fiskalna_MbyllPortin(ByVal ecrPrinter As Ecr)
        ' The printer is Nothing when the Ecr constructor threw, so there is no port to close.
        If ecrPrinter Is Nothing Then Return
        ' Errors from ClosePort are swallowed on purpose, for example when the port never opened
        ' or is already closed, so that the error message is still shown.
        Try
            ecrPrinter.ClosePort()
        Catch
        End Try
    End Sub

#End Region
End Class
