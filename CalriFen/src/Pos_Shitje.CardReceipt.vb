' Sends the current sale in grid DG to a fiscal printer as a card-paid receipt and, once the
' printer accepts it, runs the form's save steps. Print_CreditnaC picks a device dialect from the
' Fiskalna_tip setting. Most cases talk to the device through Ecr over a 9600-baud COM port: an
' opening command, one item command per filled grid row, amount commands, then a closing command.
' Case 2 builds the same content as text and hands it to a file-based print routine. Each case
' sets the shared a_U_Shtyp_Fiskalna flag, and Krijo_Nivelacija and a save method run only when it
' is True, so a failed print records nothing. Option Compare Text makes the _gjuha checks
' case-insensitive, so "MK" also matches "mk".
Option Compare Text

Imports System.Management
Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms


Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid

Imports GemBox.Email
Imports DunaComputers.Fiscal.Razvigorec
Imports Accent.Ecr

Partial Public Class Pos_Shitje
    Inherits System.Windows.Forms.Form

#Region "FISKALLLL"



    ''' <summary>
    ''' CC_Vlera is the card amount placed on the receipt; pare_vlera reaches the device only in
    ''' case 6 and is otherwise just passed on to F8_Snimi. Grid columns are read by index: 2 item
    ''' text, 3 sent with 3 decimals, 4 sent with 2, 6 and 9 tax inputs, 14 discount, and 12 an item
    ''' code in case 7. Cell values are converted implicitly, so a non-numeric cell throws inside
    ''' the case's Try and the sale is not saved.
    ''' </summary>
    Sub Print_CreditnaC(ByVal CC_Vlera As Double, pare_vlera As Double)

        ' A setting with no matching Case, such as 5, prints nothing and calls no save method,
        ' exactly like case 0; the flag then keeps whatever value it had before.
        Select Case My.Settings.Fiskalna_tip
            Case 0

            Case 1
                ' Declared outside the Try so the Catch can pass it to Fiskalna_MbyllPortin; it
                ' stays Nothing if the constructor throws, which that helper accepts.
                Dim ecrObj As Ecr = Nothing
                Try
                    ' The port name is "COM" followed by the setting, so a setting of 3 gives
                    ' "COM3"; the baud rate is fixed.
                    Dim port As String = "COM" & My.Settings.Fiskalna_ComPort
                    Dim baudRate As Integer = 9600
                    ecrObj = New Ecr(port, baudRate)

                    Dim mesage As String
                    Dim lloji_vleres As String
                    Dim Vlera As Double
                    Dim Vlera_ As Double
                    Dim TVSH As Integer
                    Dim tvsh_vlera As Double
                    Dim sasija_up As String
                    Dim sasija1, sasija2 As String

                    ' Open communication with ECR
                    ecrObj.OpenPort()

                    ' The opening command carries the password setting and must precede the item
                    ' commands; an exception here skips every item and goes straight to the Catch.
                    ecrObj.WriteCommand(48, "1," & My.Settings.Fiskalna_Lozinka & ",1")
                    For i As Integer = 0 To DG.RowCount - 1

                        ' Rows whose column 1 is DBNull or empty are skipped, because under VB's
                        ' loose comparison an empty string also equals Nothing, so blank grid
                        ' lines never reach the printer.
                        If IsDBNull(DG.Item(1, i).Value) OrElse DG.Item(1, i).Value = Nothing Then Continue For

                        mesage = DG.Item(2, i).Value
                        Vlera_ = DG.Item(3, i).Value
                        Vlera = DG.Item(4, i).Value
                        tvsh_vlera = DG.Item(6, i).Value
                        TVSH = DG.Item(9, i).Value
                        Dim zbritje As Double = DG.Item(14, i).Value

                        ' Each device case uses its own tax mapping helper; apart from that
                        ' helper, case 4 follows this case line for line.
                        lloji_vleres = Funkcionet_Perbashketa.Fiskall_DUNA_KtheTVSH(tvsh_vlera, TVSH)

                        ' The text is converted before its length is measured, so the split point
                        ' applies to the converted text.
                        sasija_up = Funkcionet_Perbashketa.david_char_convert(mesage)
                        ' Text of 30 characters or more is split into exactly 30 characters plus
                        ' the rest, joined by vbLf: a 45-character name gives 30 and 15, while
                        ' exactly 30 gives an empty second part.
                        If sasija_up.Length >= 30 Then
                            sasija1 = sasija_up.Substring(0, 30)
                            sasija2 = sasija_up.Substring(30, sasija_up.Length - 30)

                            ' The column 14 discount is negated, so 5 in the grid is sent as
                            ' NUmDec2(-5, 2). Only this long-text path converts through
                            ' EcrTranslator and writes a byte array; the short path below writes
                            ' the string as is.
                            ecrObj.WriteCommand(49, EcrTranslator.ConvertCp1251ToCyrillicByteArray(sasija1 & vbLf & sasija2 & vbTab & lloji_vleres & Funkcionet_Perbashketa.NUmDec2(Vlera, 2) & "*" & Funkcionet_Perbashketa.NUmDec2(Vlera_, 3) & "," & Funkcionet_Perbashketa.NUmDec2(zbritje * -1, 2)))
                        Else
                            ecrObj.WriteCommand(49, sasija_up & vbTab & lloji_vleres & Funkcionet_Perbashketa.NUmDec2(Vlera, 2) & "*" & Funkcionet_Perbashketa.NUmDec2(Vlera_, 3) & "," & Funkcionet_Perbashketa.NUmDec2(zbritje * -1, 2))
                        End If

                    Next

                    ' Command 53 is sent twice after the items, first with "C" and the card
                    ' amount, then with only a tab; command 56 follows and ends the sequence.
                    ecrObj.WriteCommand(53, vbTab & "C" & Funkcionet_Perbashketa.NUmDec2(CC_Vlera, 2))
                    ecrObj.WriteCommand(53, vbTab)
                    ecrObj.WriteCommand(56, "")

                    'Close ECR communication
                    ecrObj.ClosePort()
                    ' Reached only after every command and ClosePort succeed; any earlier
                    ' exception leaves the flag False through the Catch.
                    a_U_Shtyp_Fiskalna = True
                Catch ex As Exception
                    a_U_Shtyp_Fiskalna = False
                    ' The port is closed here because the exception skipped the ClosePort inside
                    ' the Try.
                    Fiskalna_MbyllPortin(ecrObj)
                    ' Any _gjuha value other than the three listed falls through to the Macedonian
                    ' message.
                    If Funkcionet_Perbashketa._gjuha = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    ElseIf Funkcionet_Perbashketa._gjuha = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    ElseIf Funkcionet_Perbashketa._gjuha = "tr" Then
                        MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical, "Dikkat !!!")
                    Else 'Default language
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    End If
                End Try

                ' Saving runs after End Try, so an exception from Krijo_Nivelacija or F8_Snimi is
                ' not caught in this method and shows no printer message. Krijo_Nivelacija always
                ' runs first.
                If a_U_Shtyp_Fiskalna = True Then
                    Krijo_Nivelacija()
                    F8_Snimi(CC_Vlera, pare_vlera)
                End If

            Case 2 ' Print Fiskalna David M
                Try
                    Dim mesage As String
                    Dim Vlera_ As Double
                    Dim Vlera As Double
                    Dim TVSH As Integer
                    Dim tvsh_vlera As Double
                    Dim sasija1, sasija2, sasija_db As String
                    Dim sasija_up As String
                    Dim lloj_ As String

                    ' No port is opened in this case; the whole receipt is collected as
                    ' CRLF-separated lines, starting with a header line that holds the password
                    ' setting.
                    sasija_db = "!01," & My.Settings.Fiskalna_Lozinka & ",1" & vbCrLf

                    ' Every line after the header starts with one sequence character, Chr(row_ +
                    ' 1). The header itself starts with "!" (code 33), so the first item gets code
                    ' 34, the next 35, and so on.
                    Dim row_ As Integer = 33 ' numri i rreshtit


                    For i As Integer = 0 To DG.RowCount - 1

                        If IsDBNull(DG.Item(1, i).Value) OrElse DG.Item(1, i).Value = Nothing Then Continue For

                        mesage = DG.Item(2, i).Value
                        Vlera_ = DG.Item(3, i).Value
                        Vlera = DG.Item(4, i).Value
                        tvsh_vlera = DG.Item(6, i).Value
                        TVSH = DG.Item(9, i).Value
                        Dim zbritje_ As Double = DG.Item(14, i).Value

                        lloj_ = Funkcionet_Perbashketa.Fiskall_DAVID_M_KtheTVSH(tvsh_vlera, TVSH)


                        sasija_up = Funkcionet_Perbashketa.david_char_convert(mesage)
                        If sasija_up.Length >= 30 Then
                            sasija1 = sasija_up.Substring(0, 30)
                            sasija2 = sasija_up.Substring(30, sasija_up.Length - 30)

                            ' After the sequence character, the digits "1", "5" and "8" have
                            ' character codes 49, 53 and 56, the same numbers the serial cases
                            ' pass to WriteCommand at the matching steps.
                            sasija_db = sasija_db + Chr(row_ + 1) + "1" & sasija1 & vbLf & sasija2 & vbTab & lloj_ & Funkcionet_Perbashketa.NUmDec2(Vlera, 2) & "*" & Funkcionet_Perbashketa.NUmDec2(Vlera_, 3) & "," & Funkcionet_Perbashketa.NUmDec2(zbritje_ * -1, 2) & vbCrLf

                        Else
                            ' Short text still gets the vbLf separator followed by an empty second
                            ' part, unlike the short path in case 1, which leaves it out.
                            sasija1 = sasija_up
                            sasija2 = ""
                            sasija_db = sasija_db + Chr(row_ + 1) + "1" & sasija1 & vbLf & sasija2 & vbTab & lloj_ & Funkcionet_Perbashketa.NUmDec2(Vlera, 2) & "*" & Funkcionet_Perbashketa.NUmDec2(Vlera_, 3) & "," & Funkcionet_Perbashketa.NUmDec2(zbritje_ * -1, 2) & vbCrLf
                        End If

                        ' Only rows that are actually written advance row_, so skipped grid rows
                        ' leave no gap in the sequence characters.
                        row_ += 1
                    Next
                    ' With three items row_ ends at 36, so the card line gets Chr(37) and the last
                    ' line Chr(38); the last line has no trailing CRLF.
                    sasija_db = sasija_db + Chr(row_ + 1) + "5" & vbTab & "C" & Funkcionet_Perbashketa.NUmDec2(CC_Vlera, 2) & vbCrLf
                    sasija_db = sasija_db + Chr(row_ + 2) + "8"

                    '-----------kalimi ne fiskalll

                    Funkcionet_Perbashketa._FileIN_Fiskalna(sasija_db)
                    ' The file must be written before the print routine is called. An exception
                    ' from either call lands in the Catch, and there is no port to close on this
                    ' path.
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
                    Else 'Default language
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")

                    End If
                End Try

                If a_U_Shtyp_Fiskalna = True Then
                    Krijo_Nivelacija()
                    F8_Snimi(CC_Vlera, pare_vlera)
                End If


            ' Identical to case 1 except that the tax group comes from Fiskall_DAVID_KtheTVSH.
            Case 4

                Dim ecrObj As Ecr = Nothing
                Try
                    Dim port As String = "COM" & My.Settings.Fiskalna_ComPort
                    Dim baudRate As Integer = 9600
                    ecrObj = New Ecr(port, baudRate)

                    Dim mesage As String
                    Dim lloji_vleres As String
                    Dim Vlera As Double
                    Dim Vlera_ As Double
                    Dim TVSH As Integer
                    Dim tvsh_vlera As Double
                    Dim sasija_up As String
                    Dim sasija1, sasija2 As String

                    ' Open communication with ECR
                    ecrObj.OpenPort()

                    ecrObj.WriteCommand(48, "1," & My.Settings.Fiskalna_Lozinka & ",1")
                    For i As Integer = 0 To DG.RowCount - 1

                        If IsDBNull(DG.Item(1, i).Value) OrElse DG.Item(1, i).Value = Nothing Then Continue For

                        mesage = DG.Item(2, i).Value
                        Vlera_ = DG.Item(3, i).Value
                        Vlera = DG.Item(4, i).Value
                        tvsh_vlera = DG.Item(6, i).Value
                        TVSH = DG.Item(9, i).Value
                        Dim zbritje As Double = DG.Item(14, i).Value

                        lloji_vleres = Funkcionet_Perbashketa.Fiskall_DAVID_KtheTVSH(tvsh_vlera, TVSH)

                        sasija_up = Funkcionet_Perbashketa.david_char_convert(mesage)
                        If sasija_up.Length >= 30 Then
                            sasija1 = sasija_up.Substring(0, 30)
                            sasija2 = sasija_up.Substring(30, sasija_up.Length - 30)

                            ecrObj.WriteCommand(49, EcrTranslator.ConvertCp1251ToCyrillicByteArray(sasija1 & vbLf & sasija2 & vbTab & lloji_vleres & Funkcionet_Perbashketa.NUmDec2(Vlera, 2) & "*" & Funkcionet_Perbashketa.NUmDec2(Vlera_, 3) & "," & Funkcionet_Perbashketa.NUmDec2(zbritje * -1, 2)))
                        Else
                            ecrObj.WriteCommand(49, sasija_up & vbTab & lloji_vleres & Funkcionet_Perbashketa.NUmDec2(Vlera, 2) & "*" & Funkcionet_Perbashketa.NUmDec2(Vlera_, 3) & "," & Funkcionet_Perbashketa.NUmDec2(zbritje * -1, 2))
                        End If

                    Next

                    ecrObj.WriteCommand(53, vbTab & "C" & Funkcionet_Perbashketa.NUmDec2(CC_Vlera, 2))
                    ecrObj.WriteCommand(53, vbTab)
                    ecrObj.WriteCommand(56, "")

                    'Close ECR communication
                    ecrObj.ClosePort()
                    a_U_Shtyp_Fiskalna = True

                Catch ex As Exception
                    a_U_Shtyp_Fiskalna = False
                    Fiskalna_MbyllPortin(ecrObj)
                    If Funkcionet_Perbashketa._gjuha = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    ElseIf Funkcionet_Perbashketa._gjuha = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    ElseIf Funkcionet_Perbashketa._gjuha = "tr" Then
                        MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical, "Dikkat !!!")
                    Else 'Default language
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    End If
                End Try
                If a_U_Shtyp_Fiskalna = True Then
                    Krijo_Nivelacija()
                    F8_Snimi(CC_Vlera, pare_vlera)
                End If

            ' Compared with case 1, this case splits text at 23 characters, prefixes "@" when TVSH
            ' is 1, sends a discount field only when it is nonzero, and adds commands 51 and 106
            ' around the two amounts.
            Case 6 'Fiskalna ACCENT FP700-KS-  Cashregister
                Dim ecrObj As Ecr = Nothing
                Try
                    Dim port As String = "COM" & My.Settings.Fiskalna_ComPort
                    Dim baudRate As Integer = 9600
                    ecrObj = New Ecr(port, baudRate)


                    Dim mesage As String
                    Dim lloji_vleres As String
                    Dim Vlera As Double
                    Dim Vlera_ As Double
                    Dim TVSH As Integer
                    Dim tvsh_vlera As Double
                    Dim sasija_up As String
                    Dim sasija1, sasija2 As String
                    Dim fr_sr As String
                    Dim zbr As String
                    ' Open communication with ECR
                    ecrObj.OpenPort()

                    ' Unlike cases 1 and 4, the first field of the opening command is "01".
                    ecrObj.WriteCommand(48, "01," & My.Settings.Fiskalna_Lozinka & ",1")
                    For i As Integer = 0 To DG.RowCount - 1

                        If IsDBNull(DG.Item(1, i).Value) OrElse DG.Item(1, i).Value = Nothing Then Continue For

                        mesage = DG.Item(2, i).Value
                        Vlera_ = DG.Item(3, i).Value
                        Vlera = DG.Item(4, i).Value
                        tvsh_vlera = DG.Item(6, i).Value
                        TVSH = DG.Item(9, i).Value
                        Dim zbritje As Double = DG.Item(14, i).Value

                        lloji_vleres = Funkcionet_Perbashketa.Fiskall_ACCENT_KtheTVSH(tvsh_vlera)

                        sasija_up = Funkcionet_Perbashketa.david_char_convert(mesage)

                        ' Assigning Nothing makes these parts join as empty strings, so a row with
                        ' TVSH 2 and no discount ends right after the column 3 value.
                        If TVSH = 1 Then fr_sr = "@" Else fr_sr = Nothing
                        If zbritje <> 0 Then zbr = "," & Funkcionet_Perbashketa.NUmDec2(zbritje * -1, 2) Else zbr = Nothing

                        ' A 40-character text is sent as 23 characters, vbLf, then the remaining
                        ' 17; shorter text is still followed by vbLf with nothing after it.
                        If sasija_up.Length >= 23 Then
                            sasija1 = sasija_up.Substring(0, 23)
                            sasija2 = sasija_up.Substring(23, sasija_up.Length - 23)

                            ecrObj.WriteCommand(49, sasija1 & vbLf & sasija2 & vbTab & fr_sr & lloji_vleres & "+" & Funkcionet_Perbashketa.NUmDec2(Vlera, 2) & "*" & Funkcionet_Perbashketa.NUmDec2(Vlera_, 3) & zbr)
                        Else
                            ecrObj.WriteCommand(49, sasija_up & vbLf & vbTab & fr_sr & lloji_vleres & "+" & Funkcionet_Perbashketa.NUmDec2(Vlera, 2) & "*" & Funkcionet_Perbashketa.NUmDec2(Vlera_, 3) & zbr)
                        End If

                    Next

                    ecrObj.WriteCommand(51, "11")
                    ' This is the only case that sends pare_vlera to the device: the card amount
                    ' goes after "D" and pare_vlera after "P", each preceded by vbLf and vbTab.
                    ecrObj.WriteCommand(53, vbLf & vbTab & "D" & Funkcionet_Perbashketa.NUmDec2(CC_Vlera, 2))
                    ecrObj.WriteCommand(53, vbLf & vbTab & "P" & Funkcionet_Perbashketa.NUmDec2(pare_vlera, 2))
                    ecrObj.WriteCommand(56, "")
                    ' Command 106 is sent after 56 and before the port is closed; no result from
                    ' it is checked.
                    ecrObj.WriteCommand(106, "")

                    'Close ECR communication
                    ecrObj.ClosePort()
                    a_U_Shtyp_Fiskalna = True

                Catch ex As Exception
                    a_U_Shtyp_Fiskalna = False
                    Fiskalna_MbyllPortin(ecrObj)
                    If Funkcionet_Perbashketa._gjuha = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    ElseIf Funkcionet_Perbashketa._gjuha = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    ElseIf Funkcionet_Perbashketa._gjuha = "tr" Then
                        MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical, "Dikkat !!!")
                    Else 'Default language
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    End If
                End Try
                If a_U_Shtyp_Fiskalna = True Then
                    Krijo_Nivelacija()
                    F8_Snimi(CC_Vlera, pare_vlera)
                End If


            ' This case sends tab-separated fields and formats every number with InvariantCulture,
            ' so a point is the decimal separator even under a comma-decimal culture. Its opening
            ' command carries no password.
            Case 3 'Fiskalna ACCENT PF55 

                Dim ecrObj As Ecr = Nothing
                Try
                    Dim port As String = "COM" & My.Settings.Fiskalna_ComPort
                    Dim baudRate As Integer = 9600
                    ecrObj = New Ecr(port, baudRate)


                    Dim mesage As String
                    Dim lloji_vleres As String
                    Dim Vlera As Double
                    Dim Vlera_ As Double
                    Dim TVSH As Integer
                    Dim tvsh_vlera As Double
                    Dim tmp, sasias, sasija_up As String
                    Dim Fr_SR As String
                    Dim Rr As String
                    Dim Zbr As String
                    ' Open communication with ECR
                    ecrObj.OpenPort()
                    sasias = ""

                    ecrObj.WriteCommand(48, "1" & vbTab & "1" & vbTab & vbTab & "0" & vbTab)
                    For i As Integer = 0 To DG.RowCount - 1

                        If IsDBNull(DG.Item(1, i).Value) OrElse DG.Item(1, i).Value = Nothing Then Continue For

                        mesage = DG.Item(2, i).Value
                        Vlera_ = DG.Item(3, i).Value
                        Vlera = DG.Item(4, i).Value
                        tvsh_vlera = DG.Item(6, i).Value
                        TVSH = DG.Item(9, i).Value
                        Dim zbritje As Double = DG.Item(14, i).Value

                        lloji_vleres = Funkcionet_Perbashketa.Fiskall_ACCENT_PF55_KtheTVSH(tvsh_vlera)

                        sasija_up = Funkcionet_Perbashketa.david_char_convert(mesage)
                        ' TVSH 1 is sent as "1" and every other value as "0" in the sixth field of
                        ' the item command.
                        If TVSH = 1 Then
                            Fr_SR = "1"
                        Else
                            Fr_SR = "0"
                        End If
                        ' With a discount, Rr is "2" and Zbr holds the negated amount; without
                        ' one, both are "0", so every item command has the same number of fields.
                        If zbritje <> 0 Then
                            Zbr = Funkcionet_Perbashketa.NUmDec2(zbritje * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture)
                            Rr = "2"
                        Else
                            Zbr = "0"
                            Rr = "0"
                        End If
                        ' Text of 23 characters or more is sent as its first 23 characters, in the
                        ' same field layout as the short path.
                        If sasija_up.Length >= 23 Then
                            sasias = sasija_up.Substring(0, 23)
                            tmp = sasija_up.Substring(23, sasija_up.Length - 23)

                            ecrObj.WriteCommand(49, sasias & vbTab & lloji_vleres & vbTab & Funkcionet_Perbashketa.NUmDec2(Vlera, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbTab & Funkcionet_Perbashketa.NUmDec2(Vlera_, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbTab & Fr_SR & vbTab & Rr & vbTab & Zbr & vbTab)
                        Else
                            ecrObj.WriteCommand(49, sasija_up & vbTab & lloji_vleres & vbTab & Funkcionet_Perbashketa.NUmDec2(Vlera, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbTab & Funkcionet_Perbashketa.NUmDec2(Vlera_, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbTab & Fr_SR & vbTab & Rr & vbTab & Zbr & vbTab)
                        End If

                    Next

                    ' The card amount is rounded through NUmDec2 and sent with a point as the
                    ' decimal separator, whatever the current culture.
                    ecrObj.WriteCommand(53, "1" & vbTab & Funkcionet_Perbashketa.NUmDec2(CC_Vlera, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbTab)
                    ' The second command 53 sends "0" followed by empty fields after the card
                    ' amount line.
                    ecrObj.WriteCommand(53, "0" & vbTab & vbTab)
                    ecrObj.WriteCommand(56, "")


                    'Close ECR communication
                    ecrObj.ClosePort()
                    a_U_Shtyp_Fiskalna = True

                Catch ex As Exception
                    a_U_Shtyp_Fiskalna = False
                    Fiskalna_MbyllPortin(ecrObj)

                    If Funkcionet_Perbashketa._gjuha = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    ElseIf Funkcionet_Perbashketa._gjuha = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    ElseIf Funkcionet_Perbashketa._gjuha = "tr" Then
                        MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical, "Dikkat !!!")
                    Else 'Default language
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    End If
                    ' The Select is left at once after the message, so the save check below is
                    ' skipped.
                    Exit Select

                End Try
                If a_U_Shtyp_Fiskalna = True Then
                    Krijo_Nivelacija()
                    F8_Snimi(CC_Vlera, pare_vlera)
                End If
            ' This case identifies items by the code in column 12 instead of the text in column 2.
            ' After success it saves through F5_Snimi or only sets Variables.Nacin_Print.
            Case 7 'Datecs FP-700-KS

                Dim ecrObj As Ecr = Nothing
                Try
                    Dim port As String = "COM" & My.Settings.Fiskalna_ComPort
                    Dim baudRate As Integer = 9600
                    ecrObj = New Ecr(port, baudRate)

                    Dim Vlera As Double
                    Dim Vlera_ As Double
                    Dim tvsh_vlera As Double
                    Dim sasiaName, sasiaPara As String
                    Dim Fiskalna_Sasija_Zbrities As String

                    ' Open communication with ECR
                    ecrObj.OpenPort()

                    ' Command 66 goes out before the opening command 48, whose fields are
                    ' separated by semicolons rather than commas.
                    ecrObj.WriteCommand(66, "1")
                    ecrObj.WriteCommand(48, "1" & ";" & My.Settings.Fiskalna_Lozinka & ";1")
                    sasiaName = ""
                    For i As Integer = 0 To DG.RowCount - 1

                        If IsDBNull(DG.Item(1, i).Value) OrElse DG.Item(1, i).Value = Nothing Then Continue For

                        ' PadLeft only pads, so "123" becomes "00000123" and a code longer than 8
                        ' characters is sent whole. A DBNull in column 12 cannot become a String
                        ' and sends control to the Catch.
                        sasiaName = DG.Item(12, i).Value
                        Vlera_ = DG.Item(3, i).Value
                        Vlera = DG.Item(4, i).Value
                        tvsh_vlera = DG.Item(6, i).Value
                        Dim zbritje_ As Double = DG.Item(14, i).Value
                        sasiaPara = Funkcionet_Perbashketa.Fiskall_DATEKS_FP700_KS_KtheTVSH(tvsh_vlera)
                        ' The discount is appended with a leading comma only when it is nonzero;
                        ' otherwise the item command ends after the column 4 value.
                        If zbritje_ <> 0 Then
                            Fiskalna_Sasija_Zbrities = "," & Funkcionet_Perbashketa.NUmDec2(zbritje_ * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture)
                        Else
                            Fiskalna_Sasija_Zbrities = Nothing
                        End If


                        ' The quantity and price use a point as the decimal separator and no group
                        ' separators, so 1234.5 becomes "1234.500". A nonzero discount follows.
                        ecrObj.WriteCommand(58, "D" & sasiaName.PadLeft(8, "0"c) & "*" & Funkcionet_Perbashketa.NUmDec2(Vlera_, 3).ToString("0.000", System.Globalization.CultureInfo.InvariantCulture) & "#" & Funkcionet_Perbashketa.NUmDec2(Vlera, 2).ToString("0.00", System.Globalization.CultureInfo.InvariantCulture) & Fiskalna_Sasija_Zbrities)



                    Next
                    ' Command 53 carries only "D" and no amount, so CC_Vlera is never sent in this
                    ' case.
                    ecrObj.WriteCommand(53, "D")
                    ecrObj.WriteCommand(56, "")
                    'Close ECR communication
                    ecrObj.ClosePort()


                    a_U_Shtyp_Fiskalna = True

                Catch ex As Exception
                    a_U_Shtyp_Fiskalna = False
                    Fiskalna_MbyllPortin(ecrObj)
                    If Funkcionet_Perbashketa._gjuha = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    ElseIf Funkcionet_Perbashketa._gjuha = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    ElseIf Funkcionet_Perbashketa._gjuha = "tr" Then
                        MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical, "Dikkat !!!")
                    Else 'Default language
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    End If
                End Try
                If a_U_Shtyp_Fiskalna = True Then
                    ' When Par_PrejIspratnice is 1, only Variables.Nacin_Print is set to "OK"
                    ' after Krijo_Nivelacija and no save method runs. Otherwise F5_Snimi runs; it
                    ' takes no arguments, so neither amount reaches it.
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

    ''' <summary>
    ''' Used only on error paths. It returns at once for Nothing, which happens when the Ecr
    ''' constructor threw, and it discards any exception from ClosePort so the caller still shows
    ''' its message.
    ''' </summary>
    Private Sub Fiskalna_MbyllPortin(ByVal ecrPrinter As Ecr)
        If ecrPrinter Is Nothing Then Return
        Try
            ecrPrinter.ClosePort()
        Catch
        End Try
    End Sub

#End Region


End Class
