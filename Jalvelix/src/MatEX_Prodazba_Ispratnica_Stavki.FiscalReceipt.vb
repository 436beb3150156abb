' Sends the lines of the current document to a fiscal printer, picking one device protocol from
' My.Settings.Fiskalna_tip. Each branch skips rows whose column 1 is empty. It reads name,
' quantity, price, tax rate and type from fixed column indexes of DG, then turns them into that
' device's item lines. After the items it sends payment and closing steps. Case 2 builds one text
' block for _FileIN_Fiskalna and then _Print_Fiskalna_File. Cases 3, 4, 6 and 7 write commands one
' at a time through Accent.Ecr.Ecr on a COM port. Case 5 hands a list of items to clsRazvigorec in
' one call. a_U_Shtyp_Fiskalna carries the outcome back to the caller.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid
Imports System.Drawing.Printing
Imports System.IO.Ports
Imports Telerik.Reporting.Processing
Imports Telerik.ReportViewer.WinForms
Imports BarcodeLib
Imports System.IO.File
Imports DunaComputers.Fiscal


Partial Public Class MatEX_Prodazba_Ispratnica_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets a_U_Shtyp_Fiskalna to True only after the last device step returns, and to False in
    ''' each branch's Catch, so callers can read it right after this Sub. Any exception inside a
    ''' branch, such as a cell that will not convert to Double or a Nothing name, ends the whole
    ''' receipt in that Catch, after the user sees a message box.
    ''' </summary>
    Public Sub Print_Fiskall()
        ' Case 0 and any value not listed here send nothing and leave a_U_Shtyp_Fiskalna as it was
        ' before the call.
        Select Case My.Settings.Fiskalna_tip
            Case 0

            Case 2

                Try
                    ' The header line carries the password from settings and ends with vbNewLine,
                    ' like every line the loop appends; only the final closing line has no line
                    ' break.
                    Dim St As String = "!01," & My.Settings.Fiskalna_Lozinka & ",1" & vbNewLine
                    ' R1 drives the leading character of each line: the first item gets Chr(35),
                    ' the next Chr(36), and so on, one step per item actually sent.
                    Dim R1 As Integer = 34
                    Dim Br As Integer = 0
                    Dim Atribut As Double
                    Dim Naziv As String
                    Dim Kol As Double
                    Dim Cena, R_Cena As Double
                    Dim davk As Double
                    Dim TipA As Integer
                    Dim cc As String
                    Dim Popust As Double
                    For I As Integer = 0 To DG.RowCount - 1
                        ' Because Or does not short-circuit, both tests always run. Rows whose
                        ' column 1 is Nothing or DBNull are skipped and do not advance R1; an
                        ' empty string also compares equal to Nothing here.
                        If DG(1, I).Value = Nothing Or IsDBNull(DG(1, I).Value) = True Then Continue For

                        ' In this branch the price comes from column 4 and the quantity from
                        ' column 10. The quantity is written with 2 decimals and the price with 3.
                        Naziv = CType(DG(2, I).Value, String)
                        Cena = CType(DG(4, I).Value, Double)
                        Kol = (CType(DG(10, I).Value, Double))
                        davk = (CType(DG(15, I).Value, Double))
                        TipA = CType(DG(21, I).Value, Integer)
                        Popust = 0
                        cc = Fiskall_DAVID_M_KtheTVSH(davk, TipA)
                        Dim Naziv_Znaci As String = Funkcionet_Perbashketa.david_char_convert(Naziv)
                        ' Naziv2 stays empty in both branches, so a converted name of 30
                        ' characters or more is cut to its first 30. For example, a 45-character
                        ' name sends 30 and drops 15.
                        If Naziv_Znaci.Length >= 30 Then
                            Dim Naziv1 As String = Naziv_Znaci.Substring(0, 30)
                            Dim Naziv2 As String = ""
                            ' Line layout: sequence char, "1", name, LF, empty second name part,
                            ' tab, the tax code from Fiskall_DAVID_M_KtheTVSH, quantity "*" price
                            ' "," and the negated Popust, which is always zero in this branch.
                            St = St + Chr(R1 + 1) & "1" & Naziv1 & vbLf & Naziv2 & vbTab & cc & NUmDec2(Kol, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & NUmDec2(Cena, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & NUmDec2(Popust * (-1), 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbNewLine
                        Else
                            Dim Naziv1 As String = Naziv_Znaci
                            Dim Naziv2 As String = ""
                            St = St + Chr(R1 + 1) & "1" & Naziv1 & vbLf & Naziv2 & vbTab & cc & NUmDec2(Kol, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & NUmDec2(Cena, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & NUmDec2(Popust * (-1), 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbNewLine
                        End If
                        ' Br counts the items sent but is not read again in this branch; only R1
                        ' feeds the line characters.
                        R1 = R1 + 1
                        Br = Br + 1
                    Next
                    ' The payment and closing lines continue the same sequence. With two items R1
                    ' ends at 36, so payment uses Chr(37) and the close uses Chr(38).
                    St = St & Chr(R1 + 1) & "5" & vbTab & vbNewLine
                    St = St & Chr(R1 + 2) & "8"

                    ' The text must be handed to _FileIN_Fiskalna before _Print_Fiskalna_File is
                    ' called. The flag turns True only if both return without an exception.
                    _FileIN_Fiskalna(St)
                    _Print_Fiskalna_File()
                    a_U_Shtyp_Fiskalna = True
                Catch ex As Exception
                    ' No port is opened in this branch, so the Catch only clears the flag and
                    ' shows the message.
                    a_U_Shtyp_Fiskalna = False
                    ' Option Compare Text makes these language checks case-insensitive. Any code
                    ' other than "sq" or "tr" gets the Macedonian text.
                    If _gjuha() = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    ElseIf _gjuha() = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    ElseIf _gjuha() = "tr" Then
                        MsgBox("Mali yazıcıyla ilgili bir sorun var..Lütfen kontrol edin ", MsgBoxStyle.Critical, "KUJDES !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    End If
                End Try
            Case 4
                Dim accdevice As Accent.Ecr.Ecr = Nothing
                Try
                    ' The port name is "COM" followed by the configured number, so a setting of 3
                    ' opens "COM3" at 9600 baud. The object is declared before the Try so the
                    ' Catch can close it.
                    accdevice = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, 9600)
                    accdevice.OpenPort()
                    ' The opening command '0' carries "1", the password and "1", separated by
                    ' commas. It must come before any item command.
                    accdevice.WriteCommand(AscW("0"), "1" & "," & My.Settings.Fiskalna_Lozinka & ",1")
                    Dim R As Integer = AscW("1")
                    Dim Atribut As Double
                    Dim Naziv As String
                    Dim Kol As Double
                    Dim Cena, R_Cena As Double
                    Dim davk, nov_davk As Double
                    Dim TipA As Integer
                    Dim cb As String
                    For I As Integer = 0 To DG.RowCount - 1
                        If DG(1, I).Value = Nothing Or IsDBNull(DG(1, I).Value) = True Then Continue For

                        Naziv = CType(DG(2, I).Value, String)
                        ' Here the quantity comes from column 4 and the price from column 10. The
                        ' price is written before the "*" with 2 decimals, and the quantity after
                        ' it with 3.
                        Kol = (CType(DG(4, I).Value, Double))
                        Cena = CType(DG(10, I).Value, Double)
                        davk = (CType(DG(15, I).Value, Double))
                        TipA = CType(DG(21, I).Value, Integer)
                        Atribut = 0
                        cb = Fiskall_DAVID_KtheTVSH(davk, TipA)
                        Dim Naziv_Znaci As String = Funkcionet_Perbashketa.david_char_convert(Naziv)
                        ' Names of 30 characters or more are sent in two parts joined by LF. For
                        ' example, a 35-character name goes as 30 characters, LF, then the last 5.
                        ' Shorter names go without an LF.
                        If Naziv_Znaci.Length >= 30 Then
                            Dim Naziv1 As String = Naziv_Znaci.Substring(0, 30)
                            Dim Naziv2 As String = Naziv_Znaci.Substring(30, (Naziv_Znaci.Length - 30))
                            ' Atribut is set to zero for every row, so the trailing field after
                            ' "," always carries NUmDec2 of zero.
                            accdevice.WriteCommand(AscW("1"), Naziv1 & vbLf & Naziv2 & vbTab & cb & NUmDec2(Cena, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & NUmDec2(Kol, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & NUmDec2(Atribut * (-1), 2).ToString(System.Globalization.CultureInfo.InvariantCulture))
                        Else
                            accdevice.WriteCommand(AscW("1"), Naziv_Znaci & vbTab & cb & NUmDec2(Cena, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & NUmDec2(Kol, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & NUmDec2(Atribut * (-1), 2).ToString(System.Globalization.CultureInfo.InvariantCulture))
                        End If
                        R = R + 1
                    Next
                    ' The items are followed by the payment command and then the closing command.
                    ' The port is closed after both, or in the Catch on an error.
                    accdevice.WriteCommand(AscW("5"), vbTab)
                    accdevice.WriteCommand(AscW("8"), "")
                    accdevice.ClosePort()
                    a_U_Shtyp_Fiskalna = True

                Catch ex As Exception
                    a_U_Shtyp_Fiskalna = False
                    ' Commands written before the failure have already reached the device. The
                    ' Catch only tries to close the port, and the inner Try keeps a failing close
                    ' from hiding the message box.
                    Try
                        If accdevice IsNot Nothing Then accdevice.ClosePort()
                    Catch
                    End Try
                    If _gjuha() = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    ElseIf _gjuha() = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    ElseIf _gjuha() = "tr" Then
                        MsgBox("Mali yazıcıyla ilgili bir sorun var..Lütfen kontrol edin ", MsgBoxStyle.Critical, "KUJDES !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    End If
                End Try
            Case 6
                Dim bb As Accent.Ecr.Ecr = Nothing
                Try
                    bb = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, 9600)
                    bb.OpenPort()
                    ' This protocol's opening command differs from case 4: it starts with "01"
                    ' instead of "1".
                    bb.WriteCommand(AscW("0"), "01" & "," & My.Settings.Fiskalna_Lozinka & ",1")
                    Dim Atribut As Double
                    Dim Naziv As String
                    Dim Kol As Double
                    Dim Cena, R_Cena As Double
                    Dim davk, nov_davk As Double
                    Dim TipA As Integer
                    Dim cb As String
                    Dim Popust As Double
                    For I As Integer = 0 To DG.RowCount - 1
                        If DG(1, I).Value = Nothing Or IsDBNull(DG(1, I).Value) = True Then Continue For
                        Naziv = CType(DG(2, I).Value, String)
                        Kol = (CType(DG(4, I).Value, Double))
                        ' The price is read from column 6 and the discount from column 7. Tax code
                        ' selection here uses only the rate, through Fiskall_ACCENT_KtheTVSH.
                        Cena = CType(DG(6, I).Value, Double)
                        davk = (CType(DG(15, I).Value, Double))
                        TipA = CType(DG(21, I).Value, Integer)
                        Popust = CType(DG(7, I).Value, Double)
                        cb = Fiskall_ACCENT_KtheTVSH(davk)
                        Dim Naziv_Znaci As String = Funkcionet_Perbashketa.david_char_convert(Naziv)
                        Dim t As String
                        ' When TipA is 1 an "@" goes right before the tax code. Otherwise t is
                        ' Nothing, which concatenates as an empty string.
                        If TipA = 1 Then
                            t = "@"
                        Else
                            t = Nothing
                        End If
                        Dim popust1 As String
                        ' The discount suffix is sent only when Popust is non-zero. A Popust of 10
                        ' appends "," and NUmDec2(-10, 2) in invariant culture; a zero discount
                        ' appends nothing.
                        If Popust <> 0 Then
                            popust1 = "," & Funkcionet_Perbashketa.NUmDec2((Popust * (-1)), 2).ToString(System.Globalization.CultureInfo.InvariantCulture)
                        Else
                            popust1 = Nothing
                        End If
                        ' The split point is 23 characters. A name of exactly 23 sends all of it,
                        ' then LF and an empty second part, because Substring(23, 0) returns "".
                        If Naziv_Znaci.Length >= 23 Then
                            Dim Naziv1 As String = Naziv_Znaci.Substring(0, 23)
                            Dim Naziv2 As String = Naziv_Znaci.Substring(23, (Naziv_Znaci.Length - 23))
                            bb.WriteCommand(AscW("1"), Naziv1 & vbLf & Naziv2 & vbTab & t & cb & "+" & NUmDec2(Cena, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & NUmDec2(Kol, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & popust1)
                        Else
                            ' Short names still get an LF before the tab, so every item line in
                            ' this branch has the same two-part shape.
                            bb.WriteCommand(AscW("1"), Naziv_Znaci & vbLf & vbTab & t & cb & "+" & NUmDec2(Cena, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & NUmDec2(Kol, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & popust1)
                        End If
                    Next
                    ' After the items come command '3' with "11", then payment '5' and closing
                    ' '8', both with empty data, in that order.
                    bb.WriteCommand(AscW("3"), "11")

                    bb.WriteCommand(AscW("5"), "")
                    bb.WriteCommand(AscW("8"), "")

                    bb.ClosePort()
                    a_U_Shtyp_Fiskalna = True
                Catch ex As Exception
                    a_U_Shtyp_Fiskalna = False
                    Try
                        If bb IsNot Nothing Then bb.ClosePort()
                    Catch
                    End Try
                    If _gjuha() = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    ElseIf _gjuha() = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    ElseIf _gjuha() = "tr" Then
                        MsgBox("Mali yazıcıyla ilgili bir sorun var..Lütfen kontrol edin ", MsgBoxStyle.Critical, "KUJDES !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    End If
                End Try
            Case 5
                Try
                    ' This device takes the COM port as a plain number, not a "COM" string. The
                    ' Catch has no port to close.
                    Dim compPortNum As Integer = My.Settings.Fiskalna_ComPort
                    Dim usbDev As New DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec(compPortNum)
                    Dim lineItems As New List(Of DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.Stavka)()
                    Dim itm As New DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.Stavka()
                    Dim Atribut As Double
                    Dim Naziv As String
                    Dim Kol As Double
                    Dim Cena, R_Cena As Double
                    Dim davk, nov_davk As Double
                    Dim TipA As Integer
                    Dim Popust As Double
                    For I As Integer = 0 To DG.RowCount - 1
                        If DG(1, I).Value = Nothing Or IsDBNull(DG(1, I).Value) = True Then Continue For

                        Naziv = CType(DG(2, I).Value, String)
                        Kol = (CType(DG(4, I).Value, Double))
                        Cena = CType(DG(10, I).Value, Double)
                        davk = (CType(DG(15, I).Value, Double))
                        TipA = CType(DG(21, I).Value, Integer)
                        Popust = CType(DG(7, I).Value, Double)
                        ' Names are cut to 20 characters and, unlike the other branches, do not
                        ' pass through david_char_convert. A Nothing name throws here and ends in
                        ' the Catch.
                        If Naziv.Length > 20 Then
                            Naziv = Naziv.Substring(0, 20)
                        End If
                        itm.Artikal = Naziv
                        ' Both quantity and price are rounded to 3 decimals through NUmDec2 before
                        ' they are assigned.
                        itm.Kolicina = NUmDec2(Kol, 3)
                        itm.Cena = NUmDec2(Cena, 3)
                        ' With Firma_EdbMK = 1 the VAT group follows the rate: 18 maps to A, 5 to
                        ' B, 10 to D and 0 to C. Any other rate leaves itm.DDV as it was. With
                        ' Firma_EdbMK = 0 every line goes to group A.
                        Select Case My.Settings.Firma_EdbMK
                            Case 1
                                Select Case davk
                                    Case 18
                                        itm.DDV = DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.VATgroup.A
                                    Case 5
                                        itm.DDV = DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.VATgroup.B
                                    Case 10
                                        itm.DDV = DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.VATgroup.D
                                    Case 0
                                        itm.DDV = DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.VATgroup.C
                                End Select
                            Case 0
                                itm.DDV = DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.VATgroup.A
                        End Select
                        ' A TipA other than 0 or 1 leaves MakedonskiProizvod at whatever value itm
                        ' already held.
                        Select Case TipA
                            Case 1
                                itm.MakedonskiProizvod = DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.MacedonianProduct.Da
                            Case 0
                                itm.MakedonskiProizvod = DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.MacedonianProduct.Ne
                        End Select
                        itm.MineralnoMaslo = DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.MineralOil.Ne
                        lineItems.Add(itm)
                    Next
                    ' One call sends every collected item with payment type Gotovina. There are no
                    ' separate payment or closing commands in this branch.
                    usbDev.FiskalnaSmetka(lineItems.ToArray(), DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.PaymentType.Gotovina, False, 0D)
                    a_U_Shtyp_Fiskalna = True

                Catch ex As Exception
                    a_U_Shtyp_Fiskalna = False
                    If _gjuha() = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    ElseIf _gjuha() = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    ElseIf _gjuha() = "tr" Then
                        MsgBox("Mali yazıcıyla ilgili bir sorun var..Lütfen kontrol edin ", MsgBoxStyle.Critical, "KUJDES !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    End If
                End Try
            Case 3
                Dim accdevice As Accent.Ecr.Ecr = Nothing
                Try
                    accdevice = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, 9600)
                    accdevice.OpenPort()
                    Dim str As String = ""
                    ' The opening command here uses tab-separated fields and no password from
                    ' settings.
                    accdevice.WriteCommand(AscW("0"), "1" & vbTab & "1" & vbTab & vbTab & "0" & vbTab)

                    Dim Atribut As Double
                    Dim Naziv As String
                    Dim Kol As Double
                    Dim Cena, R_Cena As Double
                    Dim davk, nov_davk As Double
                    Dim TipA As Integer
                    Dim cb As String
                    Dim g, z As String
                    Dim cc As String
                    For I As Integer = 0 To DG.RowCount - 1
                        If DG(1, I).Value = Nothing Or IsDBNull(DG(1, I).Value) = True Then Continue For
                        Naziv = CType(DG(2, I).Value, String)
                        Kol = (CType(DG(4, I).Value, Double))
                        ' The price comes from column 6 and the discount (Atribut) from column 7.
                        ' The tax code comes from Fiskall_ACCENT_PF55_KtheTVSH using the rate
                        ' only.
                        Cena = CType(DG(6, I).Value, Double)
                        davk = (CType(DG(15, I).Value, Double))
                        TipA = CType(DG(21, I).Value, Integer)
                        Atribut = (CType(DG(7, I).Value, Double))
                        cb = Fiskall_ACCENT_PF55_KtheTVSH(davk)
                        Dim Naziv_Znaci As String = Funkcionet_Perbashketa.david_char_convert(Naziv)
                        ' g sends "1" for TipA = 1 and "0" for any other type.
                        If TipA = 1 Then
                            g = ("1")
                        Else
                            g = ("0")
                        End If
                        ' A non-zero discount sends cc = "2" and z = its negated value with 2
                        ' decimals. No discount sends "0" in both fields.
                        If Atribut <> 0 Then
                            z = NUmDec2((Atribut * -1), 2).ToString(System.Globalization.CultureInfo.InvariantCulture)
                            cc = "2"
                        Else
                            z = "0"
                            cc = "0"
                        End If

                        ' Naziv2 is computed but not sent, so names of 23 characters or more are
                        ' cut to 23. For example, a 30-character name sends its first 23.
                        If Naziv_Znaci.Length >= 23 Then
                            Dim Naziv1 As String = Naziv_Znaci.Substring(0, 23)
                            Dim Naziv2 As String = Naziv_Znaci.Substring(23, (Naziv_Znaci.Length - 23))
                            accdevice.WriteCommand(AscW("1"), Naziv1 & vbTab & cb & vbTab & NUmDec2(Cena, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbTab & NUmDec2(Kol, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbTab & g & vbTab & cc & vbTab & z & vbTab)
                        Else
                            accdevice.WriteCommand(AscW("1"), Naziv_Znaci & vbTab & cb & vbTab & NUmDec2(Cena, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbTab & NUmDec2(Kol, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbTab & g & vbTab & cc & vbTab & z & vbTab)
                        End If
                    Next
                    ' The payment command carries "0" and two tabs, and comes before closing '8'.
                    accdevice.WriteCommand(AscW("5"), "0" & vbTab & vbTab)
                    accdevice.WriteCommand(AscW("8"), "")
                    accdevice.ClosePort()
                    a_U_Shtyp_Fiskalna = True
                Catch ex As Exception
                    a_U_Shtyp_Fiskalna = False
                    Try
                        If accdevice IsNot Nothing Then accdevice.ClosePort()
                    Catch
                    End Try
                    If _gjuha() = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    ElseIf _gjuha() = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    ElseIf _gjuha() = "tr" Then
                        MsgBox("Mali yazıcıyla ilgili bir sorun var..Lütfen kontrol edin ", MsgBoxStyle.Critical, "KUJDES !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    End If
                End Try
            Case 7
                Dim bb As Accent.Ecr.Ecr = Nothing
                Try
                    bb = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, 9600)
                    bb.OpenPort()
                    ' Command 'B' with "1" is sent before the opening command, whose fields are
                    ' separated by semicolons rather than commas.
                    bb.WriteCommand(AscW("B"), "1")
                    bb.WriteCommand(AscW("0"), "1" & ";" & My.Settings.Fiskalna_Lozinka & ";" & "1")
                    Dim artikal_sifra As String = ""
                    Dim Naziv As String
                    Dim Kol As Double
                    Dim Cena, R_Cena As Double
                    Dim davk, nov_davk As Double
                    Dim TipA As Integer
                    Dim cb As String
                    For I As Integer = 0 To DG.RowCount - 1
                        If DG(1, I).Value = Nothing Or IsDBNull(DG(1, I).Value) = True Then Continue For
                        ' Items go by code instead of name. The code from column 1 is left-padded
                        ' with zeros to 8 characters, so "123" becomes "00000123"; a longer code
                        ' is sent unchanged, since PadLeft never shortens. The price is read from
                        ' column 10.
                        artikal_sifra = CType(DG(1, I).Value, String)
                        Kol = CType(DG(4, I).Value, Double)
                        R_Cena = CType(DG(10, I).Value, Double)
                        davk = CType(DG(15, I).Value, Double)
                        cb = Fiskall_DATEKS_FP700_KS_KtheTVSH(davk)
                        ' The "F3" and "F2" formats use the invariant culture, with no group
                        ' separator, so 1234.5 becomes "1234.500" whatever the current culture.
                        bb.WriteCommand(AscW(":"), "D" & artikal_sifra.PadLeft(8, "0"c) & "*" & NUmDec2(Kol, 3).ToString("F3", System.Globalization.CultureInfo.InvariantCulture) & "#" & NUmDec2(R_Cena, 2).ToString("F2", System.Globalization.CultureInfo.InvariantCulture))
                    Next
                    ' Payment '5' and closing '8' carry no data and must follow the last item
                    ' line.
                    bb.WriteCommand(AscW("5"), "")
                    bb.WriteCommand(AscW("8"), "")

                    bb.ClosePort()
                    a_U_Shtyp_Fiskalna = True

                Catch ex As Exception
                    a_U_Shtyp_Fiskalna = False
                    Try
                        If bb IsNot Nothing Then bb.ClosePort()
                    Catch
                    End Try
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
        End Select
    End Sub

End Class
