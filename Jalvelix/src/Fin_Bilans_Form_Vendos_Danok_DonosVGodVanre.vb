Option Compare Text
Imports Telerik.WinControls.UI
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.UltraChart.Resources.Appearance
Imports BarcodeLib
Imports System.Management
Imports System.IO.Ports
Partial Public Class Fin_Bilans_form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closes the period into the ledger. Profit or loss comes from Bilans_shuma7 minus
    ''' Bilans_shuma4. The closing rows added to _Fin_stavki depend on how the tax v compares with
    ''' the advance Avansnidanok and the carried amount dannokolegvanre. The journal and closing
    ''' list are then rebuilt. When v is not positive, no rows are added here and
    ''' mbaro_me_kontot_ORG is called instead.
    ''' </summary>
    Sub vendotatimet_ORG()

        Dim s As Double, d As Double, v As Double
        ' The carried amount and the advance are read once at entry and shared by both branches.
        ' Their values do not change during posting.
        Dim dannokolegvanre As Double = MerVleren170_ORG()
        Dim Avansnidanok As Double = MerVleren810_ORG()
        Dim db_dan1 As Double = Danok_DB_ORG()

        Dim Proverka, Proverka2 As Double

        Dim brdok As String = ""
        ' s decides the branch and d carries the same difference into the postings.
        s = Bilans_shuma7 - Bilans_shuma4

        ' A zero difference is not greater than zero, so a break-even period takes the loss branch
        ' "Z" with Proverka2 equal to 0.
        If s > 0 Then
            ' Bilans_Dobivka_Zaguba is a field of the form, so the chosen branch remains visible
            ' after this method returns.
            Bilans_Dobivka_Zaguba = "D"
        Else
            Bilans_Dobivka_Zaguba = "Z"
        End If


        d = Bilans_shuma7 - Bilans_shuma4
        Select Case Bilans_Dobivka_Zaguba
            Case "D"
                ' v is the profit tax. A value of zero or less skips all rows in this branch.
                v = Danok_DB_ORG()
                If v > 0 Then 'Vo slucaj da dobivkata ima dan od dobivka
                    Proverka = dannokolegvanre + Avansnidanok

                    ' With Or, a single positive amount is enough to take this path. Only when
                    ' both are zero or less does the whole tax go to 240010 below.
                    If Avansnidanok > 0 Or dannokolegvanre > 0 Then


                        ' Proverka greater than v means the advance and carried amount together
                        ' cover more than the tax. Otherwise the 240010 rows in the Else part hold
                        ' the remainder.
                        If Proverka > v Then

                            ' The advance alone exceeds the tax, so v - Avansnidanok is negative
                            ' and Math.Abs turns it into a positive amount. With v 100 and
                            ' Avansnidanok 150, 50 is credited to 810000 and debited to 170010.
                            If v - Avansnidanok < 0 Then

                                ''''Priznavanje na povrat od Dobivka vo rokovi

                                'Iznos od Avansni isplateni danoci      (310 ima  orig.  / 810 ima zadolzba)
                                kontrolokonto_ORG("810000")
                                _Fin_stavki.Rows.Add(globDataDeri, "810000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА 810", 0, Math.Abs(v - Avansnidanok))

                                kontrolokonto_ORG("170010")
                                _Fin_stavki.Rows.Add(globDataDeri, "170010", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА 170", Math.Abs(v - Avansnidanok), 0) 'Zadolzi 170010 so dobivka od danok od Dobivka

                                ' d is the profit and is always positive in this branch. With
                                ' Bilans_shuma7 5000 and Bilans_shuma4 4000 it is 1000.
                                _Fin_stavki.Rows.Add(globDataDeri, "790000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА 790", d, 0) 'Zadolzi ja 3041 smetka so dobivka od danok od Dobivka

                                kontrolokonto_ORG("800000")
                                ' 800000 is credited d here and debited the same d in the next
                                ' row, so its net change is zero while both movements are
                                ' recorded. 809000, 815000, 826000 and 890000 follow the same
                                ' paired pattern.
                                _Fin_stavki.Rows.Add(globDataDeri, "800000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА 800", 0, d) 'Odobri ja 3042 so dobivka od danok od Dobivka

                                kontrolokonto_ORG("800000")
                                _Fin_stavki.Rows.Add(globDataDeri, "800000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА 170", d, 0) 'Odobri ja 3042 so dobivka od danok od Dobivka

                                kontrolokonto_ORG("809000")
                                _Fin_stavki.Rows.Add(globDataDeri, "809000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, d) 'Odobri ja 3041 so Avansen danok od Dobivka
                                kontrolokonto_ORG("809000")
                                _Fin_stavki.Rows.Add(globDataDeri, "809000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА 170", d, 0) 'Odobri ja 3041 so Avansen danok od Dobivka

                                kontrolokonto_ORG("810000")
                                _Fin_stavki.Rows.Add(globDataDeri, "810000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА 170", 0, v) 'Odobri ja 310000 Izminat danok

                                kontrolokonto_ORG("815000")
                                ' d - v is the profit left after tax. With d 1000 and v 100, 900
                                ' passes through 815000 and 826000 and ends as a credit on 296000.
                                _Fin_stavki.Rows.Add(globDataDeri, "815000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА 815", 0, d - v) ' Zadolzi 815000 so Iskorisceniot danok od dobivka

                                kontrolokonto_ORG("815000")
                                _Fin_stavki.Rows.Add(globDataDeri, "815000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", d - v, 0) ' Zadolzi 815000 so Iskorisceniot danok od dobivka

                                kontrolokonto_ORG("826000")
                                _Fin_stavki.Rows.Add(globDataDeri, "826000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, d - v) ' Odobri 826000 so danok od distribucija na dobivka
                                kontrolokonto_ORG("826000")
                                _Fin_stavki.Rows.Add(globDataDeri, "826000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", d - v, 0) ' Odobri 826000 so danok od distribucija na dobivka

                                kontrolokonto_ORG("296000")
                                ' 296000 gets only the credit side of d - v, so the amount stays
                                ' on this account after closing.
                                _Fin_stavki.Rows.Add(globDataDeri, "296000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, d - v) '296000

                                ' The order matters. Old journal entries are removed before
                                ' INCIZO_nalog writes the new set, and the closing list is built
                                ' last so it reflects every row added above. Every posting path
                                ' ends with these three calls.
                                Delete_NalogKnizh()
                                INCIZO_nalog()
                                MOD_Krijo_zaklucen_List.FIN_krijo_zaklucen_list()

                            Else


                                ' The advance is no more than the tax, but advance plus carried
                                ' amount is more than it. With v 100, Avansnidanok 80 and
                                ' dannokolegvanre 40, Proverka is 120 and 20 is debited to 810000
                                ' and credited to 170010.
                                kontrolokonto_ORG("810000")
                                _Fin_stavki.Rows.Add(globDataDeri, "810000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", v - Avansnidanok, 0)

                                kontrolokonto_ORG("170010")
                                _Fin_stavki.Rows.Add(globDataDeri, "170010", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, v - Avansnidanok) 'Zadolzi 170010 so dobivka od danok od Dobivka

                                _Fin_stavki.Rows.Add(globDataDeri, "790000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", d, 0) 'Zadolzi ja 3041 smetka so dobivka od danok od Dobivka

                                kontrolokonto_ORG("800000")
                                _Fin_stavki.Rows.Add(globDataDeri, "800000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, d) 'Odobri ja 3042 so dobivka od danok od Dobivka

                                kontrolokonto_ORG("800000")
                                _Fin_stavki.Rows.Add(globDataDeri, "800000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", d, 0) 'Odobri ja 3042 so dobivka od danok od Dobivka

                                kontrolokonto_ORG("809000")
                                _Fin_stavki.Rows.Add(globDataDeri, "809000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, d) 'Odobri ja 3041 so Avansen danok od Dobivka
                                kontrolokonto_ORG("809000")
                                _Fin_stavki.Rows.Add(globDataDeri, "809000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", d, 0) 'Odobri ja 3041 so Avansen danok od Dobivka

                                kontrolokonto_ORG("810000")
                                _Fin_stavki.Rows.Add(globDataDeri, "810000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, v) 'Odobri ja 310000 Izminat danok


                                kontrolokonto_ORG("815000")
                                _Fin_stavki.Rows.Add(globDataDeri, "815000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, d - v) ' Zadolzi 815000 so Iskorisceniot danok od dobivka

                                kontrolokonto_ORG("815000")
                                _Fin_stavki.Rows.Add(globDataDeri, "815000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", d - v, 0) ' Zadolzi 815000 so Iskorisceniot danok od dobivka

                                kontrolokonto_ORG("826000")
                                _Fin_stavki.Rows.Add(globDataDeri, "826000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, d - v) ' Odobri 826000 so danok od distribucija na dobivka
                                kontrolokonto_ORG("826000")
                                _Fin_stavki.Rows.Add(globDataDeri, "826000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", d - v, 0) ' Odobri 826000 so danok od distribucija na dobivka

                                kontrolokonto_ORG("296000")
                                _Fin_stavki.Rows.Add(globDataDeri, "296000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, d - v) '296000

                                Delete_NalogKnizh()
                                INCIZO_nalog()
                                MOD_Krijo_zaklucen_List.FIN_krijo_zaklucen_list()

                            End If

                        Else


                            ' Advance plus carried amount is no more than the tax. 240010 is
                            ' credited v and debited Avansnidanok + dannokolegvanre, so the unpaid
                            ' part stays on it. With v 100, advance 30 and carried 20, a net
                            ' credit of 50 remains.
                            kontrolokonto_ORG("810000")
                            _Fin_stavki.Rows.Add(globDataDeri, "810000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", v - Avansnidanok, 0)

                            kontrolokonto_ORG("170010")
                            _Fin_stavki.Rows.Add(globDataDeri, "170010", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, dannokolegvanre) 'Zadolzi 170010 so dobivka od danok od Dobivka

                            kontrolokonto_ORG("240010")
                            _Fin_stavki.Rows.Add(globDataDeri, "240010", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, v) '240010 Odobri go Izminat danok

                            kontrolokonto_ORG("240010")
                            _Fin_stavki.Rows.Add(globDataDeri, "240010", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", Avansnidanok + dannokolegvanre, 0) 'Zadolzi go Pridones za izminata 1

                            _Fin_stavki.Rows.Add(globDataDeri, "790000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", d, 0) 'Zadolzi ja 3041 smetka so dobivka od danok od Dobivka

                            kontrolokonto_ORG("800000") '340000 Odobri vo prihodithe
                            _Fin_stavki.Rows.Add(globDataDeri, "800000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, d) 'Odobri ja 3042 so dobivka od danok od Dobivka

                            kontrolokonto_ORG("800000")
                            _Fin_stavki.Rows.Add(globDataDeri, "800000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", d, 0) 'Odobri ja 3042 so dobivka od danok od Dobivka

                            kontrolokonto_ORG("809000")
                            _Fin_stavki.Rows.Add(globDataDeri, "809000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, d) 'Odobri ja 3041 so Avansen danok od Dobivka
                            kontrolokonto_ORG("809000")
                            _Fin_stavki.Rows.Add(globDataDeri, "809000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", d, 0) 'Odobri ja 3041 so Avansen danok od Dobivka

                            kontrolokonto_ORG("810000")
                            _Fin_stavki.Rows.Add(globDataDeri, "810000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, v) 'Odobri ja 310000 Izminat danok


                            kontrolokonto_ORG("815000")
                            _Fin_stavki.Rows.Add(globDataDeri, "815000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, d - v) ' Zadolzi 815000 so Iskorisceniot danok od dobivka

                            kontrolokonto_ORG("815000")
                            _Fin_stavki.Rows.Add(globDataDeri, "815000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", d - v, 0) ' Zadolzi 815000 so Iskorisceniot danok od dobivka

                            kontrolokonto_ORG("826000")
                            _Fin_stavki.Rows.Add(globDataDeri, "826000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, d - v) ' Odobri 826000 so danok od distribucija na dobivka
                            kontrolokonto_ORG("826000")
                            _Fin_stavki.Rows.Add(globDataDeri, "826000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", d - v, 0) ' Odobri 826000 so danok od distribucija na dobivka

                            kontrolokonto_ORG("296000")
                            _Fin_stavki.Rows.Add(globDataDeri, "296000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, d - v) '296000

                            Delete_NalogKnizh()
                            INCIZO_nalog()
                            MOD_Krijo_zaklucen_List.FIN_krijo_zaklucen_list()

                        End If
                    Else


                        ' No advance and no carried amount, so the whole tax v is credited to
                        ' 240010 and the matching v is debited to 810000.
                        kontrolokonto_ORG("240010")
                        _Fin_stavki.Rows.Add(globDataDeri, "240010", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, v) 'Odobri go Izminat danok

                        kontrolokonto_ORG("810000")
                        _Fin_stavki.Rows.Add(globDataDeri, "810000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", v, 0)

                        'Zadolzi go Pridones za izminata

                        kontrolokonto_ORG("790000")
                        _Fin_stavki.Rows.Add(globDataDeri, "790000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", d, 0) 'Zadolzi ja 3041 smetka so dobivka od danok od Dobivka

                        kontrolokonto_ORG("800000") '340000 Odobri vo prihodithe
                        _Fin_stavki.Rows.Add(globDataDeri, "800000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, d) 'Odobri ja 3042 so dobivka od danok od Dobivka

                        kontrolokonto_ORG("800000")
                        _Fin_stavki.Rows.Add(globDataDeri, "800000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", d, 0) 'Odobri ja 3042 so dobivka od danok od Dobivka

                        kontrolokonto_ORG("809000")
                        _Fin_stavki.Rows.Add(globDataDeri, "809000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, d) 'Odobri ja 3041 so Avansen danok od Dobivka

                        kontrolokonto_ORG("809000")
                        _Fin_stavki.Rows.Add(globDataDeri, "809000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", d, 0) 'Odobri ja 3041 so Avansen danok od Dobivka

                        kontrolokonto_ORG("810000")
                        _Fin_stavki.Rows.Add(globDataDeri, "810000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, v) 'Odobri ja 310000 Izminat danok

                        kontrolokonto_ORG("815000")
                        _Fin_stavki.Rows.Add(globDataDeri, "815000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, d - v) ' Zadolzi 815000 so Iskorisceniot danok od dobivka

                        kontrolokonto_ORG("815000")
                        _Fin_stavki.Rows.Add(globDataDeri, "815000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", d - v, 0) ' Zadolzi 815000 so Iskorisceniot danok od dobivka

                        kontrolokonto_ORG("826000")
                        _Fin_stavki.Rows.Add(globDataDeri, "826000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, d - v) ' Odobri 826000 so danok od distribucija na dobivka

                        kontrolokonto_ORG("826000")
                        _Fin_stavki.Rows.Add(globDataDeri, "826000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", d - v) ' Odobri 826000 so danok od distribucija na dobivka

                        kontrolokonto_ORG("296000")
                        _Fin_stavki.Rows.Add(globDataDeri, "296000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, d - v) '296000

                        Delete_NalogKnizh()
                        INCIZO_nalog()
                        MOD_Krijo_zaklucen_List.FIN_krijo_zaklucen_list()


                    End If

                Else
                    mbaro_me_kontot_ORG()
                End If

            Case "Z"
                ' This is the size of the loss. It is never negative here, because the "Z" branch
                ' is taken only when Bilans_shuma7 minus Bilans_shuma4 is not positive.
                Proverka2 = Bilans_shuma4 - Bilans_shuma7
                ' The tax is read again for the loss case. The same v > 0 test as for profit
                ' decides whether any rows are added.
                v = Danok_DB_ORG()
                If v > 0 Then 'Vo slucaj da dobivkata ima dan od dobivka
                    Proverka = dannokolegvanre + Avansnidanok

                    If Avansnidanok > 0 Or dannokolegvanre > 0 Then


                        ' The same three-way split by advance, carried amount and tax as in the
                        ' profit branch. Only the closing accounts after 810000, 170010 and 240010
                        ' differ.
                        If Proverka > v Then

                            ' The advance alone exceeds the tax. The excess is credited to 810000
                            ' and debited to 170010. With v 100 and Avansnidanok 150 that is 50
                            ' each.
                            If v - Avansnidanok < 0 Then
                                ''''Priznavanje na povrat od Dobivka vo rokovi

                                'Iznos od Avansni isplateni danoci      (310 ima  orig.  / 810 ima zadolzba)
                                kontrolokonto_ORG("810000")
                                ' Mirrors the profit case. With Avansnidanok 150 and v 100, 50 is
                                ' credited to 810000 and debited to 170010.
                                _Fin_stavki.Rows.Add(globDataDeri, "810000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА z1", 0, Avansnidanok - v)

                                kontrolokonto_ORG("170010")
                                _Fin_stavki.Rows.Add(globDataDeri, "170010", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА z2", Avansnidanok - v, 0) 'Zadolzi 170010 so dobivka od danok od Dobivka

                                kontrolokonto_ORG("810000")
                                ' Avansnidanok - (Avansnidanok - v) equals v, so with the first
                                ' 810000 row the whole advance is credited to 810000. With
                                ' Avansnidanok 150 and v 100 the two credits are 50 and 100, 150
                                ' in all.
                                _Fin_stavki.Rows.Add(globDataDeri, "810000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА z3", 0, Avansnidanok - (Avansnidanok - v)) 'Zadolzi ja 3041 smetka so dobivka od danok od Dobivka

                                kontrolokonto_ORG("790000")
                                ' The loss is credited to 790000, the opposite side from the
                                ' profit branch, where 790000 is debited d.
                                _Fin_stavki.Rows.Add(globDataDeri, "790000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА z4", 0, Proverka2) 'Odobri ja 3042 so dobivka od danok od Dobivka

                                kontrolokonto_ORG("890000")
                                ' Loss plus tax. With Proverka2 1000 and v 100, 890000 is debited
                                ' and credited 1100 and 092000 is debited 1100.
                                _Fin_stavki.Rows.Add(globDataDeri, "890000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА z5 ", Proverka2 + v, 0) 'Odobri ja 3042 so dobivka od danok od Dobivka

                                kontrolokonto_ORG("890000")
                                _Fin_stavki.Rows.Add(globDataDeri, "890000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА z6", 0, Proverka2 + v) 'Odobri ja 3041 so Avansen danok od Dobivka

                                kontrolokonto_ORG("092000")
                                _Fin_stavki.Rows.Add(globDataDeri, "092000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА z7", Proverka2 + v, 0) 'Odobri ja 3041 so Avansen danok od Dobivka

                                Delete_NalogKnizh()
                                INCIZO_nalog()
                                MOD_Krijo_zaklucen_List.FIN_krijo_zaklucen_list()

                            Else

                                kontrolokonto_ORG("810000")
                                ' The "z" suffixes in the descriptions number the loss-branch
                                ' rows, so each posting step can be told apart in the journal.
                                _Fin_stavki.Rows.Add(globDataDeri, "810000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊАz8", v - Avansnidanok, 0)

                                kontrolokonto_ORG("170010")
                                _Fin_stavki.Rows.Add(globDataDeri, "170010", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊАz9", 0, v - Avansnidanok) 'Zadolzi 170010 so dobivka od danok od Dobivka


                                _Fin_stavki.Rows.Add(globDataDeri, "810000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊАz10", 0, v) 'Odobri ja 310000 Izminat danok


                                kontrolokonto_ORG("790000")
                                _Fin_stavki.Rows.Add(globDataDeri, "790000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА z11", 0, Proverka2) 'Odobri ja 3042 so dobivka od danok od Dobivka

                                kontrolokonto_ORG("890000")
                                _Fin_stavki.Rows.Add(globDataDeri, "890000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА z12", Proverka2 + v, 0) ' Zadolzi 815000 so Iskorisceniot danok od dobivka

                                kontrolokonto_ORG("890000")
                                _Fin_stavki.Rows.Add(globDataDeri, "890000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА z13", 0, Proverka2 + v) ' Zadolzi 815000 so Iskorisceniot danok od dobivka

                                kontrolokonto_ORG("092000")
                                _Fin_stavki.Rows.Add(globDataDeri, "092000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА z14", Proverka2 + v, 0)
                                Delete_NalogKnizh()
                                INCIZO_nalog()
                                MOD_Krijo_zaklucen_List.FIN_krijo_zaklucen_list()
                            End If
                        Else

                            'Iznos od Avansni isplateni danoci      (310 ima  orig.  / 810 ima zadolzba)
                            kontrolokonto_ORG("810000")
                            ' When advance plus carried amount is no more than the tax, 810000 is
                            ' debited v - Avansnidanok and then credited v. 240010 keeps v minus
                            ' both amounts, as in the profit branch.
                            _Fin_stavki.Rows.Add(globDataDeri, "810000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА z15", v - Avansnidanok, 0)

                            kontrolokonto_ORG("810000")
                            _Fin_stavki.Rows.Add(globDataDeri, "810000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА z16", 0, v)
                            'Zadolzi go Pridones za izminata

                            kontrolokonto_ORG("170010")
                            _Fin_stavki.Rows.Add(globDataDeri, "170010", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА z17", 0, dannokolegvanre) 'Zadolzi 170010 so dobivka od danok od Dobivka

                            kontrolokonto_ORG("240010")
                            _Fin_stavki.Rows.Add(globDataDeri, "240010", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА z18", 0, v) '240010 Odobri go Izminat danok

                            kontrolokonto_ORG("240010")
                            _Fin_stavki.Rows.Add(globDataDeri, "240010", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА z19", Avansnidanok + dannokolegvanre, 0) 'Zadolzi go Pridones za izminata 1

                            kontrolokonto_ORG("790000")
                            _Fin_stavki.Rows.Add(globDataDeri, "790000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА z20", 0, Proverka2) 'Odobri ja 3042 so dobivka od danok od Dobivka

                            kontrolokonto_ORG("890000")
                            _Fin_stavki.Rows.Add(globDataDeri, "890000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА z21", Proverka2 + v, 0) ' Zadolzi 815000 so Iskorisceniot danok od dobivka

                            kontrolokonto_ORG("890000")
                            _Fin_stavki.Rows.Add(globDataDeri, "890000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА z22", 0, Proverka2 + v) ' Zadolzi 815000 so Iskorisceniot danok od dobivka

                            kontrolokonto_ORG("092000")
                            _Fin_stavki.Rows.Add(globDataDeri, "092000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА z23", Proverka2 + v, 0)

                            Delete_NalogKnizh()
                            INCIZO_nalog()
                            MOD_Krijo_zaklucen_List.FIN_krijo_zaklucen_list()

                        End If

                    Else

                        kontrolokonto_ORG("240010")
                        _Fin_stavki.Rows.Add(globDataDeri, "240010", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА z24", 0, v) '240010 Odobri go Izminat danok

                        kontrolokonto_ORG("810000")
                        _Fin_stavki.Rows.Add(globDataDeri, "810000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊАz 25", v, 0)

                        kontrolokonto_ORG("810000")
                        _Fin_stavki.Rows.Add(globDataDeri, "810000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА z26", 0, v) 'Odobri ja 310000 Izminat danok


                        kontrolokonto_ORG("790000")
                        _Fin_stavki.Rows.Add(globDataDeri, "790000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА z27", 0, Proverka2) 'Odobri ja 3042 so dobivka od danok od Dobivka

                        kontrolokonto_ORG("890000")
                        _Fin_stavki.Rows.Add(globDataDeri, "890000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА z28", Proverka2 + v, 0) ' Zadolzi 815000 so Iskorisceniot danok od dobivka

                        kontrolokonto_ORG("890000")
                        _Fin_stavki.Rows.Add(globDataDeri, "890000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА z29", 0, Proverka2 + v) ' Zadolzi 815000 so Iskorisceniot danok od dobivka

                        kontrolokonto_ORG("092000")
                        _Fin_stavki.Rows.Add(globDataDeri, "092000", brdok, "", "ЗАКЛУЧНИ КНИЖЕЊА z30", Proverka2 + v, 0)

                        Delete_NalogKnizh()
                        INCIZO_nalog()
                        MOD_Krijo_zaklucen_List.FIN_krijo_zaklucen_list()

                    End If
                Else
                    mbaro_me_kontot_ORG()
                End If


        End Select

    End Sub
End Class
