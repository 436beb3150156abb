Option Compare Text
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Ionic.Zip
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports Telerik.ReportViewer.WinForms
Partial Public Class Pos_Shitje
    Inherits Form

    ''' <summary>
    ''' Sends the rows of DG as a void receipt to the fiscal printer chosen by
    ''' My.Settings.Fiskalna_tip. A _tip of "C" selects card payment, and "K" or any other value
    ''' selects cash. The completion step runs only when a_U_Shtyp_Fiskalna is True after the send.
    ''' Type 0, and any type not listed here, sends nothing and shows no message.
    ''' </summary>
    Public Sub Storno_Fiskall(ByVal _tip As String)
        Dim artikal_2 As String
        Dim sasija As Double
        Dim qty As Double
        Dim cena As Double
        Dim rabat1 As Double
        Dim ddv As Double
        Dim kolicina As Double
        Dim artikal_1 As String
        Dim artikal_3 As String
        Dim tip_ddv As Integer
        Select Case My.Settings.Fiskalna_tip
            Case 0 'Nema            
            Case 1 ' Sam
                Try
                    ' The serial branches all open "COM" plus the configured port number at 9600
                    ' baud, e.g. port 3 gives "COM3".
                    Dim fiscalEcr As New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, 9600)
                    fiscalEcr.OpenPort()
                    Try
                    fiscalEcr.WriteCommand(&H30, "1," & My.Settings.Fiskalna_Lozinka & ",1,R")
                    For i As Integer = 0 To DG.RowCount - 1
                        ' Rows with an empty or DBNull column 1 are not sent.
                        If IsDBNull(DG.Rows(i).Cells(1).Value) OrElse DG.Rows(i).Cells(1).Value = Nothing Then
                            Continue For
                        End If
                        artikal_1 = DG.Rows(i).Cells(2).Value
                        sasija = DG.Rows(i).Cells(3).Value
                        qty = DG.Rows(i).Cells(4).Value
                        cena = DG.Rows(i).Cells(6).Value
                        tip_ddv = DG.Rows(i).Cells(9).Value
                        rabat1 = DG.Rows(i).Cells(14).Value
                        Dim ddv_Tip As String = Fiskall_DUNA_KtheTVSH(cena, tip_ddv)
                        artikal_2 = Funkcionet_Perbashketa.david_char_convert(artikal_1)
                        ' A name of 30 or more characters is split into its first 30 characters, a
                        ' line feed and the rest. A 35-character name becomes 30 + LF + 5, and
                        ' exactly 30 leaves an empty second part. Only this long form goes through
                        ' ConvertCp1251ToCyrillicByteArray.
                        If artikal_2.Length >= 30 Then
                            artikal_3 = artikal_2.Substring(0, 30)
                            Dim artikal_4 As String = artikal_2.Substring(30, artikal_2.Length - 30)
                            ' The discount from column 14 is sent with its sign flipped.
                            fiscalEcr.WriteCommand(&H31, Accent.Ecr.EcrTranslator.ConvertCp1251ToCyrillicByteArray(artikal_3 & Chr(10) & artikal_4 & Chr(9) & ddv_Tip & Funkcionet_Perbashketa.NUmDec2(qty, 2) & "*" & Funkcionet_Perbashketa.NUmDec2(sasija, 3) & "," & Funkcionet_Perbashketa.NUmDec2(rabat1 * -1, 2)))
                        Else
                            fiscalEcr.WriteCommand(&H31, artikal_2 & Chr(9) & ddv_Tip & Funkcionet_Perbashketa.NUmDec2(qty, 2) & "*" & Funkcionet_Perbashketa.NUmDec2(sasija, 3) & "," & Funkcionet_Perbashketa.NUmDec2(rabat1 * -1, 2))
                        End If
                    Next
                    If _tip = "K" Then
                        ' "K" and unknown values send the same plain tab, and only "C" adds the
                        ' "C" marker.
                        fiscalEcr.WriteCommand(&H35, Chr(9))
                    ElseIf _tip = "C" Then
                        fiscalEcr.WriteCommand(&H35, Chr(9) & "C")
                    Else
                        fiscalEcr.WriteCommand(&H35, Chr(9))
                    End If
                    fiscalEcr.WriteCommand(&H38, "")
                    Finally
                    fiscalEcr.ClosePort()
                    End Try
                    ' The flag is set only after the port is closed, so an exception in any
                    ' command leaves it False through the Catch.
                    a_U_Shtyp_Fiskalna = True
                Catch ex As Exception
                    a_U_Shtyp_Fiskalna = False
                    ' Any language code other than "mk", "sq" or "tr" falls back to the Macedonian
                    ' message.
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
                    Call F5_Storno()
                End If
            Case 2
                ' The sequence character starts at Chr(33) ("!"). The header uses it as a literal,
                ' each item line uses Chr(znak + 1), and the payment and closing lines follow.
                ' With two items the lines go "!", a double quote, "#", "$", "%".
                Dim znak As Integer = 33
                Try
                    ' Each line of the command file is a sequence character, a command character
                    ' and its data, ending in CR LF. The command characters "0", "1", "5" and "8"
                    ' are the ASCII forms of &H30, &H31, &H35 and &H38 that the serial branches
                    ' send, so "!" + "01,..." is the same open command as in Case 1, with sequence
                    ' "!".
                    Dim ostatok_Buffer As String = "!01," & My.Settings.Fiskalna_Lozinka & ",1,R" & Chr(13) & Chr(10)
                    For i As Integer = 0 To DG.RowCount - 1
                        If IsDBNull(DG.Rows(i).Cells(1).Value) OrElse DG.Rows(i).Cells(1).Value = Nothing Then
                            Continue For
                        End If
                        artikal_1 = DG.Rows(i).Cells(2).Value
                        sasija = DG.Rows(i).Cells(3).Value
                        qty = DG.Rows(i).Cells(4).Value
                        cena = DG.Rows(i).Cells(6).Value
                        tip_ddv = DG.Rows(i).Cells(9).Value
                        rabat1 = DG.Rows(i).Cells(14).Value
                        Dim ddv_Tip As String = Fiskall_DAVID_M_KtheTVSH(cena, tip_ddv)
                        artikal_2 = Funkcionet_Perbashketa.david_char_convert(artikal_1)
                        If artikal_2.Length >= 30 Then
                            artikal_3 = artikal_2.Substring(0, 30)
                            Dim artikal_4 As String = artikal_2.Substring(30, artikal_2.Length - 30)
                            ostatok_Buffer = ostatok_Buffer & Chr(znak + 1) & "1" & artikal_3 & Chr(10) & artikal_4 & Chr(9) & ddv_Tip & Funkcionet_Perbashketa.NUmDec2(qty, 2) & "*" & Funkcionet_Perbashketa.NUmDec2(sasija, 3) & "," & Funkcionet_Perbashketa.NUmDec2(rabat1 * -1, 2) & Chr(13) & Chr(10)
                        Else
                            ' Short names are still followed by a line feed and an empty second
                            ' part, unlike the short-name form in Case 1.
                            artikal_3 = artikal_2
                            Dim artikal_4 As String = ""
                            ostatok_Buffer = ostatok_Buffer & Chr(znak + 1) & "1" & artikal_3 & Chr(10) & artikal_4 & Chr(9) & ddv_Tip & Funkcionet_Perbashketa.NUmDec2(qty, 2) & "*" & Funkcionet_Perbashketa.NUmDec2(sasija, 3) & "," & Funkcionet_Perbashketa.NUmDec2(rabat1 * -1, 2) & Chr(13) & Chr(10)
                        End If
                        ' This runs only for rows that were written, because skipped rows leave
                        ' the loop at Continue For. The sequence characters therefore stay
                        ' gapless.
                        znak = znak + 1
                    Next
                    If _tip = "K" Then
                        ostatok_Buffer = ostatok_Buffer & Chr(znak + 1) & "5" & Chr(9) & Chr(13) & Chr(10)
                    ElseIf _tip = "C" Then
                        ostatok_Buffer = ostatok_Buffer & Chr(znak + 1) & "5" & Chr(9) & "C" & Chr(13) & Chr(10)
                    Else
                        ostatok_Buffer = ostatok_Buffer & Chr(znak + 1) & "5" & Chr(9) & Chr(13) & Chr(10)
                    End If
                    ' The closing line is the only one with no trailing CR LF, and it takes the
                    ' next sequence character after the payment line.
                    ostatok_Buffer = ostatok_Buffer & Chr(znak + 2) & "8"
                    ' The buffer must be written to the command file before the print step runs,
                    ' since printing works from that file.
                    _FileIN_Fiskalna(ostatok_Buffer)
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
                    Call F5_Storno()
                End If
            Case 4 '-Premium
                Dim fiscalEcr As Accent.Ecr.Ecr = Nothing
                Try
                    fiscalEcr = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, 9600)
                    fiscalEcr.OpenPort()
                    fiscalEcr.WriteCommand(&H30, "1," & My.Settings.Fiskalna_Lozinka & ",1,R")
                    For i As Integer = 0 To DG.RowCount - 1
                        If IsDBNull(DG.Rows(i).Cells(1).Value) OrElse DG.Rows(i).Cells(1).Value = Nothing Then
                            Continue For
                        End If
                        artikal_1 = DG.Rows(i).Cells(2).Value
                        sasija = DG.Rows(i).Cells(3).Value
                        qty = DG.Rows(i).Cells(4).Value
                        cena = DG.Rows(i).Cells(6).Value
                        tip_ddv = DG.Rows(i).Cells(9).Value
                        rabat1 = DG.Rows(i).Cells(14).Value
                        ' This branch matches Case 1 except for the tax-group lookup.
                        Dim ddv_Tip As String = Fiskall_DAVID_KtheTVSH(cena, tip_ddv)
                        artikal_2 = Funkcionet_Perbashketa.david_char_convert(artikal_1)
                        If artikal_2.Length >= 30 Then
                            artikal_3 = artikal_2.Substring(0, 30)
                            Dim artikal_4 As String = artikal_2.Substring(30, artikal_2.Length - 30)
                            fiscalEcr.WriteCommand(&H31, Accent.Ecr.EcrTranslator.ConvertCp1251ToCyrillicByteArray(artikal_3 & Chr(10) & artikal_4 & Chr(9) & ddv_Tip & Funkcionet_Perbashketa.NUmDec2(qty, 2) & "*" & Funkcionet_Perbashketa.NUmDec2(sasija, 3) & "," & Funkcionet_Perbashketa.NUmDec2(rabat1 * -1, 2)))
                        Else
                            fiscalEcr.WriteCommand(&H31, artikal_2 & Chr(9) & ddv_Tip & Funkcionet_Perbashketa.NUmDec2(qty, 2) & "*" & Funkcionet_Perbashketa.NUmDec2(sasija, 3) & "," & Funkcionet_Perbashketa.NUmDec2(rabat1 * -1, 2))
                        End If
                    Next
                    If _tip = "K" Then
                        fiscalEcr.WriteCommand(&H35, Chr(9))
                    ElseIf _tip = "C" Then
                        fiscalEcr.WriteCommand(&H35, Chr(9) & "C")
                    Else
                        fiscalEcr.WriteCommand(&H35, Chr(9))
                    End If
                    fiscalEcr.WriteCommand(&H38, "")
                    fiscalEcr.ClosePort()
                    a_U_Shtyp_Fiskalna = True
                Catch ex As Exception
                    Fiskalna_MbyllPortin(fiscalEcr)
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
                    Call F5_Storno()
                End If
            Case 3
                Dim artikal_5 As String = ""
                Dim fiscalEcr As Accent.Ecr.Ecr = Nothing
                Try
                    fiscalEcr = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, 9600)
                    fiscalEcr.OpenPort()
                    ' This open command is tab-separated and carries no password, unlike the
                    ' comma-separated open used in Cases 1 and 4.
                    fiscalEcr.WriteCommand(&H30, "1" & Chr(9) & "1" & Chr(9) & "" & Chr(9) & "1" & Chr(9))
                    For i As Integer = 0 To DG.RowCount - 1
                        If IsDBNull(DG.Rows(i).Cells(1).Value) OrElse DG.Rows(i).Cells(1).Value = Nothing Then
                            Continue For
                        End If
                        artikal_1 = DG.Rows(i).Cells(2).Value
                        sasija = DG.Rows(i).Cells(3).Value
                        qty = DG.Rows(i).Cells(4).Value
                        cena = DG.Rows(i).Cells(6).Value
                        tip_ddv = DG.Rows(i).Cells(9).Value
                        rabat1 = DG.Rows(i).Cells(14).Value
                        Dim ddv_Tip As String = Fiskall_ACCENT_PF55_KtheTVSH(cena)
                        artikal_2 = Funkcionet_Perbashketa.david_char_convert(artikal_1)
                        Dim rabat_Tip As String
                        ' A tip_ddv of 1 sends "1" in this field and any other value sends "0".
                        ' The same column marks Macedonian products in Case 5 and adds the "@"
                        ' prefix in Case 6.
                        If tip_ddv = 1 Then
                            rabat_Tip = "1"
                        Else
                            rabat_Tip = "0"
                        End If
                        Dim rabat1_iznos As String
                        Dim rabat_tp As String
                        ' A nonzero discount is sent negated, with type "2". A zero discount sends
                        ' "0" for both the type and the amount.
                        If rabat1 <> 0 Then
                            rabat1_iznos = Funkcionet_Perbashketa.NUmDec2(rabat1 * -1, 2)
                            rabat_tp = "2"
                        Else
                            rabat1_iznos = "0"
                            rabat_tp = "0"
                        End If
                        ' This printer takes 23 characters, and only the first 23 are sent for
                        ' longer names.
                        If artikal_2.Length >= 23 Then
                            artikal_5 = artikal_2.Substring(0, 23)
                            Dim artikal_4 As String = artikal_2.Substring(23, artikal_2.Length - 23)
                            fiscalEcr.WriteCommand(&H31, artikal_5 & Chr(9) & ddv_Tip & Chr(9) & Funkcionet_Perbashketa.NUmDec2(qty, 2) & Chr(9) & Funkcionet_Perbashketa.NUmDec2(sasija, 3) & Chr(9) & rabat_Tip & Chr(9) & rabat_tp & Chr(9) & rabat1_iznos & Chr(9))
                        Else
                            fiscalEcr.WriteCommand(&H31, artikal_2 & Chr(9) & ddv_Tip & Chr(9) & Funkcionet_Perbashketa.NUmDec2(qty, 2) & Chr(9) & Funkcionet_Perbashketa.NUmDec2(sasija, 3) & Chr(9) & rabat_Tip & Chr(9) & rabat_tp & Chr(9) & rabat1_iznos & Chr(9))
                        End If
                    Next
                    ' A card void ("C") pays with type "1", as the card receipt of this model does.
                    If _tip = "C" Then
                        fiscalEcr.WriteCommand(&H35, "1" & Chr(9) & Chr(9))
                    Else
                        fiscalEcr.WriteCommand(&H35, "0" & Chr(9) & Chr(9))
                    End If
                    fiscalEcr.WriteCommand(&H38, "")
                    fiscalEcr.WriteCommand(&H6A, "20")
                    fiscalEcr.ClosePort()
                    a_U_Shtyp_Fiskalna = True
                Catch ex As Exception
                    Fiskalna_MbyllPortin(fiscalEcr)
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
                    ' On failure this leaves the Select before the completion check, so F5_Storno
                    ' is never reached for this printer type.
                    Exit Select
                End Try
                If a_U_Shtyp_Fiskalna = True Then
                    Call F5_Storno()
                End If
            Case 6  'CASIO FP2000
                Dim fiscalEcr As Accent.Ecr.Ecr = Nothing
                Try
                    fiscalEcr = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, 9600)
                    fiscalEcr.OpenPort()
                    fiscalEcr.WriteCommand(&H55, "01" & "," & My.Settings.Fiskalna_Lozinka & "," & "1")
                    For i As Integer = 0 To DG.RowCount - 1
                        If IsDBNull(DG.Rows(i).Cells(1).Value) OrElse DG.Rows(i).Cells(1).Value = Nothing Then
                            Continue For
                        End If
                        artikal_1 = DG.Rows(i).Cells(2).Value
                        ' In this branch column 3 goes into kolicina and column 4 into ddv, the
                        ' reverse of the names used elsewhere. The command still sends column 4
                        ' with 2 places after "+" and column 3 with 3 places after "*", just as
                        ' the other branches send qty and sasija.
                        kolicina = DG.Rows(i).Cells(3).Value
                        ddv = DG.Rows(i).Cells(4).Value
                        cena = DG.Rows(i).Cells(6).Value
                        tip_ddv = DG.Rows(i).Cells(9).Value
                        rabat1 = DG.Rows(i).Cells(14).Value
                        Dim FiskallTP As String = Fiskall_ACCENT_KtheTVSH(cena)
                        artikal_2 = Funkcionet_Perbashketa.david_char_convert(artikal_1)
                        ' With Nothing the prefix joins as an empty string, so only tip_ddv = 1
                        ' rows carry "@".
                        If tip_ddv = 1 Then
                            artikal_3 = "@"
                        Else
                            artikal_3 = Nothing
                        End If
                        ' Column 14 is appended negated after a comma, as on this model's
                        ' receipt; a zero leaves the part out.
                        Dim rabat_str As String = Nothing
                        If rabat1 <> 0 Then rabat_str = "," & Funkcionet_Perbashketa.NUmDec2(rabat1 * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture)
                        If artikal_2.Length >= 23 Then
                            Dim artikal_5 As String = artikal_2.Substring(0, 23)
                            Dim artikal_4 As String = artikal_2.Substring(23, artikal_2.Length - 23)
                            fiscalEcr.WriteCommand(&H31, artikal_5 & Chr(10) & artikal_4 & Chr(9) & artikal_3 & FiskallTP & "+" & Funkcionet_Perbashketa.NUmDec2(ddv, 2) & "*" & Funkcionet_Perbashketa.NUmDec2(kolicina, 3) & rabat_str)
                        Else
                            fiscalEcr.WriteCommand(&H31, artikal_2 & Chr(10) & Chr(9) & artikal_3 & FiskallTP & "+" & Funkcionet_Perbashketa.NUmDec2(ddv, 2) & "*" & Funkcionet_Perbashketa.NUmDec2(kolicina, 3) & rabat_str)
                        End If
                    Next
                    fiscalEcr.WriteCommand(&H33, "11")
                    ' A card void ("C") pays with "D", as the card receipt of this model does.
                    If _tip = "C" Then
                        fiscalEcr.WriteCommand(&H35, Chr(10) & Chr(9) & "D")
                    Else
                        fiscalEcr.WriteCommand(&H35, "")
                    End If
                    fiscalEcr.WriteCommand(&H56, "")
                    fiscalEcr.ClosePort()
                    a_U_Shtyp_Fiskalna = True
                Catch ex As Exception
                    Fiskalna_MbyllPortin(fiscalEcr)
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
                    Call F5_Storno()
                End If
            Case 5
                Try
                    Dim ComPort As Integer = My.Settings.Fiskalna_ComPort
                    Dim clsRazvigorec As New DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec(ComPort)
                    Dim SeznamNaStavki As New List(Of DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.Stavka)
                    Dim predmetStavka As New DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.Stavka
                    For i As Integer = 0 To DG.RowCount - 1
                        If IsDBNull(DG.Rows(i).Cells(1).Value) OrElse DG.Rows(i).Cells(1).Value = Nothing Then
                            Continue For
                        End If
                        artikal_1 = DG.Rows(i).Cells(2).Value
                        ' As in Case 6, column 3 goes into kolicina and column 4 into ddv. Column
                        ' 6 (cena) is used below as the VAT rate.
                        kolicina = DG.Rows(i).Cells(3).Value
                        ddv = DG.Rows(i).Cells(4).Value
                        cena = DG.Rows(i).Cells(6).Value
                        tip_ddv = DG.Rows(i).Cells(9).Value
                        rabat1 = DG.Rows(i).Cells(14).Value
                        ' The library receives at most 20 characters of the raw name, which does
                        ' not pass through david_char_convert as it does in the other branches.
                        If artikal_1.Length > 20 Then
                            artikal_1 = artikal_1.Substring(0, 20)
                        End If
                        predmetStavka.Artikal = artikal_1
                        predmetStavka.Kolicina = NUmDec2(kolicina, 3)
                        predmetStavka.Cena = NUmDec2(ddv, 3)
                        Select Case My.Settings.Firma_EdbMK
                            Case 1
                                ' With Firma_EdbMK = 1 the VAT group comes from column 6, and only
                                ' rates 18, 5, 10 and 0 assign a group. With Firma_EdbMK = 0 every
                                ' item is group 18.
                                Select Case cena
                                    Case 18
                                        predmetStavka.DDV = DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.VATgroup.DDV_18
                                    Case 5
                                        predmetStavka.DDV = DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.VATgroup.DDV_5
                                    Case 10
                                        predmetStavka.DDV = DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.VATgroup.D
                                    Case 0
                                        predmetStavka.DDV = DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.VATgroup.DDV_0
                                End Select
                            Case 0
                                predmetStavka.DDV = DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.VATgroup.DDV_18
                        End Select
                        Select Case tip_ddv
                            Case 1
                                predmetStavka.MakedonskiProizvod = DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.MacedonianProduct.Makedonski
                            Case 0
                                predmetStavka.MakedonskiProizvod = DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.MacedonianProduct.NeMakedonski
                        End Select
                        ' Every item is sent as not mineral oil.
                        predmetStavka.MineralnoMaslo = DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.MineralOil.NeMinerno
                        SeznamNaStavki.Add(predmetStavka)
                    Next
                    If _tip = "K" Then
                        ' Card is used only for "C", and every other _tip voids as cash.
                        clsRazvigorec.StornaSmetka(SeznamNaStavki.ToArray, DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.PaymentType.Kes)
                    ElseIf _tip = "C" Then
                        clsRazvigorec.StornaSmetka(SeznamNaStavki.ToArray, DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.PaymentType.Card)
                    Else
                        clsRazvigorec.StornaSmetka(SeznamNaStavki.ToArray, DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.PaymentType.Kes)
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
                    Call F5_Storno()
                End If
            Case 7 'Datex FP700KS
                Dim fiscalEcr As Accent.Ecr.Ecr = Nothing
                Try
                    fiscalEcr = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, 9600)
                    fiscalEcr.OpenPort()
                    fiscalEcr.WriteCommand(&H42, "1") 'Početno čestićenje  
                    fiscalEcr.WriteCommand(&H30, "1;" & My.Settings.Fiskalna_Lozinka & ";1")
                    Dim Iznosi_Tip As String
                    Dim artikal_5 As String = ""
                    For i As Integer = 0 To DG.RowCount - 1
                        If IsDBNull(DG.Rows(i).Cells(1).Value) OrElse DG.Rows(i).Cells(1).Value = Nothing Then
                            Continue For
                        End If
                        ' This printer gets the item code from column 12 rather than a name, and
                        ' its quantity and price come from columns 3 and 4.
                        artikal_5 = DG.Rows(i).Cells(12).Value
                        qty = DG.Rows(i).Cells(3).Value
                        cena = DG.Rows(i).Cells(4).Value
                        ddv = DG.Rows(i).Cells(6).Value
                        rabat1 = DG.Rows(i).Cells(14).Value
                        Dim TPDDV As String = Fiskall_DATEKS_FP700_KS_KtheTVSH(ddv)
                        If rabat1 <> 0 Then
                            Iznosi_Tip = "," & NUmDec2(rabat1 * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture)
                        Else
                            Iznosi_Tip = Nothing
                        End If
                        ' The code is left-padded with zeros to 8 characters, so "123" becomes
                        ' "00000123", and longer codes go through unchanged. The "F3" and "F2"
                        ' formats in the invariant culture have no group separators, e.g.
                        ' 1234.5 becomes "1234.500" under any culture.
                        fiscalEcr.WriteCommand(&H3A, "D^" & artikal_5.PadLeft(8, "0"c) & "*" & NUmDec2(qty, 3).ToString("F3", System.Globalization.CultureInfo.InvariantCulture) & "#" & (NUmDec2(cena, 2)).ToString("F2", System.Globalization.CultureInfo.InvariantCulture) & Iznosi_Tip)
                    Next
                    If _tip = "K" Then
                        fiscalEcr.WriteCommand(&H35, "") 'Kes
                    ElseIf _tip = "C" Then
                        fiscalEcr.WriteCommand(&H35, "D") 'Card
                    Else
                        fiscalEcr.WriteCommand(&H35, "") 'Kes
                    End If
                    fiscalEcr.WriteCommand(&H38, "")
                    fiscalEcr.ClosePort()
                    a_U_Shtyp_Fiskalna = True
                Catch ex As Exception
                    Fiskalna_MbyllPortin(fiscalEcr)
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
                ' This printer type completes through Krijo_Nivelacija instead of F5_Storno. It
                ' then sets Nacin_Print to "OK" when Par_PrejIspratnice = 1 and calls F5_Snimi
                ' otherwise.
                If a_U_Shtyp_Fiskalna = True Then
                    If Par_PrejIspratnice = 1 Then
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
