' Sends the current sale from the DG grid to the fiscal printer chosen by
' My.Settings.Fiskalna_tip, with CC_Vlera as the paid amount, and passes the sale on only after
' the printer step succeeded. Every type except 2 drives a serial COM port through Accent.Ecr.Ecr
' numeric commands: one command before the items, one per grid row, then payment and closing
' commands. Type 2 builds the whole receipt as one text and hands it to Funkcionet_Perbashketa's
' file routines. Types 1, 2, 3, 4 and 6 read grid columns 2 name, 3 quantity, 4 price, 6 retail
' price, 9 tax class and 14 discount, while type 7 reads 12, 3, 4, 6 and 14. The form-level flag
' a_U_Shtyp_Fiskalna records whether printing got through, and only when it is True does
' Krijo_Nivelacija run, followed by F8_Snimi or F5_Snimi. Option Compare Text makes string
' comparisons such as the language checks case-insensitive.
Option Compare Text
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinGrid
Imports System.IO.Ports
Imports System.Data.SqlTypes


Partial Public Class Pos_Shitje
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' CC_Vlera is the amount sent with the payment command. pare_vlera reaches the device only in
    ''' type 6, as the "P" line, and is otherwise only forwarded to F8_Snimi.
    ''' </summary>
    Public Sub Print_CreditnaC(ByVal CC_Vlera As Double, ByVal pare_vlera As Double)
        ' Any Fiskalna_tip value without a Case of its own, such as 5, falls through and does
        ' nothing: nothing is printed, the flag is untouched, and nothing is passed on.
        Select Case My.Settings.Fiskalna_tip
            ' Type 0 is an empty branch, so neither Krijo_Nivelacija nor F8_Snimi runs for it.
            Case 0

            Case 1
                'FISCAL DUNA
                Dim Cmd_Message_Tatimor As Accent.Ecr.Ecr
                Dim I As Integer
                Dim Artikulli As String
                Dim Sasia, Cmimi, Gjendja, Qmimi_Pakices, Cmimi_pa_Tvsh As Double
                Try
                    ' The port name is "COM" plus the setting, so a Fiskalna_ComPort of 3 opens
                    ' COM3. A failure in the constructor or in OpenPort jumps to the Catch before
                    ' any item is sent.
                    Cmd_Message_Tatimor = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)
                    Cmd_Message_Tatimor.OpenPort()
                    ' Command 48 goes first and carries the Fiskalna_Lozinka setting between "1,"
                    ' and ",1". The fixed order after it is 49 for each row, 53, 53 and then 56.
                    Cmd_Message_Tatimor.WriteCommand(48, "1," & My.Settings.Fiskalna_Lozinka & ",1")
                    ' The loop visits every row index from 0 to RowCount - 1. With an empty grid
                    ' it does not run, and commands 48, 53, 53 and 56 are still sent.
                    For I = 0 To DG.RowCount - 1
                        ' Rows whose column 1 is DBNull or compares equal to Nothing, such as an
                        ' empty cell, are skipped, so only filled rows produce item lines.
                        If IsDBNull(DG(1, I).Value) OrElse DG(1, I).Value = Nothing Then Continue For
                        Artikulli = DG(2, I).Value
                        Sasia = DG(3, I).Value
                        Cmimi = DG(4, I).Value
                        Qmimi_Pakices = DG(6, I).Value
                        ' Column 14 is always sent negated after a comma, even when it is zero;
                        ' types 6 and 7 differ here. A grid value of 5 goes out as ",-5".
                        Gjendja = DG(14, I).Value
                        Dim Tvsh_Klasa As Integer = DG(9, I).Value
                        ' The tax-class text comes from both the retail price in column 6 and the
                        ' integer class in column 9. It is placed right after the tab and before
                        ' the price.
                        Dim klasat_tvsh As String = Funkcionet_Perbashketa.Fiskall_DUNA_KtheTVSH(Qmimi_Pakices, Tvsh_Klasa)

                        Dim Artikull_David_Convert As String = Funkcionet_Perbashketa.david_char_convert(Artikulli)
                        ' Names of 30 characters or more are split into the first 30 and the
                        ' remainder, joined by a line feed. A 34-character name becomes 30
                        ' characters, vbLf, then 4 characters. A name of exactly 30 takes this
                        ' branch with an empty remainder.
                        If Artikull_David_Convert.Length >= 30 Then
                            Dim pjesa_e_pare As String = Artikull_David_Convert.Substring(0, 30)
                            Dim pjesa_e_dyte As String = Artikull_David_Convert.Substring(30, Artikull_David_Convert.Length - 30)
                            ' Only in this long-name branch is the item line passed through
                            ' ConvertCp1251ToCyrillicByteArray and sent as a byte array. Short
                            ' names go as a plain string.
                            Cmd_Message_Tatimor.WriteCommand(49, Accent.Ecr.EcrTranslator.ConvertCp1251ToCyrillicByteArray(pjesa_e_pare & vbLf & pjesa_e_dyte & vbTab & klasat_tvsh & Funkcionet_Perbashketa.NUmDec2(Cmimi, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & Funkcionet_Perbashketa.NUmDec2(Sasia, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & Funkcionet_Perbashketa.NUmDec2(Gjendja * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture)))
                        Else
                            ' A short name gets no line feed. The layout is name, tab, tax class,
                            ' price, "*", quantity, ",", negated discount. The invariant culture
                            ' keeps the decimal separator a dot whatever the Windows locale, so
                            ' 12.5 is written as "12.5".
                            Cmd_Message_Tatimor.WriteCommand(49, Artikull_David_Convert & vbTab & klasat_tvsh & Funkcionet_Perbashketa.NUmDec2(Cmimi, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & Funkcionet_Perbashketa.NUmDec2(Sasia, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & Funkcionet_Perbashketa.NUmDec2(Gjendja * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture))
                        End If

                    Next
                    ' After the items, command 53 carries CC_Vlera behind "C". The method never
                    ' compares this amount with the sum of the item lines.
                    Cmd_Message_Tatimor.WriteCommand(53, vbTab & "C" & Funkcionet_Perbashketa.NUmDec2(CC_Vlera, 2).ToString(System.Globalization.CultureInfo.InvariantCulture))
                    ' A second 53 with only a tab follows before 56; type 4 sends the same pair.
                    Cmd_Message_Tatimor.WriteCommand(53, vbTab)
                    ' Command 56, with an empty payload, is the last command before the port is
                    ' closed.
                    Cmd_Message_Tatimor.WriteCommand(56, "")
                    Cmd_Message_Tatimor.ClosePort()
                    ' The flag is set only after ClosePort returns, so an exception from any
                    ' earlier command leaves the flag False through the Catch.
                    a_U_Shtyp_Fiskalna = True
                Catch ex As Exception
                    Try
                        ' Closing sits in a nested Try that swallows its own error, so a second
                        ' failure while closing cannot stop the flag from being reset or the
                        ' message from showing.
                        If Cmd_Message_Tatimor IsNot Nothing Then Cmd_Message_Tatimor.ClosePort()
                    Catch
                    End Try
                    a_U_Shtyp_Fiskalna = False
                    ' Because of Option Compare Text this check ignores case. "mk" and any
                    ' unmatched or unset code get the same Macedonian message, "sq" gets an
                    ' Albanian text and "tr" a Turkish one.
                    If Funkcionet_Perbashketa._gjuha = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    ElseIf Funkcionet_Perbashketa._gjuha = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    ElseIf Funkcionet_Perbashketa._gjuha = "tr" Then
                        MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical, "Dikkat !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    End If
                End Try
                ' Krijo_Nivelacija runs before F8_Snimi, and both run only when the print
                ' succeeded. A rejected command or a port failure therefore never reaches them.
                If a_U_Shtyp_Fiskalna = True Then
                    Krijo_Nivelacija()
                    F8_Snimi(CC_Vlera, pare_vlera)
                End If


            Case 2
                'FISCAL MILENIUM

                Dim I As Integer
                Dim Artikulli As String
                Dim Sasia, Cmimi, Gjendja, Qmimi_Pakices, Cmimi_pa_Tvsh As Double
                Dim Pamja As String
                Try
                    ' Type 2 opens no port here. It collects the whole receipt as CRLF-separated
                    ' records, and the first record starts with "!01," and carries the password
                    ' setting.
                    Pamja = "!01," & My.Settings.Fiskalna_Lozinka & ",1" & vbCrLf
                    ' Bajti_Fillestar is a running counter whose character code leads each record.
                    ' Starting from 33, the first item record gets Chr(34), the second Chr(35),
                    ' and so on.
                    Dim Bajti_Fillestar As Integer = 33

                    For I = 0 To DG.RowCount - 1
                        If IsDBNull(DG(1, I).Value) OrElse DG(1, I).Value = Nothing Then Continue For
                        Artikulli = DG(2, I).Value
                        Sasia = DG(3, I).Value
                        Cmimi = DG(4, I).Value
                        Qmimi_Pakices = DG(6, I).Value
                        Gjendja = DG(14, I).Value

                        Dim Tvsh_Klasa As Integer = DG(9, I).Value
                        Dim klasat_tvsh As String = Funkcionet_Perbashketa.Fiskall_DAVID_M_KtheTVSH(Qmimi_Pakices, Tvsh_Klasa)

                        Dim Artikull_David_Convert As String = Funkcionet_Perbashketa.david_char_convert(Artikulli)

                        If Artikull_David_Convert.Length >= 30 Then
                            Dim pjesa_e_pare As String = Artikull_David_Convert.Substring(0, 30)
                            Dim pjesa_e_dyte As String = Artikull_David_Convert.Substring(30, Artikull_David_Convert.Length - 30)
                            ' An item record is the counter character, the code "1", the name
                            ' split at 30 by a line feed, a tab, the tax class, price "*"
                            ' quantity, and "," with the negated column 14 value, ended by CRLF.
                            Pamja = Pamja & Chr(Bajti_Fillestar + 1) & "1" & pjesa_e_pare & vbLf & pjesa_e_dyte & vbTab & klasat_tvsh & Funkcionet_Perbashketa.NUmDec2(Cmimi, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & Funkcionet_Perbashketa.NUmDec2(Sasia, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & Funkcionet_Perbashketa.NUmDec2(Gjendja * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbCrLf
                        Else
                            ' Unlike types 1 and 4, a short name here is still followed by a line
                            ' feed and an empty second part.
                            Dim pjesa_e_pare As String = Artikull_David_Convert
                            Dim pjesa_e_dyte As String = ""
                            Pamja = Pamja & Chr(Bajti_Fillestar + 1) & "1" & pjesa_e_pare & vbLf & pjesa_e_dyte & vbTab & klasat_tvsh & Funkcionet_Perbashketa.NUmDec2(Cmimi, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & Funkcionet_Perbashketa.NUmDec2(Sasia, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & Funkcionet_Perbashketa.NUmDec2(Gjendja * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbCrLf
                        End If
                        ' The counter advances only for rows that were not skipped, so the record
                        ' characters stay consecutive even when the grid has empty rows.
                        Bajti_Fillestar = Bajti_Fillestar + 1

                    Next

                    ' The payment record takes the next character code and carries CC_Vlera. With
                    ' two items the records use 34 and 35, then 36 for this line and 37 for the
                    ' final "8" record.
                    Pamja = Pamja & Chr(Bajti_Fillestar + 1) & "5" & vbTab & "C" & Funkcionet_Perbashketa.NUmDec2(CC_Vlera, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbCrLf
                    ' The final record has no CRLF after it, unlike every record before it.
                    Pamja = Pamja & Chr(Bajti_Fillestar + 2) & "8"

                    ' The text goes first to _FileIN_Fiskalna and then to _Print_Fiskalna_File.
                    ' The flag becomes True as soon as both return without an exception.
                    Funkcionet_Perbashketa._FileIN_Fiskalna(Pamja)
                    Funkcionet_Perbashketa._Print_Fiskalna_File()
                    a_U_Shtyp_Fiskalna = True
                Catch ex As Exception
                    a_U_Shtyp_Fiskalna = False
                    If Funkcionet_Perbashketa._gjuha = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    ElseIf Funkcionet_Perbashketa._gjuha = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    ElseIf Funkcionet_Perbashketa._gjuha = "tr" Then
                        MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical, "Dikkat !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    End If
                End Try
                If a_U_Shtyp_Fiskalna = True Then
                    Krijo_Nivelacija()
                    F8_Snimi(CC_Vlera, pare_vlera)
                End If

            Case 4
                'FISCAL DAVID

                Dim Cmd_Message_Tatimor As Accent.Ecr.Ecr
                Dim I As Integer
                Dim Artikulli As String
                Dim Sasia, Cmimi, Gjendja, Qmimi_Pakices, Cmimi_pa_Tvsh As Double
                Try
                    ' Type 4 sends the same command sequence and line layout as type 1. Only the
                    ' tax-class text differs, as it comes from Fiskall_DAVID_KtheTVSH.
                    Cmd_Message_Tatimor = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)
                    Cmd_Message_Tatimor.OpenPort()
                    Cmd_Message_Tatimor.WriteCommand(48, "1," & My.Settings.Fiskalna_Lozinka & ",1")
                    For I = 0 To DG.RowCount - 1
                        If IsDBNull(DG(1, I).Value) OrElse DG(1, I).Value = Nothing Then Continue For
                        Artikulli = DG(2, I).Value
                        Sasia = DG(3, I).Value
                        Cmimi = DG(4, I).Value
                        Qmimi_Pakices = DG(6, I).Value
                        Gjendja = DG(14, I).Value

                        Dim Tvsh_Klasa As Integer = DG(9, I).Value
                        Dim klasat_tvsh As String = Funkcionet_Perbashketa.Fiskall_DAVID_KtheTVSH(Qmimi_Pakices, Tvsh_Klasa)

                        Dim Artikull_David_Convert As String = Funkcionet_Perbashketa.david_char_convert(Artikulli)
                        If Artikull_David_Convert.Length >= 30 Then
                            Dim pjesa_e_pare As String = Artikull_David_Convert.Substring(0, 30)
                            Dim pjesa_e_dyte As String = Artikull_David_Convert.Substring(30, Artikull_David_Convert.Length - 30)
                            Cmd_Message_Tatimor.WriteCommand(49, Accent.Ecr.EcrTranslator.ConvertCp1251ToCyrillicByteArray(pjesa_e_pare & vbLf & pjesa_e_dyte & vbTab & klasat_tvsh & Funkcionet_Perbashketa.NUmDec2(Cmimi, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & Funkcionet_Perbashketa.NUmDec2(Sasia, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & Funkcionet_Perbashketa.NUmDec2(Gjendja * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture)))
                        Else
                            Cmd_Message_Tatimor.WriteCommand(49, Artikull_David_Convert & vbTab & klasat_tvsh & Funkcionet_Perbashketa.NUmDec2(Cmimi, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & Funkcionet_Perbashketa.NUmDec2(Sasia, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & Funkcionet_Perbashketa.NUmDec2(Gjendja * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture))
                        End If

                    Next
                    Cmd_Message_Tatimor.WriteCommand(53, vbTab & "C" & Funkcionet_Perbashketa.NUmDec2(CC_Vlera, 2).ToString(System.Globalization.CultureInfo.InvariantCulture))

                    Cmd_Message_Tatimor.WriteCommand(53, vbTab)
                    Cmd_Message_Tatimor.WriteCommand(56, "")
                    Cmd_Message_Tatimor.ClosePort()
                    a_U_Shtyp_Fiskalna = True
                Catch ex As Exception
                    Try
                        If Cmd_Message_Tatimor IsNot Nothing Then Cmd_Message_Tatimor.ClosePort()
                    Catch
                    End Try
                    a_U_Shtyp_Fiskalna = False
                    If Funkcionet_Perbashketa._gjuha = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    ElseIf Funkcionet_Perbashketa._gjuha = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    ElseIf Funkcionet_Perbashketa._gjuha = "tr" Then
                        MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical, "Dikkat !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    End If
                End Try
                If a_U_Shtyp_Fiskalna = True Then
                    Krijo_Nivelacija()
                    F8_Snimi(CC_Vlera, pare_vlera)
                End If
            Case 6
                'FISCAL ACCENT
                Dim Cmd_Message_Tatimor As Accent.Ecr.Ecr
                Dim I As Integer
                Dim Artikulli As String
                Dim Sasia, Cmimi, Gjendja, Qmimi_Pakices As Double
                Try
                    Cmd_Message_Tatimor = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)
                    Cmd_Message_Tatimor.OpenPort()
                    ' Command 48 for this type puts "01" rather than "1" before the password.
                    Cmd_Message_Tatimor.WriteCommand(48, "01," & My.Settings.Fiskalna_Lozinka & ",1")
                    For I = 0 To DG.RowCount - 1
                        If IsDBNull(DG(1, I).Value) OrElse DG(1, I).Value = Nothing Then Continue For
                        Artikulli = DG(2, I).Value
                        Sasia = DG(3, I).Value
                        Cmimi = DG(4, I).Value
                        Qmimi_Pakices = DG(6, I).Value
                        Gjendja = DG(14, I).Value

                        ' Here the tax class depends only on the retail price in column 6; column
                        ' 9 is handled separately below.
                        Dim klasat_tvsh As String = Funkcionet_Perbashketa.Fiskall_ACCENT_KtheTVSH(Qmimi_Pakices)

                        Dim Artikull_David_Convert As String = Funkcionet_Perbashketa.david_char_convert(Artikulli)
                        Dim Artikulli_NVSH As String
                        Dim Ulje_Gjendja As String

                        ' A column 9 value of 1 puts "@" in front of the tax class. Any other
                        ' value adds nothing, because concatenating Nothing yields an empty
                        ' string.
                        Dim Tvsh_Klasa As Integer = DG(9, I).Value
                        If Tvsh_Klasa = 1 Then
                            Artikulli_NVSH = "@"
                        Else
                            Artikulli_NVSH = Nothing
                        End If
                        ' When column 14 is zero the discount part is left out and the line ends
                        ' with the quantity. A value of 5 appends ",-5".
                        If Gjendja <> 0 Then
                            Ulje_Gjendja = "," & Funkcionet_Perbashketa.NUmDec2(Gjendja * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture)
                        Else
                            Ulje_Gjendja = Nothing
                        End If
                        ' This device splits names at 23 characters rather than 30.
                        If Artikull_David_Convert.Length >= 23 Then
                            Dim pjesa_e_pare As String = Artikull_David_Convert.Substring(0, 23)
                            Dim pjesa_e_dyte As String = Artikull_David_Convert.Substring(23, Artikull_David_Convert.Length - 23)
                            ' Every item line of this type has "+" between the tax class and the
                            ' price. Neither branch applies the Cp1251 conversion.
                            Cmd_Message_Tatimor.WriteCommand(49, pjesa_e_pare & vbLf & pjesa_e_dyte & vbTab & Artikulli_NVSH & klasat_tvsh & "+" & Funkcionet_Perbashketa.NUmDec2(Cmimi, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & Funkcionet_Perbashketa.NUmDec2(Sasia, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & Ulje_Gjendja)
                        Else
                            ' Short names are still followed by a line feed, which leaves an empty
                            ' second part before the tab.
                            Cmd_Message_Tatimor.WriteCommand(49, Artikull_David_Convert & vbLf & vbTab & Artikulli_NVSH & klasat_tvsh & "+" & Funkcionet_Perbashketa.NUmDec2(Cmimi, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & Funkcionet_Perbashketa.NUmDec2(Sasia, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & Ulje_Gjendja)
                        End If
                    Next
                    ' Command 51 with "11" goes between the items and the payment lines; no other
                    ' branch sends it.
                    Cmd_Message_Tatimor.WriteCommand(51, "11")

                    ' Two 53 commands follow. "D" carries CC_Vlera and "P" carries pare_vlera, and
                    ' this is the only branch that sends pare_vlera to the device.
                    Cmd_Message_Tatimor.WriteCommand(53, vbLf & vbTab & "D" & Funkcionet_Perbashketa.NUmDec2(CC_Vlera, 2).ToString(System.Globalization.CultureInfo.InvariantCulture))
                    Cmd_Message_Tatimor.WriteCommand(53, vbLf & vbTab & "P" & Funkcionet_Perbashketa.NUmDec2(pare_vlera, 2).ToString(System.Globalization.CultureInfo.InvariantCulture))
                    Cmd_Message_Tatimor.WriteCommand(56, "")
                    ' Command 106 with an empty payload follows 56, also only in this branch.
                    Cmd_Message_Tatimor.WriteCommand(106, "")
                    Cmd_Message_Tatimor.ClosePort()
                    a_U_Shtyp_Fiskalna = True
                Catch ex As Exception
                    Try
                        If Cmd_Message_Tatimor IsNot Nothing Then Cmd_Message_Tatimor.ClosePort()
                    Catch
                    End Try
                    a_U_Shtyp_Fiskalna = False
                    If Funkcionet_Perbashketa._gjuha = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    ElseIf Funkcionet_Perbashketa._gjuha = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    ElseIf Funkcionet_Perbashketa._gjuha = "tr" Then
                        MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical, "Dikkat !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    End If
                End Try
                If a_U_Shtyp_Fiskalna = True Then
                    Krijo_Nivelacija()
                    F8_Snimi(CC_Vlera, pare_vlera)
                End If

            Case 3
                'FISCAL ACCENT PF55

                Dim Cmd_Message_Tatimor As Accent.Ecr.Ecr
                Dim I As Integer
                Dim Artikulli As String
                Dim Sasia, Cmimi, Gjendja, Qmimi_Pakices, Cmimi_pa_Tvsh As Double
                Try
                    Cmd_Message_Tatimor = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)
                    Cmd_Message_Tatimor.OpenPort()
                    Dim Pamja As String = ""
                    ' Type 3 separates fields with tabs and ends each command with a trailing tab.
                    ' Its command 48 carries no password setting.
                    Cmd_Message_Tatimor.WriteCommand(48, "1" & vbTab & "1" & vbTab & vbTab & "0" & vbTab)
                    For I = 0 To DG.RowCount - 1
                        If IsDBNull(DG(1, I).Value) OrElse DG(1, I).Value = Nothing Then Continue For
                        Artikulli = DG(2, I).Value
                        Sasia = DG(3, I).Value
                        Cmimi = DG(4, I).Value
                        Qmimi_Pakices = DG(6, I).Value
                        Gjendja = DG(14, I).Value

                        ' The tax class comes from the retail price alone, through
                        ' Fiskall_ACCENT_PF55_KtheTVSH.
                        Dim klasat_tvsh As String = Funkcionet_Perbashketa.Fiskall_ACCENT_PF55_KtheTVSH(Qmimi_Pakices)

                        Dim Artikull_David_Convert As String = Funkcionet_Perbashketa.david_char_convert(Artikulli)

                        ' Column 9 becomes its own "1" or "0" field rather than a prefix on the
                        ' tax class.
                        Dim Tvsh_Klasa As Integer = DG(9, I).Value
                        Dim Klasa_Tvsh_Artikulli As String
                        If Tvsh_Klasa = 1 Then
                            Klasa_Tvsh_Artikulli = "1"
                        Else
                            Klasa_Tvsh_Artikulli = "0"
                        End If
                        Dim sasia_Ulje As String
                        Dim sasia_Artikulli As String
                        ' A nonzero discount sends "2" and then the negated amount, so 5 gives "2"
                        ' and "-5". A zero discount sends "0" in both fields.
                        If Gjendja <> 0 Then
                            sasia_Ulje = Funkcionet_Perbashketa.NUmDec2(Gjendja * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture)
                            sasia_Artikulli = "2"
                        Else
                            sasia_Ulje = "0"
                            sasia_Artikulli = "0"
                        End If
                        ' Names of 23 characters or more are cut to their first 23, because only
                        ' the first part is written into the line.
                        If Artikull_David_Convert.Length >= 23 Then
                            Dim pjesa_e_pare As String = Artikull_David_Convert.Substring(0, 23)
                            Dim pjesa_e_dyte As String = Artikull_David_Convert.Substring(23, Artikull_David_Convert.Length - 23)
                            ' The field order is name, tax class, price, quantity, column 9 flag,
                            ' discount flag, discount, each followed by a tab.
                            Cmd_Message_Tatimor.WriteCommand(49, pjesa_e_pare & vbTab & klasat_tvsh & vbTab & Funkcionet_Perbashketa.NUmDec2(Cmimi, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbTab & Funkcionet_Perbashketa.NUmDec2(Sasia, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbTab & Klasa_Tvsh_Artikulli & vbTab & sasia_Artikulli & vbTab & sasia_Ulje & vbTab)
                        Else
                            Cmd_Message_Tatimor.WriteCommand(49, Artikull_David_Convert & vbTab & klasat_tvsh & vbTab & Funkcionet_Perbashketa.NUmDec2(Cmimi, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbTab & Funkcionet_Perbashketa.NUmDec2(Sasia, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbTab & Klasa_Tvsh_Artikulli & vbTab & sasia_Artikulli & vbTab & sasia_Ulje & vbTab)
                        End If

                    Next
                    ' Payment is "1", tab, CC_Vlera, tab. A second 53 with "0" and two tabs comes
                    ' before 56.
                    Cmd_Message_Tatimor.WriteCommand(53, "1" & vbTab & Funkcionet_Perbashketa.NUmDec2(CC_Vlera, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbTab)
                    Cmd_Message_Tatimor.WriteCommand(53, "0" & vbTab & vbTab)
                    Cmd_Message_Tatimor.WriteCommand(56, "")
                    Cmd_Message_Tatimor.ClosePort()
                    a_U_Shtyp_Fiskalna = True
                Catch ex As Exception
                    Try
                        If Cmd_Message_Tatimor IsNot Nothing Then Cmd_Message_Tatimor.ClosePort()
                    Catch
                    End Try
                    a_U_Shtyp_Fiskalna = False
                    If Funkcionet_Perbashketa._gjuha = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    ElseIf Funkcionet_Perbashketa._gjuha = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    ElseIf Funkcionet_Perbashketa._gjuha = "tr" Then
                        MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical, "Dikkat !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    End If
                    ' Exit Select leaves the method right after the message. The flag is already
                    ' False, so the result matches the other branches, which reach the posting
                    ' check and skip it.
                    Exit Select
                End Try
                If a_U_Shtyp_Fiskalna = True Then
                    Krijo_Nivelacija()
                    F8_Snimi(CC_Vlera, pare_vlera)
                End If
            Case 7
                'FISCAL DATEKS FP700_KS
                Dim Cmd_Message_Tatimor As Accent.Ecr.Ecr = Nothing
                Try
                    Cmd_Message_Tatimor = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)
                    Cmd_Message_Tatimor.OpenPort()
                    ' Type 7 sends command 66 with "1" before command 48, and the fields of 48 are
                    ' separated by semicolons rather than commas.
                    Cmd_Message_Tatimor.WriteCommand(66, "1")
                    Cmd_Message_Tatimor.WriteCommand(48, "1;" & My.Settings.Fiskalna_Lozinka & ";1")
                    Dim Cmsg2 As String = ""
                    Dim Barkodi_Artikullit As String
                    Dim Cmimi_pa_TVSH As Double
                    Dim Sasia_Artikullit As Double
                    Dim Cmimi_Me_TVSH As Double
                    Dim Cmimi_Tvsh As String

                    For i = 0 To DG.RowCount - 1
                        If IsDBNull(DG(1, i).Value) OrElse DG(1, i).Value = Nothing Then Continue For
                        ' Items are identified by the barcode in column 12, padded on the left
                        ' with zeros to eight characters. "123" goes as "00000123", and a barcode
                        ' longer than eight is sent unchanged.
                        Barkodi_Artikullit = DG(12, i).Value
                        Sasia_Artikullit = DG(3, i).Value
                        Cmimi_pa_TVSH = DG(4, i).Value
                        Cmimi_Me_TVSH = DG(6, i).Value
                        Dim Zbritje As Double = DG(14, i).Value
                        Dim klasafiskale As String = Funkcionet_Perbashketa.Fiskall_DATEKS_FP700_KS_KtheTVSH(Cmimi_Me_TVSH)
                        ' Cmimi_Tvsh holds the negated column 14 discount, so 5 gives ",-5", or
                        ' Nothing when the discount is zero. It is set again on every row, so no
                        ' discount carries over from the previous row.
                        If Zbritje <> 0 Then
                            Cmimi_Tvsh = "," & Funkcionet_Perbashketa.NUmDec2(Zbritje * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture)
                        Else
                            Cmimi_Tvsh = Nothing
                        End If
                        ' F3 and F2 use the invariant culture, so 1234.5 goes out as "1234.500".
                        ' A nonzero column 14 discount follows the column 4 price.
                        Cmd_Message_Tatimor.WriteCommand(58, "D" & Barkodi_Artikullit.PadLeft(8, "0"c) & "*" & Funkcionet_Perbashketa.NUmDec2(Sasia_Artikullit, 3).ToString("F3", System.Globalization.CultureInfo.InvariantCulture) & "#" & Funkcionet_Perbashketa.NUmDec2(Cmimi_pa_TVSH, 2).ToString("F2", System.Globalization.CultureInfo.InvariantCulture) & Cmimi_Tvsh)

                    Next

                    ' Payment is a single 53 with "D" and no amount, so CC_Vlera never reaches
                    ' this device.
                    Cmd_Message_Tatimor.WriteCommand(53, "D")
                    Cmd_Message_Tatimor.WriteCommand(56, "")
                    Cmd_Message_Tatimor.ClosePort()
                    a_U_Shtyp_Fiskalna = True
                Catch ex As Exception
                    Try
                        If Cmd_Message_Tatimor IsNot Nothing Then Cmd_Message_Tatimor.ClosePort()
                    Catch
                    End Try
                    a_U_Shtyp_Fiskalna = False
                    If Funkcionet_Perbashketa._gjuha = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    ElseIf Funkcionet_Perbashketa._gjuha = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    ElseIf Funkcionet_Perbashketa._gjuha = "tr" Then
                        MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical, "Dikkat !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    End If
                End Try
                ' After a successful print, Par_PrejIspratnice = 1 runs Krijo_Nivelacija and sets
                ' Variables.Nacin_Print to "OK" without calling a Snimi routine. Any other value
                ' runs Krijo_Nivelacija and then F5_Snimi, which, unlike F8_Snimi elsewhere, takes
                ' neither amount.
                If a_U_Shtyp_Fiskalna = True Then
                    If Par_PrejIspratnice = 1 Then
                        Krijo_Nivelacija()
                        Variables.Nacin_Print = "OK"
                    Else
                        Krijo_Nivelacija()
                        F5_Snimi()
                    End If
                End If
        End Select
    End Sub
End Class
