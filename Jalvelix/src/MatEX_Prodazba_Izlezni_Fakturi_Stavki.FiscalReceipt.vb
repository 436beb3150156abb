' Sends the filled rows of the invoice grid DG to a fiscal printer, picking the device protocol by
' My.Settings.Fiskalna_tip. Setting 2 builds a whole command script as text and hands it to
' _FileIN_Fiskalna and then _Print_Fiskalna_File. Settings 3, 4 and 6 talk to the printer over a
' COM port through Accent.Ecr.Ecr, one WriteCommand per step. Setting 5 gathers Stavka items and
' passes them in a single FiskalnaSmetka call. The outcome is left in A_U_sHTYP_Fiskalna: True
' after a full pass, or False after any exception, when a message in the user's language is shown
' and Option Compare Text makes those language-code comparisons ignore case.
Option Compare Text

Imports Infragistics.Win.UltraWinGrid
Imports System.Resources
Imports Jalvelix.KontaModul.Libraries
Imports System.Management
Imports Telerik.WinControls.UI
Imports Telerik.WinControls
Imports Telerik.WinControls.Styles
Imports Microsoft.Win32.RegistryKey
Imports CoreScanner
Imports CoreScanner.Const
Imports Accent.Ecr
Imports itextsharp
Imports System.Math
Imports System.Management.ManagementObject
Imports System.Data.Odbc
Imports BarcodeLib
Imports DunaComputers.Fiscal.Razvigorec
Imports Ionic.Zip

Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Result of the last Print_Fiskall call: True once a receipt went through without an
    ''' exception, False after a failure. Setting 0 and any Fiskalna_tip without a Case leave it as
    ''' it was.
    ''' </summary>
    Dim A_U_sHTYP_Fiskalna As Boolean

    ''' <summary>
    ''' Every branch reads the same grid columns per row: 2 the item name, 4 the quantity, 15 the
    ''' VAT rate, 21 a 1/0 flag, 7 an amount sent with its sign flipped, and 6 or 10 the price. Rows
    ''' whose column 1 is Nothing or DBNull are skipped in every branch. Numbers are formatted with
    ''' InvariantCulture so the decimal separator is a dot whatever the Windows locale.
    ''' </summary>
    Sub Print_Fiskall()

        Select Case My.Settings.Fiskalna_tip
            ' Setting 0, like any value without a Case, prints nothing and leaves
            ' A_U_sHTYP_Fiskalna untouched.
            Case 0


            Case 2 '^David_M

                ' The whole script is built in memory first, so if any row throws while being
                ' formatted, the file step and the print step never run.
                Try
                    Dim Str_TMP As String
                    Dim i1 As Integer
                    Dim StrNaz As String
                    Dim Cena_1 As Double
                    Dim Kol As Double
                    Dim VK_VO_ovoj_D As Double
                    Dim TVSH_Stapka As Integer
                    Dim KtheTVSH As String
                    Dim Tmp_NazIN As String
                    Dim PrecistenVK_VO_ovoj_D As Double

                    ' Header line; its leading "!" starts a running sequence character that each
                    ' later line advances by one.
                    Str_TMP = "!01," & My.Settings.Fiskalna_Lozinka & ",1" & vbNewLine

                    ' i1 holds the code of the last sequence character used, 33 for "!". Each line
                    ' prefixes Chr(i1 + 1), so with two items the lines start with !, ", #, then $
                    ' for payment and % for closing.
                    i1 = AscW("!")

                    For y As Integer = 0 To DG.RowCount - 1
                        If DG(1, y).Value = Nothing Or IsDBNull(DG(1, y).Value) Then Continue For

                        StrNaz = DG(2, y).Value
                        Kol = DG(4, y).Value
                        Cena_1 = DG(6, y).Value
                        PrecistenVK_VO_ovoj_D = DG(15, y).Value
                        TVSH_Stapka = DG(21, y).Value

                        ' Column 7 is sent after the comma with its sign flipped, so a positive
                        ' 12.5 goes out as a negative amount.
                        VK_VO_ovoj_D = DG(7, y).Value

                        ' The tax code text returned here sits right after the tab that follows
                        ' the name; this variant is given both the rate and the column 21 flag.
                        KtheTVSH = Fiskall_DAVID_M_KtheTVSH(PrecistenVK_VO_ovoj_D, TVSH_Stapka)

                        ' The name goes through david_char_convert before its length is measured,
                        ' so the 30-character limit applies to the converted text.
                        Tmp_NazIN = david_char_convert(StrNaz)

                        ' Names of 30 characters or more are cut to their first 30 and Par_Naz_2
                        ' stays empty, so the line after vbLf is blank and the rest of the name is
                        ' dropped. Both branches then build the same item line.
                        If Tmp_NazIN.Length >= 30 Then
                            Dim Par_Naz As String = Tmp_NazIN.Substring(0, 30)
                            Dim Par_Naz_2 As String = ""

                            ' Item line layout: sequence character, "1", name, vbLf, empty second
                            ' line, tab, tax code, price with 2 decimals, "*", quantity with 3
                            ' decimals, comma, negated column 7 amount, newline.
                            Str_TMP = Str_TMP & Chr(i1 + 1 + 0) & "1" & Par_Naz & vbLf & Par_Naz_2 & vbTab & KtheTVSH & _
                                     NUmDec2(Cena_1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & NUmDec2(Kol, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & NUmDec2(VK_VO_ovoj_D * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbNewLine
                        Else

                            Dim Par_Naz As String = Tmp_NazIN
                            Dim Par_Naz_2 As String = ""

                            Str_TMP = Str_TMP & Chr(i1 + 1 + 0) & "1" & Par_Naz & vbLf & Par_Naz_2 & vbTab & KtheTVSH & _
                                  NUmDec2(Cena_1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & NUmDec2(Kol, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & NUmDec2(VK_VO_ovoj_D * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbNewLine

                        End If

                        ' Only rows that are actually written advance the sequence, because
                        ' skipped rows reach Continue For before this line.
                        i1 = i1 + 1
                    Next

                    ' Payment line takes the next free sequence character; with no filled rows at
                    ' all it comes right after the header as Chr(34).
                    Str_TMP = Str_TMP & Chr(i1 + 0 + 1) & "5" & vbTab & vbNewLine       'Suma Gotovina
                    ' Closing line takes Chr(i1 + 2) and has no trailing newline, ending the
                    ' script.
                    Str_TMP = Str_TMP & Chr(i1 + 1 + 1) & "8"    'Zatvoranje

                    ' The script is written out first and _Print_Fiskalna_File is called after it;
                    ' A_U_sHTYP_Fiskalna becomes True only once both return without an exception.
                    _FileIN_Fiskalna(Str_TMP)

                    _Print_Fiskalna_File()
                    A_U_sHTYP_Fiskalna = True
                Catch ex As Exception
                    A_U_sHTYP_Fiskalna = False
                    ' _gjuha() selects the message language: mk Macedonian, sq Albanian, tr
                    ' Turkish, and any other code falls back to the Macedonian text.
                    If _gjuha() = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    ElseIf _gjuha() = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni ", MsgBoxStyle.Critical, "KUJDES !!!")
                    ElseIf _gjuha() = "tr" Then
                        MsgBox("Mali Aygıtta Sorunlar Var, Lütfen Kontrol Edin ", MsgBoxStyle.Critical, "DIKKAT !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    End If
                End Try


            Case 4

                ' Port starts as Nothing so the Catch can tell whether the constructor got far
                ' enough for the port to need closing.
                Dim Port As Accent.Ecr.Ecr = Nothing
                Try
                    ' The port name is "COM" plus the configured number, e.g. a Fiskalna_ComPort
                    ' of 3 opens COM3, always at 9600 baud.
                    Port = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, 9600)
                    Port.OpenPort()
                    ' Command 48 carries the configured password and goes out before any item;
                    ' every filled row is then sent as its own command 49.
                    Port.WriteCommand(48, "1," & My.Settings.Fiskalna_Lozinka & ",1")

                    Dim Tmp_Naz, Tmp_Naz_2, KtheTVSH As String
                    Dim StrNaz As String
                    Dim Kol As Double
                    Dim VK_VO_ovoj_D As Double
                    Dim VK_VO_ovoj_D_Zbiran As Double
                    Dim PrecistenVK_VO_ovoj_D As Double
                    Dim TVSH_Stapka As Integer

                    For y As Integer = 0 To DG.RowCount - 1
                        If DG(1, y).Value = Nothing Or IsDBNull(DG(1, y).Value) Then Continue For

                        StrNaz = DG(2, y).Value
                        Kol = DG(4, y).Value
                        VK_VO_ovoj_D = DG(6, y).Value
                        PrecistenVK_VO_ovoj_D = DG(15, y).Value
                        TVSH_Stapka = DG(21, y).Value

                        VK_VO_ovoj_D_Zbiran = DG(7, y).Value

                        ' This branch uses the Fiskall_DAVID_KtheTVSH variant, again passing both
                        ' the rate and the column 21 flag.
                        KtheTVSH = Fiskall_DAVID_KtheTVSH(PrecistenVK_VO_ovoj_D, TVSH_Stapka)

                        Tmp_Naz = david_char_convert(StrNaz)
                        ' Here long names are split, not cut: a 35-character name goes out as its
                        ' first 30 characters, vbLf, then the last 5. Exactly 30 gives an empty
                        ' second part; shorter names are sent with no vbLf at all.
                        If Tmp_Naz.Length >= 30 Then
                            Tmp_Naz_2 = Tmp_Naz.Substring(30, Tmp_Naz.Length - 30)
                            Tmp_Naz = Tmp_Naz.Substring(0, 30)

                            Port.WriteCommand(49, Tmp_Naz & vbLf & Tmp_Naz_2 & vbTab & KtheTVSH & NUmDec2(VK_VO_ovoj_D, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & NUmDec2(Kol, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & NUmDec2(VK_VO_ovoj_D_Zbiran * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture))
                        Else
                            Port.WriteCommand(49, Tmp_Naz & vbTab & KtheTVSH & NUmDec2(VK_VO_ovoj_D, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & NUmDec2(Kol, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & "," & NUmDec2(VK_VO_ovoj_D_Zbiran * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture))
                        End If
                    Next

                    Port.WriteCommand(53, vbTab)    'Suma Gotovina
                    Port.WriteCommand(56, "")      'Zatvoranje

                    ' ClosePort here runs only on success; on failure the Catch closes the port
                    ' itself.
                    Port.ClosePort()
                    A_U_sHTYP_Fiskalna = True
                Catch ex As Exception
                    A_U_sHTYP_Fiskalna = False
                    ' Closing sits in its own Try so a second failure while closing does not stop
                    ' the message below from being shown.
                    Try
                        If Port IsNot Nothing Then Port.ClosePort()
                    Catch
                    End Try
                    If _gjuha() = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    ElseIf _gjuha() = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni ", MsgBoxStyle.Critical, "KUJDES !!!")
                    ElseIf _gjuha() = "tr" Then
                        MsgBox("Mali Aygıtta Sorunlar Var, Lütfen Kontrol Edin ", MsgBoxStyle.Critical, "DIKKAT !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    End If
                End Try

            Case 6

                Dim Port As Accent.Ecr.Ecr = Nothing
                Try
                    Port = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, 9600)
                    Port.OpenPort()
                    ' Same first command as setting 4, but the leading field is "01" instead of
                    ' "1".
                    Port.WriteCommand(48, "01," & My.Settings.Fiskalna_Lozinka & ",1")

                    Dim Tmp_Naz, Tmp_Naz_1, Tmp_Naz_2, KtheTVSH, ZNAKa_PLUS_ILI_NE, ZNAKA_RABAT As String
                    Dim StrNaz As String
                    Dim Kol As Double
                    Dim VK_VO_ovoj_D As Double
                    Dim VK_VO_ovoj_D_Zbiran As Double
                    Dim PrecistenVK_VO_ovoj_D As Double
                    Dim TVSH_Stapka As Integer

                    For y As Integer = 0 To DG.RowCount - 1
                        If DG(1, y).Value = Nothing Or IsDBNull(DG(1, y).Value) Then Continue For

                        StrNaz = DG(2, y).Value
                        Kol = DG(4, y).Value
                        VK_VO_ovoj_D = DG(6, y).Value
                        PrecistenVK_VO_ovoj_D = DG(15, y).Value
                        TVSH_Stapka = DG(21, y).Value

                        VK_VO_ovoj_D_Zbiran = DG(7, y).Value

                        ' The Accent variant is given only the rate; the column 21 flag travels
                        ' separately as the "@" prefix below.
                        KtheTVSH = Fiskall_ACCENT_KtheTVSH(PrecistenVK_VO_ovoj_D)
                        Tmp_Naz = david_char_convert(StrNaz)

                        ' "@" when column 21 is 1; otherwise Nothing, which concatenates as an
                        ' empty string, so the prefix simply disappears.
                        If TVSH_Stapka = 1 Then
                            ZNAKa_PLUS_ILI_NE = "@"
                        Else
                            ZNAKa_PLUS_ILI_NE = Nothing
                        End If

                        ' The discount part, a comma plus the negated column 7 amount, is added
                        ' only for a non-zero amount; at zero the item command ends at the
                        ' quantity.
                        If VK_VO_ovoj_D_Zbiran <> 0 Then
                            ZNAKA_RABAT = "," & NUmDec2(VK_VO_ovoj_D_Zbiran * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture)
                        Else
                            ZNAKA_RABAT = Nothing
                        End If

                        ' Split at 23 characters: a 30-character name sends 23, vbLf, then the
                        ' remaining 7. Shorter names still get a vbLf, leaving the second line
                        ' empty.
                        If Tmp_Naz.Length >= 23 Then
                            Tmp_Naz_1 = Tmp_Naz.Substring(0, 23)
                            Tmp_Naz_2 = Tmp_Naz.Substring(23, Tmp_Naz.Length - 23)

                            ' Field order: name lines, tab, optional "@", tax code, "+", price
                            ' with 2 decimals, "*", quantity with 3 decimals, optional discount.
                            Port.WriteCommand(49, Tmp_Naz_1 & vbLf & Tmp_Naz_2 & vbTab & ZNAKa_PLUS_ILI_NE & KtheTVSH & "+" & NUmDec2(VK_VO_ovoj_D, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & NUmDec2(Kol, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & ZNAKA_RABAT)
                        Else
                            Port.WriteCommand(49, Tmp_Naz & vbLf & vbTab & ZNAKa_PLUS_ILI_NE & KtheTVSH & "+" & NUmDec2(VK_VO_ovoj_D, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & "*" & NUmDec2(Kol, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & ZNAKA_RABAT)
                        End If

                    Next

                    Port.WriteCommand(51, "11")              'Suma Gotovina
                    Port.WriteCommand(53, "")     ' Kraj Fisk Napomena
                    Port.WriteCommand(56, "")      'Zatvoranje

                    Port.ClosePort()
                    A_U_sHTYP_Fiskalna = True
                Catch ex As Exception
                    A_U_sHTYP_Fiskalna = False
                    Try
                        If Port IsNot Nothing Then Port.ClosePort()
                    Catch
                    End Try
                    If _gjuha() = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    ElseIf _gjuha() = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni ", MsgBoxStyle.Critical, "KUJDES !!!")
                    ElseIf _gjuha() = "tr" Then
                        MsgBox("Mali Aygıtta Sorunlar Var, Lütfen Kontrol Edin ", MsgBoxStyle.Critical, "DIKKAT !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    End If
                End Try


            Case 5

                Try
                    ' The Razvigorec driver is given the bare port number, not the "COM" name the
                    ' Accent branches build.
                    Dim razvigorecUred As New DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec(My.Settings.Fiskalna_ComPort)

                    'Pishuvanje na smetkata - Sekvenca

                    Dim stavki As New List(Of DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.Stavka)
                    Dim stavkaRed As New DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.Stavka

                    Dim StrNaz As String
                    Dim Cena_BezTVSH As Double
                    Dim Kol As Double
                    Dim VK_VO_ovoj_D As Double
                    Dim PrecistenVK_VO_ovoj_D As Double
                    Dim TVSH_Stapka As Integer

                    For y As Integer = 0 To DG.RowCount - 1
                        If DG(1, y).Value = Nothing Or IsDBNull(DG(1, y).Value) Then Continue For

                        StrNaz = DG(2, y).Value
                        Kol = DG(4, y).Value
                        ' This branch takes the price from column 10 rather than column 6 and does
                        ' not run the name through david_char_convert.
                        Cena_BezTVSH = DG(10, y).Value
                        PrecistenVK_VO_ovoj_D = DG(15, y).Value

                        TVSH_Stapka = DG(21, y).Value

                        VK_VO_ovoj_D = DG(7, y).Value
                        ' Names are cut to 20 characters with no second line, so a 25-character
                        ' name loses its last 5.
                        If StrNaz.Length > 20 Then StrNaz = StrNaz.Substring(0, 20)

                        stavkaRed.Artikal = StrNaz
                        ' Both quantity and price are passed through NUmDec2 with 3 decimals here,
                        ' while the other branches use 2 for the price.
                        stavkaRed.Kolicina = NUmDec2(Kol, 3)
                        stavkaRed.Cena = NUmDec2(Cena_BezTVSH, 3)


                        ' With Firma_EdbMK = 1 the VAT group follows the rate in column 15: 18
                        ' gives A, 5 gives B, 10 gives D, 0 gives C. With 0 every item goes into
                        ' group A.
                        Select Case My.Settings.Firma_EdbMK
                            Case 1
                                'MakedonskiProizvod
                                'TVSH_Stapka 1 - Da
                                'TVSH_Stapka 0 - Ne

                                Select Case PrecistenVK_VO_ovoj_D
                                    Case 18
                                        stavkaRed.DDV = DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.VATgroup.A
                                    Case 5
                                        stavkaRed.DDV = DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.VATgroup.B
                                    Case 10
                                        stavkaRed.DDV = DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.VATgroup.D
                                    Case 0
                                        stavkaRed.DDV = DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.VATgroup.C
                                End Select

                            Case 0
                                stavkaRed.DDV = DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.VATgroup.A
                        End Select

                        ' Column 21 sets the MacedonianProduct flag: 1 is Yes, 0 is No, and any
                        ' other value assigns nothing for this row. Likewise a rate outside 18, 5,
                        ' 10 and 0, or a Firma_EdbMK other than 0 and 1, assigns no VAT group.
                        Select Case TVSH_Stapka
                            Case 1
                                stavkaRed.MakedonskiProizvod = DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.MacedonianProduct.Yes
                            Case 0
                                stavkaRed.MakedonskiProizvod = DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.MacedonianProduct.No
                        End Select

                        ' Every item is marked as not mineral oil.
                        stavkaRed.MineralnoMaslo = DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.MineralOil.No


                        stavki.Add(stavkaRed)

                    Next

                    ' The whole receipt reaches the device in one call after the loop, paid in
                    ' cash; if this call throws, A_U_sHTYP_Fiskalna ends up False.
                    razvigorecUred.FiskalnaSmetka(stavki.ToArray, DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.PaymentType.Gotovina, False, 0)

                    A_U_sHTYP_Fiskalna = True
                Catch ex As Exception
                    A_U_sHTYP_Fiskalna = False
                    If _gjuha() = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    ElseIf _gjuha() = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni ", MsgBoxStyle.Critical, "KUJDES !!!")
                    ElseIf _gjuha() = "tr" Then
                        MsgBox("Mali Aygıtta Sorunlar Var, Lütfen Kontrol Edin ", MsgBoxStyle.Critical, "DIKKAT !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    End If
                End Try


            Case 3
                Dim Port As Accent.Ecr.Ecr = Nothing
                Try
                    Port = New Accent.Ecr.Ecr("COM" & My.Settings.Fiskalna_ComPort, 9600)
                    Port.OpenPort()
                    Dim TMPCommand As String = ""
                    ' Unlike the other Accent branches, this first command is tab-separated fields
                    ' with a trailing tab and carries no password setting.
                    Port.WriteCommand(48, "1" & vbTab & "1" & vbTab & vbTab & "0" & vbTab)  '^David

                    Dim Tmp_Naz, Tmp_Naz_2, KtheTVSH, StapkaVak, StapkaRabat, RabatZnak As String
                    Dim StrNaz As String
                    Dim Kol As Double
                    Dim VK_VO_ovoj_D As Double
                    Dim VK_VO_ovoj_D_Zbiran As Double
                    Dim PrecistenVK_VO_ovoj_D As Double
                    Dim TVSH_Stapka As Integer

                    For y As Integer = 0 To DG.RowCount - 1
                        If DG(1, y).Value = Nothing Or IsDBNull(DG(1, y).Value) Then Continue For

                        StrNaz = DG(2, y).Value
                        Kol = DG(4, y).Value
                        VK_VO_ovoj_D = DG(6, y).Value
                        PrecistenVK_VO_ovoj_D = DG(15, y).Value
                        TVSH_Stapka = DG(21, y).Value

                        VK_VO_ovoj_D_Zbiran = DG(7, y).Value

                        ' The PF55 variant maps the rate alone to the tax code sent as the second
                        ' field.
                        KtheTVSH = Fiskall_ACCENT_PF55_KtheTVSH(PrecistenVK_VO_ovoj_D)
                        Tmp_Naz = david_char_convert(StrNaz)

                        ' Column 21 is sent as a plain "1" or "0" field rather than as a prefix.
                        If TVSH_Stapka = 1 Then
                            StapkaVak = "1"
                        Else
                            StapkaVak = "0"
                        End If

                        ' A non-zero column 7 sets the discount kind to "2" and the amount to its
                        ' negated value; at zero both fields are "0", so every item command
                        ' carries the same number of fields.
                        If VK_VO_ovoj_D_Zbiran <> 0 Then
                            StapkaRabat = NUmDec2(VK_VO_ovoj_D_Zbiran * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture)
                            RabatZnak = "2"
                        Else
                            StapkaRabat = "0"
                            RabatZnak = "0"
                        End If

                        ' Names of 23 characters or more are cut to their first 23, so a
                        ' 30-character name sends 23; only the cut text goes into the command.
                        If Tmp_Naz.Length >= 23 Then
                            TMPCommand = Tmp_Naz.Substring(0, 23)
                            Tmp_Naz_2 = Tmp_Naz.Substring(23, Tmp_Naz.Length - 23)

                            ' Fields in order: name, tax code, price with 2 decimals, quantity
                            ' with 3, the column 21 flag, discount kind, discount amount, each
                            ' followed by a tab.
                            Port.WriteCommand(49, TMPCommand & vbTab & KtheTVSH & vbTab & NUmDec2(VK_VO_ovoj_D, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbTab & NUmDec2(Kol, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbTab & StapkaVak & vbTab & RabatZnak & vbTab & StapkaRabat & vbTab) '1-0

                        Else
                            Port.WriteCommand(49, Tmp_Naz & vbTab & KtheTVSH & vbTab & NUmDec2(VK_VO_ovoj_D, 2).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbTab & NUmDec2(Kol, 3).ToString(System.Globalization.CultureInfo.InvariantCulture) & vbTab & StapkaVak & vbTab & RabatZnak & vbTab & StapkaRabat & vbTab)  '^David   1-0
                        End If

                    Next

                    Port.WriteCommand(53, "0" & vbTab & vbTab)    'Suma Gotovina
                    Port.WriteCommand(56, "")      'Zatvoranje

                    Port.ClosePort()
                    A_U_sHTYP_Fiskalna = True
                Catch ex As Exception
                    A_U_sHTYP_Fiskalna = False
                    Try
                        If Port IsNot Nothing Then Port.ClosePort()
                    Catch
                    End Try
                    If _gjuha() = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    ElseIf _gjuha() = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni ", MsgBoxStyle.Critical, "KUJDES !!!")
                    ElseIf _gjuha() = "tr" Then
                        MsgBox("Mali Aygıtta Sorunlar Var, Lütfen Kontrol Edin ", MsgBoxStyle.Critical, "DIKKAT !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    End If
                End Try


        End Select

    End Sub

End Class
