Option Compare Text



Imports Accent.Ecr
Imports Accent.Ecr.MultiVAT
Imports DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec


Partial Public Class Pos_Shitje
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Reverses the grid's items on the fiscal printer chosen by My.Settings.Fiskalna_tip, paying
    ''' by cheque when _tip is "C" and in cash otherwise. On success a_U_Shtyp_Fiskalna becomes True
    ''' and the cancellation is recorded. On an exception the user sees an error in the _gjuha()
    ''' language. A Fiskalna_tip of 0 or any unlisted value does nothing.
    ''' </summary>
    Sub Storno_Fiskall(ByVal _tip As String)
        Dim cena_pa_tvsh, cena_me_tvsh, sas_ddv, kategoria As Double
        Dim emertimi, back As String
        Dim barkod As Integer
        Select Case My.Settings.Fiskalna_tip
            ' Nothing is printed or recorded, and a_U_Shtyp_Fiskalna keeps its previous value.
            Case Is = 0

            Case Is = 1
                Dim myEcr As Accent.Ecr.Ecr = Nothing
                Try

                    ' krijimi i ekancavet me pordhim 
                    myEcr = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)


                    myEcr.OpenPort()

                    Dim s As String
                    Dim s1 As String
                    Dim s2 As String
                    Dim sasiaFisk As Double

                    myEcr.WriteCommand(Accent.Ecr.EcrCommands.Open_Bill, "1," & My.Settings.Fiskalna_Lozinka & ",1,R")

                    For c As Integer = 0 To DG.RowCount - 1
                        ' Rows with an empty column 1, such as the grid's blank new row, are
                        ' skipped. Only column 1 is checked; a DBNull in any other column read
                        ' below fails on conversion and ends in the printer-error message.
                        If IsDBNull(DG.Item(1, c).Value) OrElse DG.Item(1, c).Value = Nothing Then
                        Else
                            emertimi = DG.Item(2, c).Value
                            ' Whatever the variable names, column 4 fills the 2-decimal field
                            ' before '*' and column 3 the 3-decimal field after it, as in every
                            ' model below.
                            cena_pa_tvsh = DG.Item(3, c).Value
                            cena_me_tvsh = DG.Item(4, c).Value
                            sas_ddv = DG.Item(6, c).Value
                            barkod = DG.Item(9, c).Value
                            ' Column 14 is sent after the comma with its sign flipped, so 2 goes
                            ' out as its negation.
                            sasiaFisk = DG.Item(14, c).Value

                            back = Fiskall_DUNA_KtheTVSH(sas_ddv, barkod)

                            s = david_char_convert(emertimi)

                            ' Names of 30 characters or more go on two lines, split after the 30th
                            ' character: a 35-character name becomes 30 characters, vbLf, then 5.
                            ' Only this form goes through the CP1251-to-Cyrillic conversion; the
                            ' short form is sent as a plain string.
                            If s.Length >= 30 Then
                                s1 = s.Substring(0, 30)
                                s2 = s.Substring(30, s.Length - 30)
                                myEcr.WriteCommand(Accent.Ecr.EcrCommands.Sale, Accent.Ecr.EcrTranslator.ConvertCp1251ToCyrillicByteArray(s1 & vbLf & s2 & vbTab & back & NUmDec2(cena_me_tvsh, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & NUmDec2(cena_pa_tvsh, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & NUmDec2(sasiaFisk * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture)))
                            Else
                                myEcr.WriteCommand(Accent.Ecr.EcrCommands.Sale, s & vbTab & back & NUmDec2(cena_me_tvsh, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & NUmDec2(cena_pa_tvsh, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & NUmDec2(sasiaFisk * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture))
                            End If
                        End If
                    Next

                    ' Option Compare Text makes these comparisons case-insensitive, so "k" and "c"
                    ' work too. "C" selects cheque; "K" and any other value pay in cash.
                    If _tip = "K" Then
                        myEcr.WriteCommand(Accent.Ecr.EcrCommands.Total, vbTab)
                    ElseIf _tip = "C" Then
                        myEcr.WriteCommand(Accent.Ecr.EcrCommands.Total, vbTab & "C")
                    Else
                        myEcr.WriteCommand(Accent.Ecr.EcrCommands.Total, vbTab)
                    End If

                    myEcr.WriteCommand(Accent.Ecr.EcrCommands.Close_Bill, "")
                    myEcr.ClosePort()

                    ' Set only after ClosePort returns, so a failing command leaves it False
                    ' through the catch.
                    a_U_Shtyp_Fiskalna = True


                Catch ex As Exception
                    Try
                        If myEcr IsNot Nothing Then myEcr.ClosePort()
                    Catch
                    End Try
                    a_U_Shtyp_Fiskalna = False
                    ' Any language code other than "sq" or "tr" falls back to the Macedonian text,
                    ' the same as "mk".
                    If _gjuha() = "mk" Then

                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    ElseIf _gjuha() = "sq" Then

                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    ElseIf _gjuha() = "tr" Then

                        MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical, "Dikkat !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    End If

                End Try

                ' F5_Storno runs only after the bill was closed on the printer, so a failed print
                ' records no cancellation.
                If a_U_Shtyp_Fiskalna = True Then
                    F5_Storno()
                End If
            Case Is = 2

                Try

                    Dim b1, s As String
                    Dim s1 As String
                    Dim s2 As String
                    Dim sasiaFisk As Double
                    Dim r As Integer ' Referent
                    ' The header uses sequence character '!' (33), and r starts there so each
                    ' later line gets the next character. With two items, the item lines get '"'
                    ' and '#', the payment line gets '$' and the closing "8" line gets '%'.
                    b1 = "!01," & My.Settings.Fiskalna_Lozinka & ",1,R" & vbCrLf
                    r = 33

                    For c As Integer = 0 To DG.RowCount - 1
                        If IsDBNull(DG.Item(1, c).Value) OrElse DG.Item(1, c).Value = Nothing Then
                        Else
                            emertimi = DG.Item(2, c).Value
                            cena_pa_tvsh = DG.Item(3, c).Value
                            cena_me_tvsh = DG.Item(4, c).Value
                            sas_ddv = DG.Item(6, c).Value
                            barkod = DG.Item(9, c).Value

                            kategoria = DG.Item(14, c).Value

                            back = Fiskall_DAVID_M_KtheTVSH(sas_ddv, barkod)

                            s = david_char_convert(emertimi)

                            If s.Length >= 30 Then
                                s1 = s.Substring(0, 30)
                                s2 = s.Substring(30, s.Length - 30)

                                b1 = b1 & Chr(r + 1) & "1" & s1 & vbLf & s2 & vbTab & back & NUmDec2(cena_me_tvsh, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & NUmDec2(cena_pa_tvsh, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & NUmDec2(kategoria * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbCrLf
                            Else
                                s1 = s
                                s2 = ""
                                b1 = b1 & Chr(r + 1) & "1" & s1 & vbLf & s2 & vbTab & back & NUmDec2(cena_me_tvsh, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & NUmDec2(cena_pa_tvsh, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & NUmDec2(kategoria * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbCrLf
                            End If

                            ' r advances only for rows actually written, so skipped rows leave no
                            ' gap in the sequence characters.
                            r = r + 1
                        End If
                    Next

                    If _tip = "K" Then
                        ' The payment line matches the Total argument of the port-based models: a
                        ' tab, plus "C" for cheque.
                        b1 = b1 & Chr(r + 1) & "5" & vbTab & vbCrLf
                    ElseIf _tip = "C" Then
                        b1 = b1 & Chr(r + 1) & "5" & vbTab & "C" & vbCrLf
                    Else
                        b1 = b1 & Chr(r + 1) & "5" & vbTab & vbCrLf
                    End If

                    ' Chr(r + 2) follows the payment line's Chr(r + 1). Adding another line before
                    ' this one means shifting both.
                    b1 = b1 & Chr(r + 2) & "8"
                    ' The whole bill is written to a file and printed from there. Nothing reaches
                    ' the printer until both calls have run.
                    _FileIN_Fiskalna(b1)
                    _Print_Fiskalna_File()
                    a_U_Shtyp_Fiskalna = True

                Catch ex As Exception
                    a_U_Shtyp_Fiskalna = False
                    If _gjuha() = "mk" Then

                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    ElseIf _gjuha() = "sq" Then

                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    ElseIf _gjuha() = "tr" Then

                        MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical, "Dikkat !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    End If
                End Try

                If a_U_Shtyp_Fiskalna = True Then
                    F5_Storno()
                End If

            ' Same command sequence as case 1; only the tax-group helper differs.
            Case Is = 4 ' DUNA Computers

                Dim myEcr As Accent.Ecr.Ecr = Nothing
                Try

                    ' krijimi i ekancavet me pordhim 
                    myEcr = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)

                    myEcr.OpenPort()

                    Dim s As String
                    Dim s1 As String
                    Dim s2 As String
                    Dim sasiaFisk As Double

                    myEcr.WriteCommand(Accent.Ecr.EcrCommands.Open_Bill, "1," & My.Settings.Fiskalna_Lozinka & ",1,R")

                    For c As Integer = 0 To DG.RowCount - 1
                        If IsDBNull(DG.Item(1, c).Value) OrElse DG.Item(1, c).Value = Nothing Then
                        Else
                            emertimi = DG.Item(2, c).Value
                            cena_pa_tvsh = DG.Item(3, c).Value
                            cena_me_tvsh = DG.Item(4, c).Value
                            sas_ddv = DG.Item(6, c).Value
                            barkod = DG.Item(9, c).Value
                            sasiaFisk = DG.Item(14, c).Value

                            back = Fiskall_DAVID_KtheTVSH(sas_ddv, barkod)

                            s = david_char_convert(emertimi)

                            If s.Length >= 30 Then
                                s1 = s.Substring(0, 30)
                                s2 = s.Substring(30, s.Length - 30)
                                myEcr.WriteCommand(Accent.Ecr.EcrCommands.Sale, Accent.Ecr.EcrTranslator.ConvertCp1251ToCyrillicByteArray(s1 & vbLf & s2 & vbTab & back & NUmDec2(cena_me_tvsh, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & NUmDec2(cena_pa_tvsh, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & NUmDec2(sasiaFisk * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture)))
                            Else
                                myEcr.WriteCommand(Accent.Ecr.EcrCommands.Sale, s & vbTab & back & NUmDec2(cena_me_tvsh, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & NUmDec2(cena_pa_tvsh, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & NUmDec2(sasiaFisk * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture))
                            End If
                        End If
                    Next

                    If _tip = "K" Then
                        myEcr.WriteCommand(Accent.Ecr.EcrCommands.Total, vbTab)
                    ElseIf _tip = "C" Then
                        myEcr.WriteCommand(Accent.Ecr.EcrCommands.Total, vbTab & "C")
                    Else
                        myEcr.WriteCommand(Accent.Ecr.EcrCommands.Total, vbTab)
                    End If

                    myEcr.WriteCommand(Accent.Ecr.EcrCommands.Close_Bill, "")
                    myEcr.ClosePort()

                    a_U_Shtyp_Fiskalna = True


                Catch ex As Exception
                    Try
                        If myEcr IsNot Nothing Then myEcr.ClosePort()
                    Catch
                    End Try
                    a_U_Shtyp_Fiskalna = False
                    If _gjuha() = "mk" Then

                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    ElseIf _gjuha() = "sq" Then

                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    ElseIf _gjuha() = "tr" Then

                        MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical, "Dikkat !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    End If

                End Try

                If a_U_Shtyp_Fiskalna = True Then
                    F5_Storno()
                End If

            Case Is = 3 ' ACCENT_PF-55       ====  DUNA computers duplicate
                Dim myEcr As Accent.Ecr.Ecr = Nothing
                Try

                    ' krijimi i ekancavet me pordhim 
                    myEcr = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)

                    Dim s As String
                    Dim s1 As String
                    Dim s2 As String
                    Dim sasiaFisk As Double
                    Dim s3 As String
                    Dim s4 As String
                    Dim s5 As String

                    myEcr.OpenPort()

                    s4 = ""
                    ' Open_Bill here takes tab-separated fields and no password, unlike cases 1
                    ' and 4.
                    myEcr.WriteCommand(Accent.Ecr.EcrCommands.Open_Bill, "1" & vbTab & "1" & vbTab & vbTab & "1" & vbTab)
                    For c As Integer = 0 To DG.RowCount - 1
                        If IsDBNull(DG.Item(1, c).Value) OrElse DG.Item(1, c).Value = Nothing Then
                        Else
                            emertimi = DG.Item(2, c).Value
                            ' The columns are read into swapped variables here, so column 4 still
                            ' lands in the 2-decimal field and column 3 in the 3-decimal field,
                            ' matching the other models.
                            cena_me_tvsh = DG.Item(3, c).Value
                            cena_pa_tvsh = DG.Item(4, c).Value
                            sas_ddv = DG.Item(6, c).Value
                            barkod = DG.Item(9, c).Value
                            sasiaFisk = DG.Item(14, c).Value

                            back = Fiskall_ACCENT_PF55_KtheTVSH(sas_ddv)

                            s = david_char_convert(emertimi)

                            If barkod = 1 Then
                                s1 = "1"
                            Else
                                s1 = "0"
                            End If


                            ' A zero column 14 sends "0" in both trailing fields instead of a
                            ' negated value.
                            If sasiaFisk <> 0 Then
                                s2 = NUmDec2(sasiaFisk * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture)
                                s3 = "2"
                            Else
                                s2 = "0"
                                s3 = "0"
                            End If

                            ' Names of 23 characters or more are cut to their first 23; the
                            ' remainder is not sent.
                            If s.Length >= 23 Then
                                s4 = s.Substring(0, 23)
                                s5 = s.Substring(23, s.Length - 23)
                                myEcr.WriteCommand(Accent.Ecr.EcrCommands.Sale, s4 & vbTab & back & vbTab & NUmDec2(cena_pa_tvsh, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbTab & NUmDec2(cena_me_tvsh, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbTab & s1 & vbTab & s3 & vbTab & s2 & vbTab)
                            Else
                                myEcr.WriteCommand(Accent.Ecr.EcrCommands.Sale, s & vbTab & back & vbTab & NUmDec2(cena_pa_tvsh, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbTab & NUmDec2(cena_me_tvsh, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbTab & s1 & vbTab & s3 & vbTab & s2 & vbTab)
                            End If
                        End If
                    Next
                    ' A card void ("C") pays with type "1", as the card receipt of this model does.
                    If _tip = "C" Then
                        myEcr.WriteCommand(Accent.Ecr.EcrCommands.Total, "1" & vbTab & vbTab)
                    Else
                        myEcr.WriteCommand(Accent.Ecr.EcrCommands.Total, "0" & vbTab & vbTab) ' deklarojme ne ges
                    End If

                    myEcr.WriteCommand(Accent.Ecr.EcrCommands.Close_Bill, "")
                    myEcr.WriteCommand(CByte(106), "20")
                    myEcr.ClosePort()

                    a_U_Shtyp_Fiskalna = True

                Catch ex As Exception
                    Try
                        If myEcr IsNot Nothing Then myEcr.ClosePort()
                    Catch
                    End Try
                    a_U_Shtyp_Fiskalna = False
                    If _gjuha() = "mk" Then

                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    ElseIf _gjuha() = "sq" Then

                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    ElseIf _gjuha() = "tr" Then

                        MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical, "Dikkat !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    End If
                    ' On failure this leaves the Select, so the flag check below is skipped.
                    Exit Select

                End Try

                If a_U_Shtyp_Fiskalna = True Then
                    F5_Storno()
                End If

            Case Is = 6 ' ACCENT_PF-55       ==== procedura e re e printerit    ACCENT 
                Dim myEcr As Accent.Ecr.Ecr = Nothing
                Try
                    Dim sta As String
                    Dim kolicTxt, cenaBezDDV, rabat As Double
                    Dim kodArtikal As Integer
                    Dim kolic, kolic1 As String
                    Dim s As String
                    Dim s1 As String
                    Dim s2 As String
                    Dim sasiaFisk As Double
                    Dim s3 As String
                    Dim s4 As String


                    myEcr = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)


                    myEcr.OpenPort()

                    ' This model is opened with raw command 85 and closed with 86 below, rather
                    ' than with Open_Bill and Close_Bill.
                    myEcr.WriteCommand(CByte(85), "01," & My.Settings.Fiskalna_Lozinka & ",1")


                    For c As Integer = 0 To DG.RowCount - 1
                        If IsDBNull(DG.Item(1, c).Value) OrElse DG.Item(1, c).Value = Nothing Then
                        Else
                            emertimi = DG.Item(2, c).Value
                            kolicTxt = DG.Item(3, c).Value
                            cenaBezDDV = DG.Item(4, c).Value
                            rabat = DG.Item(6, c).Value
                            kodArtikal = DG.Item(9, c).Value
                            sasiaFisk = DG.Item(14, c).Value
                            back = Fiskall_ACCENT_KtheTVSH(rabat)
                            sta = david_char_convert(emertimi)
                            ' Column 9 = 1 prefixes the tax group with "@". Otherwise s1 is
                            ' Nothing, which concatenates as an empty string.
                            If kodArtikal = 1 Then
                                s1 = "@"
                            Else
                                s1 = Nothing
                            End If

                            ' Column 14 is appended negated after a comma, as on this model's
                            ' receipt; a zero leaves the part out.
                            If sasiaFisk <> 0 Then
                                s4 = "," & NUmDec2(sasiaFisk * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture)
                            Else
                                s4 = Nothing
                            End If

                            If sta.Length >= 23 Then
                                s2 = sta.Substring(0, 23)
                                s3 = sta.Substring(23, sta.Length - 23)
                                myEcr.WriteCommand(Accent.Ecr.EcrCommands.Sale, s2 & vbLf & s3 & vbTab & s1 & back & "+" & NUmDec2(cenaBezDDV, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & NUmDec2(kolicTxt, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & s4)
                            Else
                                myEcr.WriteCommand(Accent.Ecr.EcrCommands.Sale, sta & vbLf & vbTab & s1 & back & "+" & NUmDec2(cenaBezDDV, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & NUmDec2(kolicTxt, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & s4)
                            End If
                        End If
                    Next
                    myEcr.WriteCommand(CByte(51), "11")
                    ' A card void ("C") pays with "D", as the card receipt of this model does.
                    If _tip = "C" Then
                        myEcr.WriteCommand(Accent.Ecr.EcrCommands.Total, vbLf & vbTab & "D")
                    Else
                        myEcr.WriteCommand(Accent.Ecr.EcrCommands.Total, "")
                    End If
                    myEcr.WriteCommand(CByte(86), "")

                    myEcr.ClosePort()

                    a_U_Shtyp_Fiskalna = True

                Catch ex As Exception
                    Try
                        If myEcr IsNot Nothing Then myEcr.ClosePort()
                    Catch
                    End Try
                    a_U_Shtyp_Fiskalna = False
                    If _gjuha() = "mk" Then

                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    ElseIf _gjuha() = "sq" Then

                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    ElseIf _gjuha() = "tr" Then

                        MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical, "Dikkat !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    End If

                End Try

                If a_U_Shtyp_Fiskalna = True Then
                    F5_Storno()
                End If
            Case Is = 5 'David_new
                Try
                    ' The COM port setting is passed as the clsRazvigorec constructor argument,
                    ' not formatted as "COMn".
                    Dim cokolVredPLU As Integer = My.Settings.Fiskalna_ComPort
                    Dim PrintFiscalno As New clsRazvigorec(cokolVredPLU)
                    Dim smetkaStavki As New List(Of Stavka)
                    Dim nov_Fisk_Stavki As Stavka = Nothing
                    Dim kolic As String


                    For c As Integer = 0 To DG.RowCount - 1
                        If IsDBNull(DG.Item(1, c).Value) OrElse DG.Item(1, c).Value = Nothing Then
                        Else
                            emertimi = DG.Item(2, c).Value
                            cena_pa_tvsh = DG.Item(3, c).Value
                            cena_me_tvsh = DG.Item(4, c).Value
                            sas_ddv = DG.Item(6, c).Value
                            barkod = DG.Item(9, c).Value
                            kategoria = DG.Item(14, c).Value

                            ' Names are cut to 20 characters and, unlike the other models, are not
                            ' passed through david_char_convert.
                            If emertimi.Length > 20 Then
                                emertimi = emertimi.Substring(0, 20)
                            End If

                            nov_Fisk_Stavki.Artikal = emertimi
                            ' Column 3 goes in as Kolicina and column 4 as Cena, both with 3
                            ' decimals.
                            nov_Fisk_Stavki.Kolicina = NUmDec2(cena_pa_tvsh, 3)
                            nov_Fisk_Stavki.Cena = NUmDec2(cena_me_tvsh, 3)

                            ' When Firma_EdbMK is 1, the group follows the rate: 18 gives A, 5
                            ' gives B, 10 gives D, 0 gives C. Any other rate, or a Firma_EdbMK
                            ' other than 0 or 1, leaves DDV unset. With 0, every item is group A.
                            Select Case My.Settings.Firma_EdbMK
                                Case Is = 1
                                    Select Case sas_ddv
                                        Case Is = 18
                                            nov_Fisk_Stavki.DDV = clsRazvigorec.VATgroup.A
                                        Case Is = 5
                                            nov_Fisk_Stavki.DDV = clsRazvigorec.VATgroup.B
                                        Case Is = 10
                                            nov_Fisk_Stavki.DDV = clsRazvigorec.VATgroup.D
                                        Case Is = 0
                                            nov_Fisk_Stavki.DDV = clsRazvigorec.VATgroup.C

                                    End Select
                                Case Is = 0
                                    nov_Fisk_Stavki.DDV = clsRazvigorec.VATgroup.A
                            End Select

                            ' Only 1 and 0 set the flag; any other column-9 value leaves it unset.
                            Select Case barkod
                                Case Is = 1
                                    nov_Fisk_Stavki.MakedonskiProizvod = clsRazvigorec.MacedonianProduct.Yes
                                Case Is = 0
                                    nov_Fisk_Stavki.MakedonskiProizvod = clsRazvigorec.MacedonianProduct.No

                            End Select
                            nov_Fisk_Stavki.MineralnoMaslo = clsRazvigorec.MineralOil.No

                            smetkaStavki.Add(nov_Fisk_Stavki)
                        End If
                    Next

                    If _tip = "K" Then
                        PrintFiscalno.StornaSmetka(smetkaStavki.ToArray, clsRazvigorec.PaymentType.Gotovinska)
                    ElseIf _tip = "C" Then
                        PrintFiscalno.StornaSmetka(smetkaStavki.ToArray, clsRazvigorec.PaymentType.CekesnaSmetka)
                    Else
                        PrintFiscalno.StornaSmetka(smetkaStavki.ToArray, clsRazvigorec.PaymentType.Gotovinska)
                    End If
                    a_U_Shtyp_Fiskalna = True

                Catch ex As Exception
                    a_U_Shtyp_Fiskalna = False
                    If _gjuha() = "mk" Then

                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    ElseIf _gjuha() = "sq" Then

                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    ElseIf _gjuha() = "tr" Then

                        MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical, "Dikkat !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    End If

                End Try

                If a_U_Shtyp_Fiskalna = True Then
                    F5_Storno()
                End If
            Case Is = 7 ' datex fp 700 kaso
                Dim myEcr As Accent.Ecr.Ecr = Nothing
                Try
                    Dim kolic_fisk As Double
                    myEcr = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)
                    myEcr.OpenPort()

                    ' Raw command 66 "1" is sent before the bill is opened. Open_Bill here
                    ' separates its fields with ';' rather than ','.
                    myEcr.WriteCommand(CByte(66), "1")
                    myEcr.WriteCommand(Accent.Ecr.EcrCommands.Open_Bill, "1;" & My.Settings.Fiskalna_Lozinka & ";1")
                    Dim cmd1 As String
                    Dim cmd2 As String
                    Dim kod_mallit As String
                    kod_mallit = ""
                    For c As Integer = 0 To DG.RowCount - 1
                        If IsDBNull(DG.Item(1, c).Value) OrElse DG.Item(1, c).Value = Nothing Then
                        Else
                            ' Column 12 is the item code, left-padded with zeros to 8 characters,
                            ' so "12" becomes "00000012". PadLeft never truncates, so longer codes
                            ' go out unchanged.
                            kod_mallit = DG.Item(12, c).Value
                            kolic_fisk = DG.Item(3, c).Value
                            cena_pa_tvsh = DG.Item(4, c).Value
                            sas_ddv = DG.Item(6, c).Value
                            kategoria = DG.Item(14, c).Value
                            back = Fiskall_DATEKS_FP700_KS_KtheTVSH(sas_ddv)
                            If kategoria <> 0 Then
                                cmd1 = "," & NUmDec2(kategoria * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture)
                            Else
                                cmd1 = Nothing
                            End If
                            ' "F3" and "F2" use the invariant culture, so 1234.5 becomes
                            ' "1234.500" whatever the Windows regional settings.
                            myEcr.WriteCommand(CByte(58), "D^" & kod_mallit.PadLeft(8, "0"c) & "*" & NUmDec2(kolic_fisk, 3).ToString("F3", System.Globalization.CultureInfo.InvariantCulture) & "#" & NUmDec2(cena_pa_tvsh, 2).ToString("F2", System.Globalization.CultureInfo.InvariantCulture) & cmd1)
                        End If
                    Next
                    ' Here "C" sends "D" for cheque, and other values send an empty Total.
                    If _tip = "K" Then
                        myEcr.WriteCommand(Accent.Ecr.EcrCommands.Total, "")
                    ElseIf _tip = "C" Then
                        ' control D 
                        myEcr.WriteCommand(Accent.Ecr.EcrCommands.Total, "D")
                    Else
                        myEcr.WriteCommand(Accent.Ecr.EcrCommands.Total, "")
                    End If
                    myEcr.WriteCommand(Accent.Ecr.EcrCommands.Close_Bill, "")
                    myEcr.ClosePort()
                    a_U_Shtyp_Fiskalna = True

                Catch ex As Exception
                    Try
                        If myEcr IsNot Nothing Then myEcr.ClosePort()
                    Catch
                    End Try
                    a_U_Shtyp_Fiskalna = False
                    If _gjuha() = "mk" Then

                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    ElseIf _gjuha() = "sq" Then

                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    ElseIf _gjuha() = "tr" Then

                        MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical, "Dikkat !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    End If
                End Try

                ' This model records a price adjustment instead of calling F5_Storno.
                ' Par_PrejIspratnice = 1 only marks Nacin_Print as "OK"; any other value also
                ' saves through F5_Snimi.
                If a_U_Shtyp_Fiskalna = True Then
                    If Par_PrejIspratnice = 1 Then ' dokumentate fature vlezni rezvon
                        Krijo_Nivelacija()
                        Nacin_Print = "OK"
                    Else
                        Krijo_Nivelacija()
                        F5_Snimi()
                    End If
                End If


        End Select

    End Sub

End Class
