Option Compare Text

Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms
Imports Telerik.WinControls
Imports MySql.Data.MySqlClient
Imports Telerik.WinControls.Data
Imports System.Net.Mail
Imports System.Management
Imports Telerik.WinControls.UI
Imports System.Drawing.Printing
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports GemBox.Email
Imports Accent.Ecr
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinStatusBar
Imports System.Data.Odbc
Imports System.Data.OleDb
Imports DunaComputers.Fiscal.Razvigorec
Imports DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec


Partial Public Class Pos_Shitje
    Inherits System.Windows.Forms.Form

    '' ********************************* PROCEDURAT *******************************************************
#Region "PROCEDURAT"

    ''' <summary>
    ''' Prints the current grid as a fiscal receipt on the model chosen by My.Settings.Fiskalna_tip,
    ''' then records the price adjustment and either saves the sale or marks it printed. Nothing is
    ''' recorded or saved unless printing completes.
    ''' </summary>
    Public Sub Print_Fiskall()

        ' Setting 0, and any value not listed below, prints nothing, creates no adjustment and
        ' saves nothing.
        Select Case My.Settings.Fiskalna_tip
            Case 0

            Case 1

#Region "HKR"

                ' Each Case is its own scope, so the same local names can be declared again in
                ' every branch.
                Dim Art_Name As String
                Dim Cmimi As Double
                Dim Sasia As Double
                Dim Vleresimi_Artikujve As Double
                Dim TipiTvsh As String
                Dim Art_Name1 As String
                Dim Art_Name2 As String
                Dim Vcvt2 As Integer
                Dim Vcvt1 As Double
                Dim ecr1 As Ecr
                Dim i As Integer

                ' Any exception in this block, including a grid cell that cannot convert to its
                ' numeric variable, lands in the Catch and blocks saving.
                Try
                    ecr1 = New Ecr("COM" & My.Settings.Fiskalna_ComPort, 9600)
                    ecr1.OpenPort()
                    ecr1.WriteCommand(&H30, "1," + My.Settings.Fiskalna_Lozinka + ",1")

                    For i = 0 To DG.RowCount - 1

                        ' Rows whose column 1 is Nothing, an empty string or DBNull are not sent,
                        ' such as an unfilled row. Everything else in the row is read as an item.
                        If IsDBNull(DG(1, i).Value) = True OrElse DG(1, i).Value = Nothing Then

                        Else
                            ' The grid columns are read by position: 2 name, 3 quantity, 4 price,
                            ' 6 VAT rate, 9 a value passed with the rate to the VAT-group lookup,
                            ' and 14 the discount. Moving a column changes what is printed.
                            Art_Name = DG(2, i).Value
                            Cmimi = DG(4, i).Value
                            Sasia = DG(3, i).Value
                            Vcvt1 = DG(6, i).Value
                            Vcvt2 = DG(9, i).Value
                            Vleresimi_Artikujve = DG(14, i).Value

                            TipiTvsh = Fiskall_DUNA_KtheTVSH(Vcvt1, Vcvt2)

                            Art_Name = david_char_convert(Art_Name)
                            ' A name of exactly 30 characters also takes this branch, and its
                            ' second part is empty.
                            If Art_Name.Length >= 30 Then
                                Art_Name1 = Art_Name.Substring(0, 30)
                                Art_Name2 = Art_Name.Substring(30, Art_Name.Length - 30)

                                ' The name is split across two lines: a 35-character name goes out
                                ' as 30 characters, a line feed, then the remaining 5. The
                                ' discount is sent negated, so 10 in column 14 goes out as -10.
                                ecr1.WriteCommand(&H31, Art_Name1 & vbLf & Art_Name2 & vbTab & TipiTvsh & NUmDec2(Cmimi, 2) & "*" & NUmDec2(Sasia, 3) & "," & NUmDec2(Vleresimi_Artikujve * -1, 2))
                            Else
                                ecr1.WriteCommand(&H31, Art_Name & vbTab & TipiTvsh & NUmDec2(Cmimi, 2) & "*" & NUmDec2(Sasia, 3) & "," & NUmDec2(Vleresimi_Artikujve * -1, 2))

                            End If

                        End If

                    Next
                    ecr1.WriteCommand(&H35, vbTab)
                    ecr1.WriteCommand(&H38, "")
                    ecr1.ClosePort()

                    ' The flag becomes True only after every command has been written and the port
                    ' closed.
                    a_U_Shtyp_Fiskalna = True
                Catch ex As Exception
                    a_U_Shtyp_Fiskalna = False
                    If ecr1 IsNot Nothing Then
                        Try
                            ecr1.ClosePort()
                        Catch
                        End Try
                    End If
                    ' Option Compare Text makes these comparisons case-insensitive, so "MK"
                    ' matches too. Any unrecognised language gets the same text as "mk".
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

                ' On success, Krijo_Nivelacija always runs first. When Par_PrejIspratnice is 1,
                ' Nacin_Print is set to "OK" instead of calling F5_Snimi. On failure, neither
                ' runs.
                If a_U_Shtyp_Fiskalna = True Then
                    If Par_PrejIspratnice = 1 Then

                        Krijo_Nivelacija()

                        Nacin_Print = "OK"

                    Else
                        Krijo_Nivelacija()

                        F5_Snimi()
                    End If
                End If

#End Region

            Case 2

#Region "DM"
                Dim Art_Name As String
                Dim Cmimi As Double
                Dim Sasia As Double
                Dim Vleresimi_Artikujve As Double
                Dim TipiTvsh As String
                Dim Art_Name1 As String
                Dim Art_Name2 As String
                Dim Vcvt2 As Integer
                Dim Vcvt1 As Double
                Dim strPrint As String
                Dim chPrint As Integer
                Dim i As Integer

                Try
                    strPrint = "!" & "01," + My.Settings.Fiskalna_Lozinka + ",1" & vbCrLf

                    ' The DM text numbers its lines with consecutive characters. The opening line
                    ' uses "!" (33), the first item Chr(34), the second Chr(35), and so on. The
                    ' counter advances only for items that are sent, so skipped rows leave no gap
                    ' in the sequence.
                    chPrint = AscW("!")

                    For i = 0 To DG.RowCount - 1

                        If IsDBNull(DG(1, i).Value) = True OrElse DG(1, i).Value = Nothing Then

                        Else
                            Art_Name = DG(2, i).Value
                            Cmimi = DG(4, i).Value
                            Sasia = DG(3, i).Value
                            Vcvt1 = DG(6, i).Value
                            Vcvt2 = DG(9, i).Value
                            Vleresimi_Artikujve = DG(14, i).Value

                            TipiTvsh = Fiskall_DAVID_M_KtheTVSH(Vcvt1, Vcvt2)

                            ' This model takes only the first 30 characters. The second part is
                            ' always empty, but the line feed is still written.
                            Art_Name = david_char_convert(Art_Name)
                            If Art_Name.Length >= 30 Then
                                Art_Name1 = Art_Name.Substring(0, 30)
                                Art_Name2 = ""

                                strPrint = strPrint & Chr(chPrint + 1) & "1" & Art_Name1 & vbLf & Art_Name2 & vbTab & TipiTvsh & NUmDec2(Cmimi, 2) & "*" & NUmDec2(Sasia, 3) & "," & NUmDec2(Vleresimi_Artikujve * -1, 2) & vbCrLf
                            Else
                                Art_Name1 = Art_Name
                                Art_Name2 = ""

                                strPrint = strPrint & Chr(chPrint + 1) & "1" & Art_Name1 & vbLf & Art_Name2 & vbTab & TipiTvsh & NUmDec2(Cmimi, 2) & "*" & NUmDec2(Sasia, 3) & "," & NUmDec2(Vleresimi_Artikujve * -1, 2) & vbCrLf
                            End If

                            chPrint = chPrint + 1
                        End If

                    Next
                    ' The two closing lines continue the same sequence. With two items the markers
                    ' run "!", Chr(34), Chr(35), then Chr(36) and Chr(37). From 92 items on, the
                    ' markers pass Chr(126) and are taken from the system ANSI code page.
                    strPrint = strPrint & Chr(chPrint + 1) & "5" & vbTab & vbCrLf
                    strPrint = strPrint & Chr(chPrint + 2) & "8"

                    ' The whole text is built before anything is handed over, so an exception
                    ' while building it sends nothing.
                    _FileIN_Fiskalna(strPrint)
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
                    If Par_PrejIspratnice = 1 Then

                        Krijo_Nivelacija()

                        Nacin_Print = "OK"

                    Else
                        Krijo_Nivelacija()

                        F5_Snimi()
                    End If
                End If

#End Region

            Case 4

#Region "StarFiskal"

                Dim Art_Name As String
                Dim Cmimi As Double
                Dim Sasia As Double
                Dim Vleresimi_Artikujve As Double
                Dim TipiTvsh As String
                Dim Art_Name1 As String
                Dim Art_Name2 As String
                Dim Vcvt2 As Integer
                Dim Vcvt1 As Double
                Dim ecr1 As Ecr
                Dim i As Integer

                Try
                    ecr1 = New Ecr("COM" & My.Settings.Fiskalna_ComPort, 9600)
                    ecr1.OpenPort()
                    ecr1.WriteCommand(&H30, "1," + My.Settings.Fiskalna_Lozinka + ",1")

                    For i = 0 To DG.RowCount - 1

                        If IsDBNull(DG(1, i).Value) = True OrElse DG(1, i).Value = Nothing Then

                        Else
                            Art_Name = DG(2, i).Value
                            Cmimi = DG(4, i).Value
                            Sasia = DG(3, i).Value
                            Vcvt1 = DG(6, i).Value
                            Vcvt2 = DG(9, i).Value
                            Vleresimi_Artikujve = DG(14, i).Value

                            ' Apart from this VAT lookup, this branch sends the same commands as
                            ' Case 1.
                            TipiTvsh = Fiskall_DAVID_KtheTVSH(Vcvt1, Vcvt2)

                            Art_Name = david_char_convert(Art_Name)
                            If Art_Name.Length >= 30 Then
                                Art_Name1 = Art_Name.Substring(0, 30)
                                Art_Name2 = Art_Name.Substring(30, Art_Name.Length - 30)

                                ecr1.WriteCommand(&H31, Art_Name1 & vbLf & Art_Name2 & vbTab & TipiTvsh & NUmDec2(Cmimi, 2) & "*" & NUmDec2(Sasia, 3) & "," & NUmDec2(Vleresimi_Artikujve * -1, 2))
                            Else
                                ecr1.WriteCommand(&H31, Art_Name & vbTab & TipiTvsh & NUmDec2(Cmimi, 2) & "*" & NUmDec2(Sasia, 3) & "," & NUmDec2(Vleresimi_Artikujve * -1, 2))

                            End If

                        End If

                    Next
                    ecr1.WriteCommand(&H35, vbTab)
                    ecr1.WriteCommand(&H38, "")
                    ecr1.ClosePort()

                    a_U_Shtyp_Fiskalna = True
                Catch ex As Exception
                    a_U_Shtyp_Fiskalna = False
                    Fiskalna_MbyllPortin(ecr1)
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
                    If Par_PrejIspratnice = 1 Then

                        Krijo_Nivelacija()

                        Nacin_Print = "OK"

                    Else
                        Krijo_Nivelacija()

                        F5_Snimi()
                    End If
                End If

#End Region

            Case 6

#Region "AC"

                Dim Art_Name As String
                Dim Cmimi As Double
                Dim Sasia As Double
                Dim Vleresimi_Artikujve As Double
                Dim TipiTvsh As String
                Dim Art_Name1 As String
                Dim Art_Name2 As String
                Dim Vcvt2 As Integer
                Dim Vcvt1 As Double
                Dim ecr1 As Ecr
                Dim i As Integer
                Dim Tipi As String
                Dim Rabati_Str As String

                Try
                    ecr1 = New Ecr("COM" & My.Settings.Fiskalna_ComPort, 9600)
                    ecr1.OpenPort()
                    ' The opening parameters here start with "01," where Cases 1 and 4 use "1,".
                    ecr1.WriteCommand(&H30, "01," + My.Settings.Fiskalna_Lozinka + ",1")

                    For i = 0 To DG.RowCount - 1

                        If IsDBNull(DG(1, i).Value) = True OrElse DG(1, i).Value = Nothing Then

                        Else
                            Art_Name = DG(2, i).Value
                            Cmimi = DG(4, i).Value
                            Sasia = DG(3, i).Value
                            Vcvt1 = DG(6, i).Value
                            Vcvt2 = DG(9, i).Value
                            Vleresimi_Artikujve = DG(14, i).Value

                            TipiTvsh = Fiskall_ACCENT_KtheTVSH(Vcvt1)

                            Art_Name = david_char_convert(Art_Name)

                            ' Tipi is "@" only when Vcvt2 is 1. Nothing concatenates as an empty
                            ' string, so otherwise the marker is simply absent.
                            If Vcvt2 = 1 Then
                                Tipi = "@"
                            Else
                                Tipi = Nothing
                            End If

                            ' A zero discount omits the whole ",amount" part instead of sending
                            ' ",0.00".
                            If Vleresimi_Artikujve <> 0 Then
                                Rabati_Str = "," & NUmDec2(Vleresimi_Artikujve * -1, 2)
                            Else
                                Rabati_Str = Nothing
                            End If

                            ' The name is split at 23 characters. Shorter names still get a line
                            ' feed before the tab, unlike Case 1.
                            If Art_Name.Length >= 23 Then
                                Art_Name1 = Art_Name.Substring(0, 23)
                                Art_Name2 = Art_Name.Substring(23, Art_Name.Length - 23)

                                ecr1.WriteCommand(&H31, Art_Name1 & vbLf & Art_Name2 & vbTab & Tipi & TipiTvsh & "+" & NUmDec2(Cmimi, 2) & "*" & NUmDec2(Sasia, 3) & Rabati_Str)
                            Else
                                ecr1.WriteCommand(&H31, Art_Name & vbLf _
                                                  & vbTab & Tipi & TipiTvsh & "+" & NUmDec2(Cmimi, 2) & "*" & NUmDec2(Sasia, 3) & Rabati_Str)

                            End If

                        End If

                    Next
                    ecr1.WriteCommand(&H35, vbTab)
                    ecr1.WriteCommand(&H38, "")
                    ecr1.WriteCommand(&H6A, "20") ' OTVARANJE LADICE
                    ecr1.ClosePort()
                    a_U_Shtyp_Fiskalna = True
                Catch ex As Exception
                    a_U_Shtyp_Fiskalna = False
                    Fiskalna_MbyllPortin(ecr1)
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
                    If Par_PrejIspratnice = 1 Then

                        Krijo_Nivelacija()

                        Nacin_Print = "OK"

                    Else
                        Krijo_Nivelacija()

                        F5_Snimi()
                    End If
                End If

#End Region

            Case 5

#Region "RAZVIGOREC"

                Dim comport As Integer
                Dim orr1 As DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec
                Dim Art_Name As String
                Dim Cmimi As Double
                Dim Sasia As Double
                Dim Vleresimi_Artikujve As Double
                Dim Vcvt2 As Integer
                Dim Vcvt1 As Double
                Dim lista As List(Of DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.Stavka)
                Dim c As Integer
                Dim Stavka_x As Stavka

                Try
                    ' The port number is passed as it stands, without the "COM" prefix the other
                    ' models build.
                    comport = My.Settings.Fiskalna_ComPort
                    orr1 = New DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec(comport)
                    lista = New List(Of DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.Stavka)
                    Stavka_x = New Stavka

                    For c = 0 To DG.RowCount - 1
                        If IsDBNull(DG(1, c).Value) = True OrElse DG(1, c).Value = Nothing Then
                        Else
                            Art_Name = DG(2, c).Value
                            Sasia = DG(3, c).Value
                            Cmimi = DG(4, c).Value
                            Vcvt1 = DG(6, c).Value
                            Vcvt2 = DG(9, c).Value
                            Vleresimi_Artikujve = DG(14, c).Value
                            ' This model takes at most 20 characters. Longer names are cut, not
                            ' wrapped.
                            If Art_Name.Length > 20 Then
                                Art_Name = Art_Name.Substring(0, 20)
                            End If

                            Stavka_x.Artikal = Art_Name
                            Stavka_x.Kolicina = NUmDec2(Sasia, 3)
                            ' The price is rounded to 3 decimals here, while the other models use
                            ' 2.
                            Stavka_x.Cena = NUmDec2(Cmimi, 3)

                            ' When Firma_EdbMK is 0, every item goes to group 1 whatever its rate.
                            Select Case My.Settings.Firma_EdbMK

                                Case 1
                                    ' Rates 18, 5, 10 and 0 map to groups 1, 2, 4 and 3. Any other
                                    ' rate leaves DDV unassigned by this row.
                                    Select Case Vcvt1
                                        Case 18 : Stavka_x.DDV = clsRazvigorec.VATgroup.Grupa1
                                        Case 5 : Stavka_x.DDV = clsRazvigorec.VATgroup.Grupa2
                                        Case 10 : Stavka_x.DDV = clsRazvigorec.VATgroup.Grupa4
                                        Case 0 : Stavka_x.DDV = clsRazvigorec.VATgroup.Grupa3
                                    End Select

                                Case 0
                                    Stavka_x.DDV = clsRazvigorec.VATgroup.Grupa1
                            End Select


                            ' Only the values 0 and 1 set the product flag. Any other value leaves
                            ' it unassigned by this row.
                            Select Case Vcvt2
                                Case 1 : Stavka_x.MakedonskiProizvod = clsRazvigorec.MacedonianProduct.Da
                                Case 0 : Stavka_x.MakedonskiProizvod = clsRazvigorec.MacedonianProduct.Ne
                            End Select
                            Stavka_x.MineralnoMaslo = clsRazvigorec.MineralOil.Ne


                            lista.Add(Stavka_x)


                        End If
                    Next
                    ' The whole receipt goes out in this one call and is always recorded as cash.
                    ' If it throws, the flag stays False and the sale is neither adjusted nor
                    ' saved here.
                    orr1.FiskalnaSmetka(lista.ToArray, DunaComputers.Fiscal.Razvigorec.DunaComputers.Fiscal.Razvigorec.clsRazvigorec.PaymentType.Cash, False, 0D)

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
                    If Par_PrejIspratnice = 1 Then

                        Krijo_Nivelacija()

                        Nacin_Print = "OK"

                    Else
                        Krijo_Nivelacija()

                        F5_Snimi()
                    End If
                End If

#End Region

            Case 3

#Region "PF-55"

                Dim Art_Name As String
                Dim Cmimi As Double
                Dim Sasia As Double
                Dim Vleresimi_Artikujve As Double
                Dim TipiTvsh As String
                Dim Art_Name1 As String
                Dim Art_Name2 As String
                Dim Vcvt2 As Integer
                Dim Vcvt1 As Double
                Dim ecr1 As Ecr
                Dim i As Integer
                Dim Tipi As String
                Dim Price As String
                Dim Tipi_Price As String

                Try
                    ecr1 = New Ecr("COM" & My.Settings.Fiskalna_ComPort, 9600)
                    ecr1.OpenPort()
                    Price = ""
                    ' PF-55 fields are tab-separated, and every field, including the last, is
                    ' followed by a tab. No password setting is used for this model.
                    ecr1.WriteCommand(&H30, "1" + vbTab + "1" + vbTab + vbTab + "0" + vbTab)

                    For i = 0 To DG.RowCount - 1

                        If IsDBNull(DG(1, i).Value) = True OrElse DG(1, i).Value = Nothing Then

                        Else
                            Art_Name = DG(2, i).Value 'ProductName
                            Sasia = DG(3, i).Value 'Quantity
                            Cmimi = DG(4, i).Value 'Price
                            Vcvt1 = DG(6, i).Value 'Vat
                            Vcvt2 = DG(9, i).Value 'Type
                            Vleresimi_Artikujve = DG(14, i).Value 'Rabat

                            TipiTvsh = Fiskall_ACCENT_PF55_KtheTVSH(Vcvt1)
                            Art_Name = david_char_convert(Art_Name)
                            If Vcvt2 = 1 Then
                                Tipi = "1"
                            Else
                                Tipi = "0"
                            End If
                            ' A discount is sent as type "2" with the negated amount. No discount
                            ' sends "0" for both the type and the amount.
                            If Vleresimi_Artikujve <> 0 Then
                                Price = NUmDec2(Vleresimi_Artikujve * -1, 2)
                                Tipi_Price = "2"
                            Else
                                Price = "0"
                                Tipi_Price = "0"
                            End If

                            ' Only the first 23 characters are sent. Both branches send the same
                            ' fields.
                            If Art_Name.Length >= 23 Then
                                Art_Name1 = Art_Name.Substring(0, 23)
                                Art_Name2 = Art_Name.Substring(23, Art_Name.Length - 23)

                                ecr1.WriteCommand(&H31, Art_Name1 & vbTab & TipiTvsh & vbTab & NUmDec2(Cmimi, 2) & vbTab & NUmDec2(Sasia, 3) & vbTab & Tipi & vbTab & Tipi_Price & vbTab & Price & vbTab)
                            Else
                                ecr1.WriteCommand(&H31, Art_Name & vbTab & TipiTvsh & vbTab & NUmDec2(Cmimi, 2) & vbTab & NUmDec2(Sasia, 3) & vbTab & Tipi & vbTab & Tipi_Price & vbTab & Price & vbTab)
                            End If

                        End If

                    Next
                    ecr1.WriteCommand(&H35, "0" + vbTab + vbTab)
                    ecr1.WriteCommand(&H38, "")
                    ecr1.ClosePort()
                    a_U_Shtyp_Fiskalna = True
                Catch ex As Exception
                    a_U_Shtyp_Fiskalna = False
                    Fiskalna_MbyllPortin(ecr1)
                    If _gjuha() = "mk" Then
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    ElseIf _gjuha() = "sq" Then
                        MsgBox("Ka Probleme me Aparatin Fiskal, JU lutemi Kontrolloeni", MsgBoxStyle.Critical, "KUJDES   !!!!")
                    ElseIf _gjuha() = "tr" Then
                        MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical, "Dikkat !!!")
                    Else
                        MsgBox("Има Проблеми со Фискалниот Принтер, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    End If
                    ' Leaves the Select right after the message. The block below would be skipped
                    ' anyway, because the flag is False at this point.
                    Exit Select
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

#End Region

            Case 7

#Region "FP-700/KS"

                Dim Cmimi As Double
                Dim Sasia As Double
                Dim Vleresimi_Artikujve As Double
                Dim TipiTvsh As String
                Dim Vcvt1 As Double
                Dim ecr1 As Ecr
                Dim i As Integer
                Dim Price As String
                Dim NameCode As String


                Try
                    ' The baud rate comes from My.Settings.Fiskalna_Speed here, while the other
                    ' models use a fixed 9600.
                    ecr1 = New Ecr("COM" & My.Settings.Fiskalna_ComPort, My.Settings.Fiskalna_Speed)
                    ecr1.OpenPort()
                    ecr1.WriteCommand(&H42, "1")

                    ' This model separates the opening parameters with ";" rather than ",".
                    ecr1.WriteCommand(&H30, "1;" & My.Settings.Fiskalna_Lozinka & ";1")

                    Price = ""

                    For i = 0 To DG.RowCount - 1

                        If IsDBNull(DG(1, i).Value) = True OrElse DG(1, i).Value = Nothing Then

                        Else
                            ' Each line carries the code, quantity, price and any discount. The name
                            ' is not read for this model.
                            NameCode = DG(12, i).Value
                            Sasia = DG(3, i).Value
                            Cmimi = DG(4, i).Value
                            Vcvt1 = DG(6, i).Value
                            Vleresimi_Artikujve = DG(14, i).Value

                            TipiTvsh = Fiskall_DATEKS_FP700_KS_KtheTVSH(Vcvt1)

                            If Vleresimi_Artikujve <> 0 Then
                                Price = ("," & NUmDec2(Vleresimi_Artikujve * -1, 2).ToString(System.Globalization.CultureInfo.InvariantCulture))
                            Else
                                Price = Nothing
                            End If

                            ' The item is identified by the code in column 12, left-padded with
                            ' zeros to 8 characters: "123" becomes "00000123". Longer codes are
                            ' sent whole. The F3/F2 formats in the invariant culture have no
                            ' group separators, so a price of 1234.5 becomes "1234.50" under
                            ' any culture.
                            ecr1.WriteCommand(&H3A, "D" & NameCode.PadLeft(8, "0"c) & "*" & NUmDec2(Sasia, 3).ToString("F3", System.Globalization.CultureInfo.InvariantCulture) & "#" & NUmDec2(Cmimi, 2).ToString("F2", System.Globalization.CultureInfo.InvariantCulture) & Price)

                        End If

                    Next
                    ecr1.WriteCommand(&H35, "")
                    ecr1.WriteCommand(&H38, "")
                    ecr1.ClosePort()
                    a_U_Shtyp_Fiskalna = True
                Catch ex As Exception

                    a_U_Shtyp_Fiskalna = False
                    Fiskalna_MbyllPortin(ecr1)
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
                    If Par_PrejIspratnice = 1 Then

                        Krijo_Nivelacija()

                        Nacin_Print = "OK"

                    Else
                        Krijo_Nivelacija()

                        F5_Snimi()
                    End If
                End If

#End Region

        End Select

    End Sub

#End Region

End Class
