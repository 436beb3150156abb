' Appends year-end profit-tax closing entries to the in-memory table _Fin_stavki, picking the set
' of entries by the flag Bilans_Dobivka_Zaguba ("D" or "Z") and the mode Bilans_DB (4, 1 or 2; 3
' or any other value posts nothing). Each row holds globDataDeri, an account, two empty strings, a
' description and two amounts at indexes 5 and 6, and each Rows.Add comes right after
' kontrolokonto_F for the same account. Amounts come from an existing 800000 or 801000 row, the
' tax helpers Danok_DBVP_F and Danok_DB_F, and the reserve figures MerVleren139_F and
' MerVleren810_F. Modes 1 and 2 also split the tax against reserves and store it in
' Bilans_Danok_Dobivka_aop_252.
Option Compare Text
Imports Jalvelix.Funkcionet_Perbashketa
Imports Infragistics.Win.UltraWinGrid
Imports Telerik.WinControls.UI
Imports System.Data.SqlClient
Imports System.Windows.Forms

Imports System.Management
Imports System.Security.Permissions
Imports Jalvelix.CryptoEngine
Imports Jalvelix.Calculate_Nulovi_Variables
Imports Jalvelix.Variables
Partial Public Class Fin_Bilans_form
    Inherits Form



    'VO SLUCAJ DOKOLKU IMA DANUCNO ODNOSNO BILANSNO ZAGUBA - PRESMETKA ZAKLUCNO
    '999999/921000 Dobivka/Zagubi каде што има состојби и на 921000 исто го анулираме
    Sub vendotatimet_F()

        Dim vkDanokVP As Double
        ' vkDanokDVP starts as the result of Danok_DB_F; profit mode 2 replaces it with the rumb
        ' result before using it.
        Dim vkDanokDVP As Double
        Dim I As Integer

        ' aop_303_vp and aop_333_vp are the two reserve figures; their sum, compared with the tax,
        ' decides how much of the tax reserve account 139100 absorbs.
        Dim aop_303_vp As Double
        Dim aop_333_vp As Double

        ' In the profit branch this holds the index-6 amount of the 800000 row, and it stays 0
        ' when no such row exists.
        Dim vkDanokVPzag As Double
        ' In the loss branch this holds the index-5 amount of the 801000 row, and it stays 0 when
        ' no such row exists.
        Dim vkDanokDVPzag As Double


        ' All four helpers run once here, before this method adds any row, whichever branch
        ' follows.
        aop_303_vp = MerVleren139_F()
        aop_333_vp = MerVleren810_F()
        vkDanokVP = Danok_DBVP_F()
        vkDanokDVP = Danok_DB_F()

        ' Under Option Compare Text this match ignores case, so "d" also selects the profit
        ' branch; a flag other than D or Z posts nothing at all.
        If Bilans_Dobivka_Zaguba = "D" Then
            ' Case 3 is empty, and values outside 1 to 4 match no case, so both leave the table
            ' unchanged.
            Select Case Bilans_DB
                Case 4
                    ' The loop has no Exit For, so the last 800000 row wins. Its upper bound is
                    ' fixed when the loop starts, so rows appended below are never scanned.
                    For I = 0 To _Fin_stavki.Rows.Count - 1
                        If _Fin_stavki.Rows(I)(1) = "800000" Then
                            vkDanokVPzag = _Fin_stavki.Rows(I)(6)
                        End If
                    Next

                    'pocetok  - izrabotka  kniz 1K, 2K,40K,98k
                    'od sintet 802000 na analitika 810000 
                    kontrolokonto_F("800000")
                    ' Mode 4 moves one amount from 800000 (index 5) through 820000 and 880000,
                    ' which each get it on both sides and so net to zero, into 951000 (index 6).
                    ' For example, 500 read from 800000 gives six rows of 500.
                    _Fin_stavki.Rows.Add(globDataDeri, "800000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА D 800", vkDanokVPzag, 0)
                    'Danok od dobivka 
                    kontrolokonto_F("820000")
                    _Fin_stavki.Rows.Add(globDataDeri, "820000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 820", 0, vkDanokVPzag)
                    kontrolokonto_F("820000")
                    _Fin_stavki.Rows.Add(globDataDeri, "820000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА D 800", vkDanokVPzag, 0)
                    kontrolokonto_F("880000")
                    _Fin_stavki.Rows.Add(globDataDeri, "880000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 880", 0, vkDanokVPzag)
                    kontrolokonto_F("880000")
                    _Fin_stavki.Rows.Add(globDataDeri, "880000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА D 880", vkDanokVPzag, 0)
                    kontrolokonto_F("951000")
                    _Fin_stavki.Rows.Add(globDataDeri, "951000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 951", 0, vkDanokVPzag)
                ' Mode 1 takes X from the 800000 row and K as the rumb result of Danok_DBVP_F. K
                ' goes to 810000 and the remainder X − K flows through 820000 and 880000 into
                ' 951000.
                Case 1
                    Dim vkDanokVPzagKoeficient As Double

                    For I = 0 To _Fin_stavki.Rows.Count - 1
                        If _Fin_stavki.Rows(I)(1) = "800000" Then

                            vkDanokVPzag = _Fin_stavki.Rows(I)(6)
                        End If
                    Next


                    'pocetok  - izrabotka  kniz 1K, 2K,40K,98k
                    'od sintet 802000 na analitika 810000 
                    vkDanokVPzagKoeficient = rumb(Danok_DBVP_F())

                    ' Example: with X = 1000 and K = 100, 800000 gets 1000 at index 5, 810000 gets
                    ' 100 at index 6, and 820000, 880000 and 951000 each carry 900.
                    kontrolokonto_F("800000")
                    _Fin_stavki.Rows.Add(globDataDeri, "800000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 800", vkDanokVPzag, 0)
                    kontrolokonto_F("810000")
                    _Fin_stavki.Rows.Add(globDataDeri, "810000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 810", 0, vkDanokVPzagKoeficient)
                    'Danok od dobivka baranje -za nadokanda od vp
                    kontrolokonto_F("820000")
                    _Fin_stavki.Rows.Add(globDataDeri, "820000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 820", 0, vkDanokVPzag - vkDanokVPzagKoeficient)
                    kontrolokonto_F("820000")
                    _Fin_stavki.Rows.Add(globDataDeri, "820000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 820", vkDanokVPzag - vkDanokVPzagKoeficient, 0)
                    kontrolokonto_F("880000")
                    _Fin_stavki.Rows.Add(globDataDeri, "880000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 880", 0, vkDanokVPzag - vkDanokVPzagKoeficient)
                    kontrolokonto_F("880000")
                    _Fin_stavki.Rows.Add(globDataDeri, "880000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 880", vkDanokVPzag - vkDanokVPzagKoeficient, 0)

                    kontrolokonto_F("951000")
                    _Fin_stavki.Rows.Add(globDataDeri, "951000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 951", 0, vkDanokVPzag - vkDanokVPzagKoeficient)


                    ' The rounded reserve total is compared with K to choose between covering the
                    ' tax in full from 139100 and using the reserves only as far as they go.
                    Dim koeficent303_333 As Double = rumb(aop_303_vp + aop_333_vp)
                    ' When both reserve figures are zero or below, the final else posts K only to
                    ' 233000 and 810000 and never touches 139100.
                    If aop_333_vp > 0 Or aop_303_vp > 0 Then
                        ' The comparison is strict. When the sum equals K the else branch runs,
                        ' and its 233000 index-5 amount, aop_303_vp + aop_333_vp, then equals K
                        ' anyway.
                        If koeficent303_333 > vkDanokVPzagKoeficient Then
                            'Pokriva so merki vo polno iznos

                            kontrolokonto_F("810000")
                            ' Full cover example: with K = 100, aop_333_vp = 50 and aop_303_vp =
                            ' 120 (sum 170 > 100), 810000 and 139100 both get 50, and 233000 gets
                            ' 100 on each side.
                            _Fin_stavki.Rows.Add(globDataDeri, "810000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 810", vkDanokVPzagKoeficient - aop_333_vp, 0)

                            kontrolokonto_F("139100")
                            _Fin_stavki.Rows.Add(globDataDeri, "139100", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 139", 0, vkDanokVPzagKoeficient - aop_333_vp)
                            kontrolokonto_F("233000")
                            _Fin_stavki.Rows.Add(globDataDeri, "233000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 233", 0, vkDanokVPzagKoeficient)
                            ' Bilans_Danok_Dobivka_aop_252 is not declared in this method. Every
                            ' reserve sub-branch of modes 1 and 2 sets it to the tax figure, while
                            ' mode 4 never writes it.
                            Bilans_Danok_Dobivka_aop_252 = vkDanokVPzagKoeficient

                            kontrolokonto_F("233000")
                            _Fin_stavki.Rows.Add(globDataDeri, "233000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 233", vkDanokVPzagKoeficient, 0)

                        Else
                            ' Partial cover example: with K = 100, aop_303_vp = 30 and aop_333_vp
                            ' = 50 (sum 80), 810000 gets 50 at index 5, 139100 gets 30 at index 6,
                            ' and 233000 gets 100 at index 6 and 80 at index 5.
                            kontrolokonto_F("810000")
                            _Fin_stavki.Rows.Add(globDataDeri, "810000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 810", vkDanokVPzagKoeficient - aop_333_vp, 0)

                            kontrolokonto_F("139100")
                            _Fin_stavki.Rows.Add(globDataDeri, "139100", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 139", 0, aop_303_vp)
                            kontrolokonto_F("233000")
                            _Fin_stavki.Rows.Add(globDataDeri, "233000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 233", 0, vkDanokVPzagKoeficient)
                            Bilans_Danok_Dobivka_aop_252 = vkDanokVPzagKoeficient

                            kontrolokonto_F("233000")
                            _Fin_stavki.Rows.Add(globDataDeri, "233000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 233", aop_333_vp + aop_303_vp, 0)
                        End If


                    Else

                        ' With no reserves, 233000 takes K at index 6 and 810000 takes K at index
                        ' 5, which offsets the index-6 entry of K made on 810000 earlier in this
                        ' case.
                        kontrolokonto_F("233000")
                        _Fin_stavki.Rows.Add(globDataDeri, "233000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 233", 0, vkDanokVPzagKoeficient)
                        Bilans_Danok_Dobivka_aop_252 = vkDanokVPzagKoeficient

                        kontrolokonto_F("810000")

                        _Fin_stavki.Rows.Add(globDataDeri, "810000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 810", vkDanokVPzagKoeficient, 0)

                    End If

                ' Mode 2 follows mode 1 but takes the tax from Danok_DB_F, and it also passes the
                ' 800000 amount through rumb before posting it.
                Case 2

                    For I = 0 To _Fin_stavki.Rows.Count - 1
                        If _Fin_stavki.Rows(I)(1) = "800000" Then

                            vkDanokVPzag = _Fin_stavki.Rows(I)(6)
                        End If
                    Next

                    Dim vkDanokDVPzagKoeficient As Double

                    'od sintet 802000 na analitika 810000 
                    vkDanokDVPzagKoeficient = rumb(Danok_DB_F())
                    kontrolokonto_F("800000")
                    _Fin_stavki.Rows.Add(globDataDeri, "800000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 800", rumb(vkDanokVPzag), 0)
                    kontrolokonto_F("810000")
                    _Fin_stavki.Rows.Add(globDataDeri, "810000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 810", 0, vkDanokDVPzagKoeficient)
                    ' This overwrite means every later use in this case, including the X −
                    ' vkDanokDVP transfers, works with the rounded tax rather than the value
                    ' fetched at the top of the method.
                    vkDanokDVP = vkDanokDVPzagKoeficient



                    'Сметка 820000 на 801000 за removal 801000 
                    kontrolokonto_F("820000")
                    ' Only this first 820000 amount goes through rumb. The other four transfers of
                    ' X − vkDanokDVP use the raw difference.
                    _Fin_stavki.Rows.Add(globDataDeri, "820000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 820", 0, rumb(vkDanokVPzag - vkDanokDVP))

                    kontrolokonto_F("820000")
                    _Fin_stavki.Rows.Add(globDataDeri, "820000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 820", vkDanokVPzag - vkDanokDVP, 0)
                    'я намаливаме сметка 880000 од 820000 
                    kontrolokonto_F("880000")
                    _Fin_stavki.Rows.Add(globDataDeri, "880000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 880", 0, vkDanokVPzag - vkDanokDVP)


                    kontrolokonto_F("880000")
                    _Fin_stavki.Rows.Add(globDataDeri, "880000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 880", vkDanokVPzag - vkDanokDVP, 0)
                    'prenos 880000 na 951000
                    kontrolokonto_F("951000")
                    _Fin_stavki.Rows.Add(globDataDeri, "951000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 951", 0, vkDanokVPzag - vkDanokDVP)


                    ' The reserve postings run only for a positive tax. A tax of zero or less
                    ' skips them and leaves Bilans_Danok_Dobivka_aop_252 as it was.
                    If vkDanokDVP > 0 Then
                        Dim koeficent302_328 As Double

                        koeficent302_328 = rumb(aop_303_vp + aop_333_vp)

                        If aop_333_vp > 0 Or aop_303_vp > 0 Then
                            If koeficent302_328 > vkDanokDVP Then

                                ' The sign check keeps the posted amount positive. When the tax is
                                ' below aop_333_vp, the difference is reversed, with 810000 at
                                ' index 6 and 139100 at index 5. For example, a tax of 40 with
                                ' aop_333_vp 60 and aop_303_vp 10 (sum 70) posts 20 to both
                                ' accounts and 40 to each side of 233000.
                                If vkDanokDVP - aop_333_vp < 0 Then
                                    kontrolokonto_F("810000")
                                    _Fin_stavki.Rows.Add(globDataDeri, "810000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 810", 0, rumb(aop_333_vp - vkDanokDVP))

                                    kontrolokonto_F("139100")
                                    _Fin_stavki.Rows.Add(globDataDeri, "139100", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 139", rumb(aop_333_vp - vkDanokDVP), 0)
                                Else
                                    ' Example: a tax of 100 with aop_333_vp 50 and aop_303_vp 80
                                    ' posts 50 at index 5 on 810000 and 50 at index 6 on 139100.
                                    kontrolokonto_F("810000")
                                    _Fin_stavki.Rows.Add(globDataDeri, "810000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 810", vkDanokDVP - aop_333_vp, 0)

                                    kontrolokonto_F("139100")
                                    _Fin_stavki.Rows.Add(globDataDeri, "139100", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 139", 0, vkDanokDVP - aop_333_vp)
                                End If
                                kontrolokonto_F("233000")
                                _Fin_stavki.Rows.Add(globDataDeri, "233000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 233", 0, vkDanokDVP)
                                Bilans_Danok_Dobivka_aop_252 = vkDanokDVP

                                kontrolokonto_F("233000")
                                _Fin_stavki.Rows.Add(globDataDeri, "233000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 233", vkDanokDVP, 0)

                            Else
                                ' Partial cover works as in mode 1: 810000 gets tax − aop_333_vp,
                                ' 139100 gets aop_303_vp, and 233000 gets the tax at index 6
                                ' against the reserve sum at index 5.
                                kontrolokonto_F("810000")
                                _Fin_stavki.Rows.Add(globDataDeri, "810000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 810", vkDanokDVP - aop_333_vp, 0)

                                kontrolokonto_F("139100")
                                _Fin_stavki.Rows.Add(globDataDeri, "139100", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 139", 0, aop_303_vp)
                                kontrolokonto_F("233000")
                                _Fin_stavki.Rows.Add(globDataDeri, "233000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 233", 0, vkDanokDVP)
                                Bilans_Danok_Dobivka_aop_252 = vkDanokDVP
                                kontrolokonto_F("233000")
                                _Fin_stavki.Rows.Add(globDataDeri, "233000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 233", aop_333_vp + aop_303_vp, 0)
                            End If
                        Else

                            ' With no positive reserve, the tax goes to 233000 at index 6 and to
                            ' 810000 at index 5.
                            kontrolokonto_F("233000")
                            _Fin_stavki.Rows.Add(globDataDeri, "233000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 233", 0, vkDanokDVP)
                            Bilans_Danok_Dobivka_aop_252 = vkDanokDVP

                            kontrolokonto_F("810000")

                            _Fin_stavki.Rows.Add(globDataDeri, "810000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 810", vkDanokDVP, 0)

                        End If
                    End If

                    'KRAJ  - SINTETICKA 810000 - PREMAT KON ANALITICKA



                Case 3

            End Select
        ElseIf Bilans_Dobivka_Zaguba = "Z" Then
            ' The loss modes read index 5 of the 801000 row rather than index 6. The last match
            ' wins, and the amount is 0 when there is no match.
            Select Case Bilans_DB
                Case 4
                    For I = 0 To _Fin_stavki.Rows.Count - 1
                        If _Fin_stavki.Rows(I)(1) = "801000" Then

                            vkDanokDVPzag = _Fin_stavki.Rows(I)(5)
                        End If
                    Next

                    ' Mode 4 moves Y from 801000 (index 6) into 961000 (index 5), with 821000
                    ' getting Y on both sides. For example, Y = 300 gives four rows of 300.
                    kontrolokonto_F("821000")
                    _Fin_stavki.Rows.Add(globDataDeri, "821000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 821", vkDanokDVPzag, 0)

                    kontrolokonto_F("801000")
                    _Fin_stavki.Rows.Add(globDataDeri, "801000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 801", 0, vkDanokDVPzag)

                    kontrolokonto_F("961000")
                    _Fin_stavki.Rows.Add(globDataDeri, "961000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 961", vkDanokDVPzag, 0)

                    kontrolokonto_F("821000")
                    _Fin_stavki.Rows.Add(globDataDeri, "821000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 821", 0, vkDanokDVPzag)

                ' Loss mode 1 posts Y to 801000 and K to 810000, both at index 6, and balances
                ' them with Y + K at index 5 on 821000. That 821000 total is then cleared into
                ' 961000.
                Case 1

                    Dim vkDanokVPzagKoeficient As Double

                    For I = 0 To _Fin_stavki.Rows.Count - 1
                        If _Fin_stavki.Rows(I)(1) = "801000" Then

                            vkDanokDVPzag = _Fin_stavki.Rows(I)(5)
                        End If
                    Next
                    ' Example: with Y = 300 and K = 100, 821000 gets 400 on each side and 961000
                    ' gets 400 at index 5.
                    vkDanokVPzagKoeficient = rumb(Danok_DBVP_F())
                    'pocetok  - izrabotka  kniz 1K, 2K,40K,98k
                    'od sintet 802000 na analitika 810000 


                    kontrolokonto_F("801000")
                    _Fin_stavki.Rows.Add(globDataDeri, "801000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 801", 0, vkDanokDVPzag)

                    kontrolokonto_F("810000")
                    _Fin_stavki.Rows.Add(globDataDeri, "810000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 810", 0, vkDanokVPzagKoeficient)

                    kontrolokonto_F("821000")
                    _Fin_stavki.Rows.Add(globDataDeri, "821000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 821", vkDanokDVPzag + vkDanokVPzagKoeficient, 0)

                    'odobruvanje na 821000
                    kontrolokonto_F("821000")
                    _Fin_stavki.Rows.Add(globDataDeri, "821000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 821", 0, vkDanokDVPzag + vkDanokVPzagKoeficient)
                    kontrolokonto_F("961000")
                    _Fin_stavki.Rows.Add(globDataDeri, "961000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 961", vkDanokDVPzag + vkDanokVPzagKoeficient, 0)

                    'Momentalen iznos na 139000 / 137000 Merki i rezervi -С
                    Dim koeficent303_333 As Double = rumb(aop_303_vp + aop_333_vp)

                    ' From here the reserve split is the same as profit mode 1. It uses K from
                    ' Danok_DBVP_F, and the rounded reserve total is compared strictly with K.
                    If aop_333_vp > 0 Or aop_303_vp > 0 Then

                        If koeficent303_333 > vkDanokVPzagKoeficient Then
                            'Pokriva so merki vo polno iznos
                            kontrolokonto_F("810000")
                            _Fin_stavki.Rows.Add(globDataDeri, "810000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 810", vkDanokVPzagKoeficient - aop_333_vp, 0)

                            kontrolokonto_F("139100")
                            _Fin_stavki.Rows.Add(globDataDeri, "139100", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 139", 0, vkDanokVPzagKoeficient - aop_333_vp)

                            kontrolokonto_F("233000")
                            _Fin_stavki.Rows.Add(globDataDeri, "233000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 233", 0, vkDanokVPzagKoeficient)

                            Bilans_Danok_Dobivka_aop_252 = vkDanokVPzagKoeficient

                            kontrolokonto_F("233000")
                            _Fin_stavki.Rows.Add(globDataDeri, "233000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 233", vkDanokVPzagKoeficient, 0)

                        Else

                            kontrolokonto_F("810000")
                            _Fin_stavki.Rows.Add(globDataDeri, "810000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 810", vkDanokVPzagKoeficient - aop_333_vp, 0)

                            kontrolokonto_F("139100")
                            _Fin_stavki.Rows.Add(globDataDeri, "139100", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 139", 0, aop_303_vp)
                            kontrolokonto_F("233000")
                            _Fin_stavki.Rows.Add(globDataDeri, "233000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 233", 0, vkDanokVPzagKoeficient)
                            Bilans_Danok_Dobivka_aop_252 = vkDanokVPzagKoeficient

                            kontrolokonto_F("233000")
                            _Fin_stavki.Rows.Add(globDataDeri, "233000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 233", aop_333_vp + aop_303_vp, 0)
                        End If
                    Else

                        kontrolokonto_F("233000")
                        _Fin_stavki.Rows.Add(globDataDeri, "233000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 233", 0, vkDanokVPzagKoeficient)
                        Bilans_Danok_Dobivka_aop_252 = vkDanokVPzagKoeficient

                        kontrolokonto_F("810000")

                        _Fin_stavki.Rows.Add(globDataDeri, "810000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 810", vkDanokVPzagKoeficient, 0)

                    End If


                ' Loss mode 2 is loss mode 1 with the tax taken from Danok_DB_F. The reserve split
                ' only runs for a positive tax.
                Case 2

                    For I = 0 To _Fin_stavki.Rows.Count - 1
                        If _Fin_stavki.Rows(I)(1) = "801000" Then
                            vkDanokDVPzag = _Fin_stavki.Rows(I)(5)
                        End If
                    Next

                    Dim vkDanokDVPzagKoeficient As Double
                    'od sintet 802000 na analitika 810000 
                    vkDanokDVPzagKoeficient = rumb(Danok_DB_F())
                    kontrolokonto_F("801000")
                    _Fin_stavki.Rows.Add(globDataDeri, "801000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 801", 0, vkDanokDVPzag)

                    kontrolokonto_F("810000")
                    _Fin_stavki.Rows.Add(globDataDeri, "810000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 810", 0, vkDanokDVPzagKoeficient)
                    ' vkDanokDVP is assigned the rounded tax here, but the rest of this case reads
                    ' vkDanokDVPzagKoeficient directly.
                    vkDanokDVP = vkDanokDVPzagKoeficient

                    'Сметка 820000 на 801000 за removal 801000 
                    kontrolokonto_F("821000")
                    ' Y + tax is posted at index 5 and then at index 6 on 821000, so that account
                    ' nets to zero, while 961000 keeps the total at index 5.
                    _Fin_stavki.Rows.Add(globDataDeri, "821000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 821", vkDanokDVPzag + vkDanokDVPzagKoeficient, 0)

                    kontrolokonto_F("821000")
                    _Fin_stavki.Rows.Add(globDataDeri, "821000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 821", 0, vkDanokDVPzag + vkDanokDVPzagKoeficient)

                    kontrolokonto_F("961000")
                    _Fin_stavki.Rows.Add(globDataDeri, "961000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 961", vkDanokDVPzag + vkDanokDVPzagKoeficient, 0)

                    'Momentalen iznos na 139000 / 137000 Merki i rezervi -Z

                    If vkDanokDVPzagKoeficient > 0 Then

                        Dim partUp_303_333 As Double

                        ' This total is not passed through rumb, so the comparison below uses the
                        ' raw sum of the two reserves.
                        partUp_303_333 = aop_303_vp + aop_333_vp

                        If aop_333_vp > 0 Or aop_303_vp > 0 Then
                            If partUp_303_333 > vkDanokDVPzagKoeficient Then


                                ' Math.Abs keeps both amounts positive when the tax is below
                                ' aop_333_vp. For example, a tax of 40 with aop_333_vp 60 posts 20
                                ' at index 6 on 810000 and 20 at index 5 on 139100.
                                If vkDanokDVPzagKoeficient - aop_333_vp < 0 Then
                                    kontrolokonto_F("810000")
                                    _Fin_stavki.Rows.Add(globDataDeri, "810000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 810", 0, Math.Abs(vkDanokDVPzagKoeficient - aop_333_vp))

                                    kontrolokonto_F("139100")
                                    _Fin_stavki.Rows.Add(globDataDeri, "139100", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 139", Math.Abs(vkDanokDVPzagKoeficient - aop_333_vp), 0)


                                Else
                                    ' When the tax is at least aop_333_vp, the difference goes to
                                    ' index 5 on 810000 and index 6 on 139100. For example, a tax
                                    ' of 100 with aop_333_vp 50 posts 50 to each.
                                    kontrolokonto_F("810000")
                                    _Fin_stavki.Rows.Add(globDataDeri, "810000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 810", vkDanokDVPzagKoeficient - aop_333_vp, 0)

                                    kontrolokonto_F("139100")
                                    _Fin_stavki.Rows.Add(globDataDeri, "139100", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 138", 0, vkDanokDVPzagKoeficient - aop_333_vp)
                                End If

                                kontrolokonto_F("233000")
                                _Fin_stavki.Rows.Add(globDataDeri, "233000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 233", 0, vkDanokDVPzagKoeficient)
                                Bilans_Danok_Dobivka_aop_252 = vkDanokDVPzagKoeficient

                                kontrolokonto_F("233000")
                                _Fin_stavki.Rows.Add(globDataDeri, "233000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 233", vkDanokDVPzagKoeficient, 0)

                            Else
                                ' For partial cover, 139100 absorbs only aop_303_vp, and 233000 is
                                ' left with the tax at index 6 against the reserve sum at index 5.
                                kontrolokonto_F("810000")
                                _Fin_stavki.Rows.Add(globDataDeri, "810000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 810", vkDanokDVPzagKoeficient - aop_333_vp, 0)

                                kontrolokonto_F("139100")
                                _Fin_stavki.Rows.Add(globDataDeri, "139100", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 139", 0, aop_303_vp)

                                kontrolokonto_F("233000")
                                _Fin_stavki.Rows.Add(globDataDeri, "233000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 233", 0, vkDanokDVPzagKoeficient)
                                Bilans_Danok_Dobivka_aop_252 = vkDanokDVPzagKoeficient

                                kontrolokonto_F("233000")
                                _Fin_stavki.Rows.Add(globDataDeri, "233000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 233", aop_333_vp + aop_303_vp, 0)

                            End If
                        Else
                            ' With both reserves zero or below, 233000 and 810000 each take the
                            ' full tax, on index 6 and index 5 respectively.
                            kontrolokonto_F("233000")
                            _Fin_stavki.Rows.Add(globDataDeri, "233000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА p 233", 0, vkDanokDVPzagKoeficient)
                            Bilans_Danok_Dobivka_aop_252 = vkDanokDVPzagKoeficient


                            kontrolokonto_F("810000")
                            _Fin_stavki.Rows.Add(globDataDeri, "810000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА d 810", vkDanokDVPzagKoeficient, 0)
                        End If
                    End If


            End Select

        End If

    End Sub

End Class
