' Option Compare Text makes string comparisons here ignore case, including the language codes from
' _gjuha(). Print_Fiskall sends the rows of the DG grid to a fiscal printer, using the device
' protocol chosen by My.Settings.Fiskalna_tip. Each branch walks the grid in order, skips rows
' whose column 1 is Nothing or DBNull, reads item columns and turns each row into one sale line.
' Type 2 builds a single text command block and passes it to Funkcionet_Perbashketa to be written
' to a file and printed. Types 3, 4, 6 and 7 drive an ecr.Ecr over a COM port in the order open
' port, open receipt, sale lines, total, close receipt, close port, and type 5 collects Razvigorec
' items and prints them in one call. The shared flag a_U_Shtyp_Fiskalna becomes True after a
' successful print, or False on any exception, which also shows a localized error box.
Option Compare Text
Imports CalriFen.Funkcionet_Perbashketa
Imports Infragistics.Win.UltraWinGrid
Imports ecr = Accent.Ecr
Imports Razvigorec = DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec
Partial Public Class MatEX_Prodazba_Ispratnica_Stavki
    Inherits System.Windows.Forms.Form

#Region "fisk"
    ''' <summary>
    ''' With Fiskalna_tip 0, or any value without a branch below, nothing is sent and
    ''' a_U_Shtyp_Fiskalna keeps whatever value it had before the call. Callers should not read it
    ''' as a fresh result in that case.
    ''' </summary>
    Sub Print_Fiskall()
        '===============================================================================================================
        If My.Settings.Fiskalna_tip = 0 Then
            '1Nexxo Fiscal Memory 
        ElseIf My.Settings.Fiskalna_tip = 2 Then
            '2DAVID
            '------------------------------------------------
            Dim Broj_na_novata_fiskalna As String
            Try
                Dim Frl As Integer
                ' thlr sets the sequence character placed in front of each command in the block.
                ' It starts at 34, so the first sale line begins with Chr(35) and each later
                ' command uses the next character code.
                Dim thlr As Integer = 34
                Dim unitpr As Double
                Dim kol As Double
                Dim artnaziv As String
                Dim popustiznos As Double
                Dim Stapka As Integer
                Dim stvarnapr As Double
                Dim TVSH_DDV As String
                Dim asciispoj As String
                Dim asciispoj1 As String

                Dim asciispoj2 As String

                Frl = 0

                ' The block opens with the open-receipt line, which carries the configured
                ' password. Every later command is appended to this same string, so nothing
                ' reaches the device until the whole grid has been read.
                Broj_na_novata_fiskalna = "!01" & "," & My.Settings.Fiskalna_Lozinka & "," & "1" & vbCrLf

                For i1 = 0 To Me.DG.RowCount - 1
                    ' Rows with an empty column 1 produce no line and use no sequence character.
                    If (DG.Item(1, i1).Value = Nothing) Or IsDBNull(DG.Item(1, i1).Value) Then
                    Else
                        ' Column 2 holds the item name, 4 the quantity, 10 the unit price, 15 the
                        ' rate given to the tax-letter helper, and 21 the flag passed with it.
                        artnaziv = DG.Item(2, i1).Value
                        kol = DG.Item(4, i1).Value
                        unitpr = DG.Item(10, i1).Value
                        stvarnapr = DG.Item(15, i1).Value
                        Stapka = DG.Item(21, i1).Value

                        ' Discount is fixed at 0 for this device, so the field after the comma
                        ' always carries a zero amount.
                        popustiznos = 0
                        TVSH_DDV = Funkcionet_Perbashketa.Fiskall_DAVID_M_KtheTVSH(stvarnapr, Stapka)

                        ' david_char_convert rewrites the name before it is measured, so the
                        ' 30-character limit applies to the converted text, not to the grid value.
                        asciispoj = Funkcionet_Perbashketa.david_char_convert(artnaziv)
                        ' Names of 30 or more characters are cut to their first 30. The text after
                        ' the line feed stays empty in both branches, so a longer name never
                        ' continues onto a second line.
                        If asciispoj.Length >= 30 Then
                            asciispoj1 = asciispoj.Substring(0, 30)
                            asciispoj2 = ""


                            ' Each sale line holds the sequence character, the literal 1, the
                            ' name, a line feed, a tab and the tax letter. Then come the price to
                            ' 2 decimals, an asterisk, the quantity to 3 decimals, a comma and the
                            ' negated discount. The invariant culture keeps a dot as the decimal
                            ' mark whatever the Windows locale is.
                            Broj_na_novata_fiskalna = Broj_na_novata_fiskalna & Chr(thlr + 1) & "1" & asciispoj1 & vbLf & asciispoj2 & vbTab & TVSH_DDV & Funkcionet_Perbashketa.NUmDec2(unitpr, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & Funkcionet_Perbashketa.NUmDec2(kol, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & Funkcionet_Perbashketa.NUmDec2(popustiznos * (-1), 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbCrLf
                        Else
                            asciispoj1 = asciispoj

                            asciispoj2 = ""


                            Broj_na_novata_fiskalna = Broj_na_novata_fiskalna & Chr(thlr + 1) & "1" & asciispoj1 & vbLf & asciispoj2 & vbTab & TVSH_DDV & Funkcionet_Perbashketa.NUmDec2(unitpr, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & Funkcionet_Perbashketa.NUmDec2(kol, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & Funkcionet_Perbashketa.NUmDec2(popustiznos * (-1), 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbCrLf
                        End If
                        ' Both counters advance only for printed rows, so the sequence stays
                        ' unbroken even when empty rows sit between items.
                        thlr = thlr + 1
                        Frl = Frl + 1
                    End If
                Next

                ' The two closing commands continue the sequence. With two sold rows thlr ends at
                ' 36, so the sale lines use Chr(35) and Chr(36), this line uses Chr(37) and the
                ' next one Chr(38).
                Broj_na_novata_fiskalna = Broj_na_novata_fiskalna & Chr(thlr + 1) & "5" & vbTab & vbCrLf
                Broj_na_novata_fiskalna = Broj_na_novata_fiskalna & Chr(thlr + 2) & "8"

                ' The file is written only after the whole block is built, so an exception while
                ' reading the grid leaves nothing for the printer.
                Funkcionet_Perbashketa._FileIN_Fiskalna(Broj_na_novata_fiskalna)

                Funkcionet_Perbashketa._Print_Fiskalna_File()

                ' Set only after both the file write and the print call return without throwing.
                a_U_Shtyp_Fiskalna = True

            Catch ex As Exception
                ' Any failure while building, writing or printing lands here. The message follows
                ' _gjuha(): mk and any unrecognised code both get the Macedonian text.
                a_U_Shtyp_Fiskalna = False
                If _gjuha() = "mk" = True Then
                    MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                ElseIf _gjuha() = "sq" = True Then
                    MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                ElseIf _gjuha() = "tr" = True Then
                    MsgBox("Mali yazıcıyla ilgili bir sorun var..Lütfen kontrol edin ", MsgBoxStyle.Critical, "KUJDES !!!")
                Else
                    MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                End If
                Exit Sub
            End Try
            '--------------------------------------------------------
        ElseIf My.Settings.Fiskalna_tip = 4 Then
            '4ACCENT   FP 55
            '-------------------------------------------------------
            Dim Nova As ecr.Ecr = Nothing
            Try
                Dim thlr As Integer
                Dim flref As Integer
                Dim unitpr As Double
                Dim kol As Double
                Dim artnaziv As String
                Dim rabat As Double
                Dim Stapka As Integer
                Dim stvarnapr As Double

                Dim asciispoj As String
                Dim asciispoj1, asciispoj2 As String
                Dim TVSH_DDV As String

                ' The port name is built from the configured number, so a setting of 3 opens COM3
                ' at 9600 baud. Nova is declared before the Try so that the Catch can close a port
                ' that was already opened.
                Nova = New ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, 9600)
                Nova.OpenPort()

                ' The receipt is opened with comma-separated fields: 1, the configured password
                ' and 1. This must come before any Sell command.
                Nova.WriteCommand(ecr.CommandCode.OpenReceipt, "1" & "," & My.Settings.Fiskalna_Lozinka & "," & "1")

                thlr = 49
                For flref = 0 To Me.DG.RowCount - 1
                    If (DG.Item(1, flref).Value = Nothing) Or IsDBNull(DG.Item(1, flref).Value) Then
                    Else

                        artnaziv = DG.Item(2, flref).Value
                        kol = DG.Item(4, flref).Value
                        unitpr = DG.Item(10, flref).Value
                        stvarnapr = DG.Item(15, flref).Value
                        Stapka = DG.Item(21, flref).Value
                        rabat = 0.00

                        ' This device takes its tax letter from Fiskall_DAVID_KtheTVSH, a
                        ' different helper from the one type 2 uses, with the same rate and flag
                        ' inputs.
                        TVSH_DDV = Funkcionet_Perbashketa.Fiskall_DAVID_KtheTVSH(stvarnapr, Stapka)
                        asciispoj = Funkcionet_Perbashketa.david_char_convert(artnaziv)

                        ' Names of 30 characters or more are split: the first 30 go first, then
                        ' the rest follows after a line feed. A 35-character name sends 30
                        ' characters and then 5; a name of exactly 30 sends an empty second part.
                        If asciispoj.Length >= 30 Then
                            asciispoj1 = asciispoj.Substring(0, 30)
                            asciispoj2 = asciispoj.Substring(30, asciispoj.Length - 30)
                            Nova.WriteCommand(ecr.CommandCode.Sell, asciispoj1 & vbLf & asciispoj2 & vbTab & TVSH_DDV & Funkcionet_Perbashketa.NUmDec2(unitpr, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & Funkcionet_Perbashketa.NUmDec2(kol, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & Funkcionet_Perbashketa.NUmDec2(rabat * (-1), 2).ToString(System.Globalization.CultureInfo.InvariantCulture))
                        Else
                            ' Shorter names are sent without a line feed. The tax letter, price,
                            ' quantity and zero discount use the same layout as the long-name
                            ' branch.
                            Nova.WriteCommand(ecr.CommandCode.Sell, asciispoj & vbTab & TVSH_DDV & Funkcionet_Perbashketa.NUmDec2(unitpr, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & Funkcionet_Perbashketa.NUmDec2(kol, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & Funkcionet_Perbashketa.NUmDec2(rabat * (-1), 2).ToString(System.Globalization.CultureInfo.InvariantCulture))
                        End If
                        thlr = thlr + 1
                    End If
                Next
                ' Total with a tab argument, then CloseReceipt, finish the receipt. The port is
                ' closed only after the receipt has been closed.
                Nova.WriteCommand(ecr.CommandCode.Total, vbTab)
                Nova.WriteCommand(ecr.CommandCode.CloseReceipt, "")
                Nova.ClosePort()
                a_U_Shtyp_Fiskalna = True
            Catch ex As Exception
                a_U_Shtyp_Fiskalna = False
                ' The close in the Catch has its own Try, so a second serial error cannot escape
                ' and skip the message box.
                If Nova IsNot Nothing Then
                    Try
                        Nova.ClosePort()
                    Catch
                    End Try
                End If
                If _gjuha() = "mk" = True Then
                    MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                ElseIf _gjuha() = "sq" = True Then
                    MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                ElseIf _gjuha() = "tr" = True Then
                    MsgBox("Mali yazıcıyla ilgili bir sorun var..Lütfen kontrol edin ", MsgBoxStyle.Critical, "KUJDES !!!")
                Else
                    MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                End If
                Exit Sub
            End Try
            '---------------------------------------------------------
        ElseIf My.Settings.Fiskalna_tip = 6 Then
            '6ACCENT  FP 700
            '------------------------------------------------------
            Dim Nova As ecr.Ecr = Nothing
            Try
                Dim flref As Integer
                Dim unitpr As Double
                Dim kol As Double
                Dim artnaziv As String
                Dim popustiznos As Double
                Dim Stapka As Integer
                Dim stvarnapr As Double

                Dim asciispoj As String

                Dim asciispoj1, asciispoj2 As String
                Dim TVSH_DDV As String
                Dim Fiv As String
                Dim decvoluminozno As String

                Nova = New ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, 9600)
                Nova.OpenPort()

                ' This model's open-receipt command starts with 01 instead of 1; the password and
                ' final 1 follow as in type 4.
                Nova.WriteCommand(ecr.CommandCode.OpenReceipt, "01" & "," & My.Settings.Fiskalna_Lozinka & "," & "1")

                For flref = 0 To Me.DG.RowCount - 1
                    If (DG.Item(1, flref).Value = Nothing) Or IsDBNull(DG.Item(1, flref).Value) Then
                    Else

                        artnaziv = DG.Item(2, flref).Value
                        kol = DG.Item(4, flref).Value
                        ' Unlike types 2 and 4, the price comes from column 6, and the discount
                        ' amount below comes from column 7.
                        unitpr = DG.Item(6, flref).Value
                        stvarnapr = DG.Item(15, flref).Value
                        Stapka = DG.Item(21, flref).Value
                        popustiznos = DG.Item(7, flref).Value

                        ' Here the tax letter depends only on the rate. The column 21 flag is used
                        ' instead for the prefix chosen below.
                        TVSH_DDV = Funkcionet_Perbashketa.Fiskall_ACCENT_KtheTVSH(stvarnapr)
                        asciispoj = Funkcionet_Perbashketa.david_char_convert(artnaziv)

                        ' A flag of 1 puts @ in front of the tax letter. Any other value adds
                        ' nothing, because joining Nothing into a string adds an empty string.
                        If Stapka = 1 Then
                            decvoluminozno = "@"
                        Else
                            decvoluminozno = Nothing
                        End If
                        ' A non-zero discount is appended as a comma and the negated amount, so a
                        ' discount of 5 is sent as minus 5. With no discount, both the field and
                        ' its comma are left out.
                        If popustiznos <> 0 Then
                            Fiv = "," & Funkcionet_Perbashketa.NUmDec2(popustiznos * (-1), 2).ToString(System.Globalization.CultureInfo.InvariantCulture)
                        Else
                            Fiv = Nothing
                        End If
                        ' The name limit is 23 characters for this device. A 30-character name
                        ' sends 23 characters, a line feed and the remaining 7.
                        If asciispoj.Length >= 23 Then
                            asciispoj1 = asciispoj.Substring(0, 23)
                            asciispoj2 = asciispoj.Substring(23, asciispoj.Length - 23)
                            Nova.WriteCommand(ecr.CommandCode.Sell, asciispoj1 & vbLf & asciispoj2 & vbTab & decvoluminozno & TVSH_DDV + "+" & Funkcionet_Perbashketa.NUmDec2(unitpr, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & Funkcionet_Perbashketa.NUmDec2(kol, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & Fiv)

                        Else
                            ' Short names still get a line feed before the tab, so their second
                            ' name line is empty.
                            Nova.WriteCommand(ecr.CommandCode.Sell, asciispoj & vbLf & vbTab & decvoluminozno & TVSH_DDV & "+" & Funkcionet_Perbashketa.NUmDec2(unitpr, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & Funkcionet_Perbashketa.NUmDec2(kol, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & Fiv)

                        End If
                    End If
                Next


                ' Subtotal with 11, then Total and CloseReceipt, follow the last Sell. The port is
                ' closed only afterwards.
                Nova.WriteCommand(ecr.CommandCode.Subtotal, "11")
                Nova.WriteCommand(ecr.CommandCode.Total, "")
                Nova.WriteCommand(ecr.CommandCode.CloseReceipt, "")

                Nova.ClosePort()
                a_U_Shtyp_Fiskalna = True
            Catch ex As Exception
                a_U_Shtyp_Fiskalna = False
                If Nova IsNot Nothing Then
                    Try
                        Nova.ClosePort()
                    Catch
                    End Try
                End If
                If _gjuha() = "mk" = True Then
                    MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                ElseIf _gjuha() = "sq" = True Then
                    MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                ElseIf _gjuha() = "tr" = True Then
                    MsgBox("Mali yazıcıyla ilgili bir sorun var..Lütfen kontrol edin ", MsgBoxStyle.Critical, "KUJDES !!!")
                Else
                    MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                End If
                Exit Sub
            End Try

        ElseIf My.Settings.Fiskalna_tip = 5 Then
            ' Razvigorec 
            Try
                ' The Razvigorec class is given the port number itself rather than a COM name. No
                ' open or close calls are made on it here.
                Dim ComPort As Integer = My.Settings.Fiskalna_ComPort
                Dim oPecatac As Razvigorec.clsRazvigorec = New Razvigorec.clsRazvigorec(ComPort)
                ' Items are gathered first and sent in one FiskalnaSmetka call after the loop. If
                ' an exception occurs while reading the grid, nothing is printed.
                Dim stavki As List(Of Razvigorec.Stavka) = New List(Of Razvigorec.Stavka)
                Dim stavka As Razvigorec.Stavka = New Razvigorec.Stavka

                For i1 = 0 To Me.DG.RowCount - 1
                    If (DG.Item(1, i1).Value = Nothing) Or IsDBNull(DG.Item(1, i1).Value) Then
                    Else
                        Dim Artikal As String = DG.Item(2, i1).Value
                        Dim Kolicina As Double = DG.Item(4, i1).Value
                        ' Price comes from column 10 and the rate from column 15, the same columns
                        ' type 2 uses.
                        Dim Cena As Double = DG.Item(10, i1).Value
                        Dim PresmetanaDanocnaStapka As Double = DG.Item(15, i1).Value
                        Dim ZadnaCifra As Integer = DG.Item(21, i1).Value
                        Dim Popust As Double = DG.Item(7, i1).Value

                        ' Names longer than 20 characters are cut to 20. This device gets the raw
                        ' grid name, not the david_char_convert text the other branches send.
                        If Artikal.Length > 20 Then
                            Artikal = Artikal.Substring(0, 20)
                        End If

                        stavka.Artikal = Artikal
                        ' Quantity and price are both rounded with NUmDec2 to 3 decimals before
                        ' being stored.
                        stavka.Kolicina = Funkcionet_Perbashketa.NUmDec2(Kolicina, 3)
                        stavka.Cena = Funkcionet_Perbashketa.NUmDec2(Cena, 3)

                        ' With Firma_EdbMK set to 1, the VAT group follows the rate in column 15.
                        ' Only the exact values 18, 5, 10 and 0 select a group here. With 0, every
                        ' item goes to Opsta.
                        Select Case My.Settings.Firma_EdbMK
                            Case 1
                                Select Case PresmetanaDanocnaStapka
                                    Case 18
                                        stavka.DDV = Razvigorec.clsRazvigorec.VATgroup.Opsta
                                    Case 5
                                        stavka.DDV = Razvigorec.clsRazvigorec.VATgroup.Sniza
                                    Case 10
                                        stavka.DDV = Razvigorec.clsRazvigorec.VATgroup.D
                                    Case 0
                                        stavka.DDV = Razvigorec.clsRazvigorec.VATgroup.Nulta
                                End Select
                            Case 0
                                stavka.DDV = Razvigorec.clsRazvigorec.VATgroup.Opsta
                        End Select

                        ' A column 21 value of 1 marks a Macedonian product and 0 marks a
                        ' non-Macedonian one. Other values assign nothing here.
                        Select Case ZadnaCifra
                            Case 1
                                stavka.MakedonskiProizvod = Razvigorec.clsRazvigorec.MacedonianProduct.Ima
                            Case 0
                                stavka.MakedonskiProizvod = Razvigorec.clsRazvigorec.MacedonianProduct.Nema
                        End Select

                        ' Every item is sent as not being mineral oil.
                        stavka.MineralnoMaslo = Razvigorec.clsRazvigorec.MineralOil.Nema

                        stavki.Add(stavka)
                    End If
                Next

                ' The item array is sent as one cash receipt. The False and 0 arguments are the
                ' same for every receipt.
                oPecatac.FiskalnaSmetka(stavki.ToArray, Razvigorec.clsRazvigorec.PaymentType.Gotovinsko, False, 0)

                a_U_Shtyp_Fiskalna = True
            Catch ex As Exception
                a_U_Shtyp_Fiskalna = False
                If _gjuha() = "mk" = True Then
                    MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                ElseIf _gjuha() = "sq" = True Then
                    MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                ElseIf _gjuha() = "tr" = True Then
                    MsgBox("Mali yazıcıyla ilgili bir sorun var..Lütfen kontrol edin ", MsgBoxStyle.Critical, "KUJDES !!!")
                Else
                    MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                End If
                Exit Sub
            End Try
        ElseIf My.Settings.Fiskalna_tip = 3 Then
            'ACCENT_PF_55
            '---------------------------------------------------
            Dim Nova As ecr.Ecr = Nothing
            Try
                Dim flref As Integer
                Dim unitpr As Double
                Dim kol As Double
                Dim artnaziv As String
                Dim rabat As Double
                Dim Stapka As Integer
                Dim stvarnapr As Double

                Dim asciispoj As String

                Dim asciispoj1, asciispoj2 As String
                Dim TVSH_DDV As String

                Dim decvol As String
                Dim rabatznak As String
                Dim rabatflag As String

                ' Same port setup as the other Accent branches. This model opens with a
                ' tab-separated command that carries no password, and the empty field between the
                ' second and fourth values is sent as is.
                Nova = New ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, 9600)
                Nova.OpenPort()

                asciispoj1 = ""
                Nova.WriteCommand(ecr.CommandCode.OpenReceipt, "1" & vbTab & "1" & vbTab & vbTab & "0" & vbTab)

                For flref = 0 To Me.DG.RowCount - 1
                    If (DG.Item(1, flref).Value = Nothing) Or IsDBNull(DG.Item(1, flref).Value) Then
                    Else

                        artnaziv = DG.Item(2, flref).Value
                        kol = DG.Item(4, flref).Value
                        ' As in type 6, price and discount come from columns 6 and 7. The tax
                        ' letter here comes from a helper that uses only the rate.
                        unitpr = DG.Item(6, flref).Value
                        stvarnapr = DG.Item(15, flref).Value
                        Stapka = DG.Item(21, flref).Value
                        rabat = DG.Item(7, flref).Value

                        TVSH_DDV = Funkcionet_Perbashketa.Fiskall_ACCENT_PF55_KtheTVSH(stvarnapr)

                        asciispoj = Funkcionet_Perbashketa.david_char_convert(artnaziv)
                        ' A column 21 value of 1 sends 1 in the flag field; anything else sends 0.
                        If Stapka = 1 Then
                            decvol = "1"
                        Else
                            decvol = "0"
                        End If

                        ' With a discount, the discount-type field is 2 and the value field
                        ' carries the negated amount. Without one, both fields are 0, so the
                        ' number of fields never changes.
                        If rabat <> 0 Then
                            rabatflag = Funkcionet_Perbashketa.NUmDec2(rabat * (-1), 2).ToString(System.Globalization.CultureInfo.InvariantCulture)
                            rabatznak = "2"
                        Else
                            rabatflag = "0"
                            rabatznak = "0"
                        End If

                        ' Names of 23 characters or more go into the command as their first 23
                        ' characters only.
                        If asciispoj.Length >= 23 Then
                            asciispoj1 = asciispoj.Substring(0, 23)
                            asciispoj2 = asciispoj.Substring(23, asciispoj.Length - 23)
                            ' Fields are name, tax letter, price to 2 decimals, quantity to 3
                            ' decimals, flag, discount type and discount value, each followed by a
                            ' tab.
                            Nova.WriteCommand(ecr.CommandCode.Sell, asciispoj1 & vbTab & TVSH_DDV & vbTab & Funkcionet_Perbashketa.NUmDec2(unitpr, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbTab & Funkcionet_Perbashketa.NUmDec2(kol, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbTab & decvol & vbTab & rabatznak & vbTab & rabatflag & vbTab)
                        Else
                            Nova.WriteCommand(ecr.CommandCode.Sell, asciispoj & vbTab & TVSH_DDV & vbTab & Funkcionet_Perbashketa.NUmDec2(unitpr, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbTab & Funkcionet_Perbashketa.NUmDec2(kol, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbTab & decvol & vbTab & rabatznak & vbTab & rabatflag & vbTab)

                        End If
                    End If
                Next


                ' Total with 0 and two tabs ends the sale lines. CloseReceipt and then the port
                ' close must follow it.
                Nova.WriteCommand(ecr.CommandCode.Total, "0" & vbTab & vbTab)
                '------------------------------------
                Nova.WriteCommand(ecr.CommandCode.CloseReceipt, "")
                '----------------------------------
                Nova.ClosePort()
                ' Reached only when every command and the port close returned without throwing.
                a_U_Shtyp_Fiskalna = True
            Catch ex As Exception
                a_U_Shtyp_Fiskalna = False
                If Nova IsNot Nothing Then
                    Try
                        Nova.ClosePort()
                    Catch
                    End Try
                End If
                If _gjuha() = "mk" = True Then
                    MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                ElseIf _gjuha() = "sq" = True Then
                    MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                ElseIf _gjuha() = "tr" = True Then
                    MsgBox("Mali yazıcıyla ilgili bir sorun var..Lütfen kontrol edin ", MsgBoxStyle.Critical, "KUJDES !!!")
                Else
                    MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                End If
                Exit Sub
            End Try


        ElseIf My.Settings.Fiskalna_tip = 7 Then
            'ACCENT_DATEKS_FP700_KS
            '---------------------------------------------------
            Dim Nova As ecr.Ecr = Nothing
            Try
                Dim flref As Integer
                Dim unitpr As Double
                Dim kol As Double
                Dim stvarnapr As Double

                Dim asciispoj As String

                Dim TVSH_DDV As String

                Nova = New ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, 9600)
                Nova.OpenPort()

                ' SelectPayType with 1 is sent before the receipt is opened. On this model the
                ' open command separates its fields with semicolons rather than commas.
                Nova.WriteCommand(ecr.CommandCode.SelectPayType, "1")
                Nova.WriteCommand(ecr.CommandCode.OpenReceipt, "1" & ";" & My.Settings.Fiskalna_Lozinka & ";" & "1")

                asciispoj = ""

                For flref = 0 To Me.DG.RowCount - 1
                    If (DG.Item(1, flref).Value = Nothing) Or IsDBNull(DG.Item(1, flref).Value) Then
                    Else
                        ' Column 1, the value that decides whether a row is skipped, is sent as
                        ' the item code. The name, flag and discount columns are not read for this
                        ' device.
                        asciispoj = DG.Item(1, flref).Value
                        kol = DG.Item(4, flref).Value
                        unitpr = DG.Item(10, flref).Value
                        stvarnapr = DG.Item(15, flref).Value

                        TVSH_DDV = Funkcionet_Perbashketa.Fiskall_DATEKS_FP700_KS_KtheTVSH(stvarnapr)


                        ' Sells by item code rather than by name. After "D" comes the column 1
                        ' value, left-padded with zeros to 8 characters. The "F" formats use
                        ' the invariant culture, so item 123 with quantity 2 and price
                        ' 150 becomes "D00000123*2.000#150.00". No group separator is
                        ' inserted.
                        Nova.WriteCommand(ecr.CommandCode.SellPlu,
                        "D" & asciispoj.PadLeft(8, "0"c) & "*" & _
                            Funkcionet_Perbashketa.NUmDec2(kol, 3).ToString("F3", System.Globalization.CultureInfo.InvariantCulture) & "#" & _
                            Funkcionet_Perbashketa.NUmDec2(unitpr, 2).ToString("F2", System.Globalization.CultureInfo.InvariantCulture))
                    End If
                Next
                ' Total and CloseReceipt follow the last SellPlu, and the port is closed last.
                Nova.WriteCommand(ecr.CommandCode.Total, "")
                Nova.WriteCommand(ecr.CommandCode.CloseReceipt, "")
                Nova.ClosePort()
                a_U_Shtyp_Fiskalna = True
            Catch ex As Exception
                a_U_Shtyp_Fiskalna = False
                ' As in the other Accent branches, a port close that fails inside the Catch is
                ' swallowed, so the message box still appears.
                If Nova IsNot Nothing Then
                    Try
                        Nova.ClosePort()
                    Catch
                    End Try
                End If
                ' For this device the Turkish message text differs from the other branches; the
                ' other languages share the same messages.
                If _gjuha() = "mk" = True Then
                    MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                ElseIf _gjuha() = "sq" = True Then
                    MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                ElseIf _gjuha() = "tr" = True Then
                    MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical, "Dikkat !!!")
                Else
                    MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                End If
                Exit Sub
            End Try

            '------------------------------------------------------------------
        End If
    End Sub
#End Region
End Class
