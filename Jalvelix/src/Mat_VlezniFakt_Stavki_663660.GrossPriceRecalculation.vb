' Recomputes one row of the DG grid. It reads the row's quantity, entered price, discount percent,
' VAT rate and two sales prices from its cells. From these it derives the purchase base, the
' discount amount, unit and total prices with and without VAT, input VAT, sales totals, sales VAT
' and the margin, and writes them back into columns 4 to 22. My.Settings.Firma_EdbMK selects one
' of two branch sets, and the first three characters of Pr1 select a "663" or "660" path; any
' other combination leaves the row untouched. Results go into M_ members that the method assigns
' but never declares, so they keep the last row's values after it returns.
Option Compare Text

Partial Public Class Mat_VlezniFakt_Stavki_663660
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Row is used directly as the row index in every DG.Item(column, Row) call. All cell reads and
    ''' writes sit inside a Try, so a bad index is swallowed and nothing is written. The method
    ''' works on this single row only; the caller must call it again for every row whose inputs
    ''' change.
    ''' </summary>
    Sub Matematika_DDVMK_6(ByVal Row As Integer)
        ' Only the values 0 and 1 have branches. For any other setting the Select Case matches
        ' nothing and the method returns without touching the row.
        Select Case My.Settings.Firma_EdbMK

            ' Under setting 0, both prefixes always treat the price in column 6 as including VAT
            ' and divide the rate out of it.
            Case 0
                ' Visual Basic compares Nothing as an empty string here, so an empty Pr1 also
                ' returns early instead of reaching Substring.
                If Pr1 = Nothing Then Exit Sub
                ' Substring(0, 3) is outside the Try, so Pr1 must hold at least three characters.
                ' A shorter non-empty value raises ArgumentOutOfRangeException to the caller. Only
                ' the prefixes "663" and "660" have branches; any other prefix leaves the row as
                ' it is.
                Select Case Pr1.Substring(0, 3)

                    ' Prefix "663" under setting 0 runs the full calculation. Output VAT here is
                    ' the difference between the two sales prices read from columns 30 and 31.
                    Case "663"
                        '########################################################################################################################################################
                        Try
                            ' Column 15 holds the VAT rate as a whole-number percentage, since it
                            ' is divided by 100 and added to 1 before dividing the price. Every
                            ' read converts the cell's Object value implicitly. If a cell cannot
                            ' be converted, the exception lands in the empty Catch. Because all
                            ' writes follow the reads, the row then keeps its previously shown
                            ' values.
                            M_Stapka_DDV = DG.Item(15, Row).Value
                            ' Column 6 is the entered purchase price. It is read here and later
                            ' written back through NUmDec2, as are the quantity in column 4 and
                            ' the discount in column 7.
                            M_Cena_SO_DDV = DG.Item(6, Row).Value
                            ' Quantity is also the divisor for the unit price without VAT. With 0,
                            ' it becomes 0/0, which for Double is NaN rather than an exception,
                            ' so the Catch does not stop it and NaN flows into the values derived
                            ' from it.
                            M_kolicina = DG.Item(4, Row).Value
                            ' Column 7 is the discount in percent. Algebraically the unit price
                            ' without VAT reduces to base × (1 − discount / 100), so quantity
                            ' cancels out of it. At a discount of 100 that unit price becomes 0,
                            ' and the margin percentage then divides by zero.
                            M_Rabatposto = DG.Item(7, Row).Value

                            ' Columns 30 and 31 supply the sales prices without and with VAT. They
                            ' are only read, and are copied to the visible columns 18 and 19
                            ' further down. The margin amount is the sales price without VAT minus
                            ' the unit purchase price without VAT; the margin percentage is that
                            ' difference times 100 over the unit purchase price.
                            M_ProdCenaBezDDV = DG.Item(30, Row).Value
                            ' Output VAT per unit is the plain difference between columns 31 and
                            ' 30, not the row's rate applied to column 30, so it follows whatever
                            ' the two sales prices hold. Example: sales prices 120 and 141.6 with
                            ' quantity 10 give a sales total of 1416, VAT of 21.6 per unit and 216
                            ' in total.
                            M_Prod_CenaSODDV = DG.Item(31, Row).Value


                            '##########################
                            '####База по паричка
                            '##########################
                            M_cena_bez_DDV = M_Cena_SO_DDV / ((M_Stapka_DDV / 100) + 1)

                            '##########################
                            '####Вредност на Рабат во Мкд
                            '##########################
                            M_Rabatden = (M_cena_bez_DDV * M_kolicina) * M_Rabatposto / 100
                            '##########################
                            '####Единечна Цена без ДДВ
                            '##########################
                            M_Edin_Cena_Bez_DDV = (((M_cena_bez_DDV * M_kolicina) - M_Rabatden) / M_kolicina)
                            '##########################
                            '####Единечна Цена со ДДВ
                            '##########################
                            M_edin_cena_So_DDV = M_Cena_SO_DDV * (1 - M_Rabatposto / 100)

                            '##########################
                            '####Iznos Cena bez DDV
                            '##########################
                            M_Iznos_BezDDV = (M_Edin_Cena_Bez_DDV * M_kolicina)
                            '##########################
                            '####Iznos Cena so DDV
                            '##########################
                            M_Iznos_So_DDV = (M_edin_cena_So_DDV * M_kolicina)
                            '##########################
                            '####ДДВ  Единечна Цена
                            '##########################
                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            '##########################
                            '####Вредност на ДДВ
                            '##########################
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                            ''#########################
                            ''################ Почеток ############
                            ''#########################

                            '##########################
                            '####Вредност со ДДВ во Продазбата
                            '##########################
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            '##########################
                            '####Единечен ДДВ во Продажба
                            '##########################
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            '##########################
                            '####Вредност на ДДВ
                            '##########################
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina

                            '##########################
                            '####Marza Den
                            '##########################
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            '##########################
                            '###пресметка на Маржа Пос во % 
                            '##########################
                            M_Marza_Pos = ((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV)
                            ''#########################
                            ''################ Крај ############
                            ''#########################
                            DG.Item(4, Row).Value = NUmDec2(M_kolicina, 4) ' Коллицина
                            ' Worked example: price with VAT 118, rate 18, quantity 10, discount
                            ' 10. The base is 118 / 1.18 = 100. Discount amount = 100 × 10 × 10 /
                            ' 100 = 100. Unit price without VAT = (1000 − 100) / 10 = 90. Unit
                            ' price with VAT = 118 × 0.9 = 106.2. The totals are 900 and
                            ' 1062. Input VAT is 90 × 0.18 = 16.2 per unit and 162 in total.
                            DG.Item(5, Row).Value = NUmDec2(M_cena_bez_DDV, 4)
                            ' Writing columns 4, 6 and 7 back replaces the entered values with
                            ' their NUmDec2(…, 4) form. A later recalculation of the same row
                            ' starts from those stored values.
                            DG.Item(6, Row).Value = NUmDec2(M_Cena_SO_DDV, 4)
                            DG.Item(7, Row).Value = NUmDec2(M_Rabatposto, 4)
                            DG.Item(8, Row).Value = NUmDec2(M_Rabatden, 4)
                            DG.Item(9, Row).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                            DG.Item(10, Row).Value = NUmDec2(M_edin_cena_So_DDV, 4)
                            DG.Item(11, Row).Value = NUmDec2(M_Iznos_BezDDV, 4)
                            DG.Item(12, Row).Value = NUmDec2(M_Iznos_So_DDV, 4)
                            DG.Item(13, Row).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                            ' Column 15 is not written: the VAT rate is only an input.
                            DG.Item(14, Row).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)
                            '''#############################
                            ''''########Додавање на Продажбата############
                            '''#############################
                            DG.Item(16, Row).Value = NUmDec2(M_Marza_Pos, 4)
                            ' Continuing the worked example with a sales price of 120 without VAT:
                            ' the margin amount is 120 − 90 = 30, and the percentage is (12000 −
                            ' 9000) / 90 ≈ 33.33.
                            DG.Item(17, Row).Value = NUmDec2(M_Marza_Den, 4)
                            DG.Item(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                            DG.Item(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            DG.Item(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                            DG.Item(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            ' Columns 21 and 22 receive the sales VAT per unit and in total; in
                            ' both "660" branches these are always 0.
                            DG.Item(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)

                            ' Only the margin amount decides the colour, and a margin of exactly
                            ' zero gets LightGray. Both arms set all seven sales cells, 16 to 22,
                            ' so a row that leaves a loss is repainted instead of keeping its
                            ' earlier salmon. Example: a sales price of 80 against a unit price of
                            ' 90 gives −10 and about −11.11 %, shown in LightSalmon.
                            If M_Marza_Den < 0 Then
                                DG.Item(16, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(17, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(18, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(19, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(20, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(21, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(22, Row).Style.BackColor = Color.LightSalmon
                            Else
                                DG.Item(16, Row).Style.BackColor = Color.LightGray
                                DG.Item(17, Row).Style.BackColor = Color.LightGray
                                DG.Item(18, Row).Style.BackColor = Color.LightGray
                                DG.Item(19, Row).Style.BackColor = Color.LightGray
                                DG.Item(20, Row).Style.BackColor = Color.LightGray
                                DG.Item(21, Row).Style.BackColor = Color.LightGray
                                DG.Item(22, Row).Style.BackColor = Color.LightGray
                            End If



                        Catch ex As Exception
                        End Try

                        '########################################################################################################################################################
                    Case "660"

                        ' Prefix "660" under setting 0 computes the purchase side exactly as "663"
                        ' does, always dividing VAT out of column 6. The difference is that output
                        ' VAT per unit and in total are fixed at 0 instead of being derived from
                        ' columns 30 and 31. Column 20 is still the sales price with VAT times
                        ' quantity, and the margin still uses column 30.
                        Try
                            ' Example: price 118, rate 18, quantity 10, discount 0, sales prices
                            ' 120 and 141.6. This gives base 100, unit price 100, input VAT 18 per
                            ' unit and 180 in total, and a sales total of 1416. Columns 21 and 22
                            ' are 0, and the margin is 20, or 20 %.
                            M_Stapka_DDV = DG.Item(15, Row).Value
                            M_Cena_SO_DDV = DG.Item(6, Row).Value
                            M_kolicina = DG.Item(4, Row).Value
                            M_Rabatposto = DG.Item(7, Row).Value

                            ' Column 31 feeds only the sales total in this path, since sales VAT
                            ' is not taken from the price difference.
                            M_ProdCenaBezDDV = DG.Item(30, Row).Value
                            M_Prod_CenaSODDV = DG.Item(31, Row).Value


                            '##########################
                            '####База по паричка
                            '##########################
                            M_cena_bez_DDV = M_Cena_SO_DDV / ((M_Stapka_DDV / 100) + 1)

                            '##########################
                            '####Вредност на Рабат во Мкд
                            '##########################
                            M_Rabatden = (M_cena_bez_DDV * M_kolicina) * M_Rabatposto / 100
                            '##########################
                            '####Единечна Цена без ДДВ
                            '##########################
                            M_Edin_Cena_Bez_DDV = (((M_cena_bez_DDV * M_kolicina) - M_Rabatden) / M_kolicina)
                            '##########################
                            '####Единечна Цена со ДДВ
                            '##########################
                            M_edin_cena_So_DDV = M_Cena_SO_DDV * (1 - M_Rabatposto / 100)

                            '##########################
                            '####Iznos Cena bez DDV
                            '##########################
                            M_Iznos_BezDDV = (M_Edin_Cena_Bez_DDV * M_kolicina)
                            '##########################
                            '####Iznos Cena so DDV
                            '##########################
                            M_Iznos_So_DDV = (M_edin_cena_So_DDV * M_kolicina)
                            '##########################
                            '####ДДВ  Единечна Цена
                            '##########################
                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            '##########################
                            '####Вредност на ДДВ
                            '##########################
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                            ''#########################
                            ''################ Почеток ############
                            ''#########################

                            '##########################
                            '####Вредност со ДДВ во Продазбата
                            '##########################
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            '##########################
                            '####Единечен ДДВ во Продажба
                            '##########################
                            M_DDVEdinCena_Izlez = 0
                            '##########################
                            '####Вредност на ДДВ
                            '##########################
                            M_DDV_Iznos_Izlez = 0

                            '##########################
                            '####Marza Den
                            '##########################
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            '##########################
                            '###пресметка на Маржа Пос во % 
                            '##########################
                            M_Marza_Pos = ((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV)
                            ''#########################
                            ''################ Крај ############
                            ''#########################
                            DG.Item(4, Row).Value = NUmDec2(M_kolicina, 4) ' Коллицина
                            ' Same column layout as the "663" branch; only columns 21 and 22
                            ' differ, receiving 0.
                            DG.Item(5, Row).Value = NUmDec2(M_cena_bez_DDV, 4)
                            DG.Item(6, Row).Value = NUmDec2(M_Cena_SO_DDV, 4)
                            DG.Item(7, Row).Value = NUmDec2(M_Rabatposto, 4)
                            DG.Item(8, Row).Value = NUmDec2(M_Rabatden, 4)
                            DG.Item(9, Row).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                            DG.Item(10, Row).Value = NUmDec2(M_edin_cena_So_DDV, 4)
                            DG.Item(11, Row).Value = NUmDec2(M_Iznos_BezDDV, 4)
                            DG.Item(12, Row).Value = NUmDec2(M_Iznos_So_DDV, 4)
                            DG.Item(13, Row).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                            DG.Item(14, Row).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)
                            '''#############################
                            ''''########Додавање на Продажбата############
                            '''#############################
                            DG.Item(16, Row).Value = NUmDec2(M_Marza_Pos, 4)
                            DG.Item(17, Row).Value = NUmDec2(M_Marza_Den, 4)
                            DG.Item(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                            DG.Item(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            DG.Item(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                            ' These two cells are 0 for every "660" row, whatever the sales prices
                            ' are.
                            DG.Item(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            DG.Item(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)

                            ' Colouring follows the same negative-margin rule as the "663" branch,
                            ' and ignores the zeroed sales VAT.
                            If M_Marza_Den < 0 Then
                                DG.Item(16, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(17, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(18, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(19, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(20, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(21, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(22, Row).Style.BackColor = Color.LightSalmon
                            Else
                                DG.Item(16, Row).Style.BackColor = Color.LightGray
                                DG.Item(17, Row).Style.BackColor = Color.LightGray
                                DG.Item(18, Row).Style.BackColor = Color.LightGray
                                DG.Item(19, Row).Style.BackColor = Color.LightGray
                                DG.Item(20, Row).Style.BackColor = Color.LightGray
                                DG.Item(21, Row).Style.BackColor = Color.LightGray
                                DG.Item(22, Row).Style.BackColor = Color.LightGray
                            End If



                        Catch ex As Exception
                        End Try

                End Select

            ' Under setting 1, the same two prefixes apply. The "663" path consults Opt_Dob_ddv to
            ' decide whether column 6 includes VAT; the "660" path repeats the setting-0 "660"
            ' path unchanged.
            Case 1

                If Pr1 = Nothing Then Exit Sub
                ' Same early exit and three-character precondition on Pr1 as under setting 0,
                ' again outside any Try.
                Select Case Pr1.Substring(0, 3)

                    ' Prefix "663" under setting 1. When Opt_Dob_ddv.Value is 1, every result
                    ' matches the setting-0 "663" branch. Otherwise column 6 is taken as already
                    ' without VAT, and input VAT becomes 0.
                    Case "663"
                        '########################################################################################################################################################
                        '########################################################################################### код правилна цена  1 znaci so DDV
                        Try
                            ' Same reads as in the other branches; a failed conversion leaves the
                            ' row unchanged through the empty Catch.
                            M_Stapka_DDV = DG.Item(15, Row).Value
                            M_Cena_SO_DDV = DG.Item(6, Row).Value
                            M_kolicina = DG.Item(4, Row).Value
                            M_Rabatposto = DG.Item(7, Row).Value

                            M_ProdCenaBezDDV = DG.Item(30, Row).Value
                            M_Prod_CenaSODDV = DG.Item(31, Row).Value


                            '##########################
                            '####База по паричка
                            '##########################
                            If Opt_Dob_ddv.Value = 1 Then

                                ' With Opt_Dob_ddv.Value equal to 1 the rate is divided out, so
                                ' 118 at rate 18 gives a base of 100, as under setting 0.
                                M_cena_bez_DDV = M_Cena_SO_DDV / ((M_Stapka_DDV / 100) + 1)
                            Else
                                ' For any other value, column 6 is used as the base exactly as
                                ' entered, so column 5 ends up equal to column 6. Example: 100 at
                                ' rate 18, quantity 10, discount 10 gives a discount amount of 100
                                ' and a unit price without VAT of 90. The unit price with VAT is
                                ' also 90, because that line applies only the discount to column
                                ' 6.
                                M_cena_bez_DDV = M_Cena_SO_DDV
                            End If
                            '##########################
                            '####Вредност на Рабат во Мкд
                            '##########################
                            M_Rabatden = (M_cena_bez_DDV * M_kolicina) * M_Rabatposto / 100
                            '##########################
                            '####Единечна Цена без ДДВ
                            '##########################
                            M_Edin_Cena_Bez_DDV = (((M_cena_bez_DDV * M_kolicina) - M_Rabatden) / M_kolicina)
                            '##########################
                            '####Единечна Цена со ДДВ
                            '##########################
                            M_edin_cena_So_DDV = M_Cena_SO_DDV * (1 - M_Rabatposto / 100)


                            '##########################
                            '####Iznos Cena bez DDV
                            '##########################
                            M_Iznos_BezDDV = (M_Edin_Cena_Bez_DDV * M_kolicina)
                            '##########################
                            '####Iznos Cena so DDV
                            '##########################
                            M_Iznos_So_DDV = (M_edin_cena_So_DDV * M_kolicina)
                            '##########################
                            '####ДДВ  Единечна Цена
                            '##########################

                            If Opt_Dob_ddv.Value = 1 Then
                                ' This repeats the Opt_Dob_ddv test from the base calculation, and
                                ' the two must stay in step. Input VAT per unit is the rate times
                                ' the unit price without VAT only when VAT was divided out; for
                                ' example 90 at 18 gives 16.2.
                                M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            Else
                                ' With the price taken as net, columns 13 and 14 become 0 while
                                ' the rate in column 15 stays as read. The sales VAT in columns 21
                                ' and 22 is still computed from columns 30 and 31.
                                M_DDV_Ed_Cena_Vlezen = 0
                            End If

                            '##########################
                            '####Вредност на ДДВ
                            '##########################
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                            ''#########################
                            ''################ Почеток ############
                            ''#########################

                            '##########################
                            '####Вредност со ДДВ во Продазбата
                            '##########################
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            '##########################
                            '####Единечен ДДВ во Продажба
                            '##########################
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            '##########################
                            '####Вредност на ДДВ
                            '##########################
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina

                            '##########################
                            '####Marza Den
                            '##########################
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            '##########################
                            '###пресметка на Маржа Пос во % 
                            '##########################
                            M_Marza_Pos = ((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV)
                            ''#########################
                            ''################ Крај ############
                            ''#########################
                            DG.Item(4, Row).Value = NUmDec2(M_kolicina, 4) ' Коллицина
                            ' Depending on Opt_Dob_ddv, column 5 here holds either the base with
                            ' VAT divided out or the entered price itself.
                            DG.Item(5, Row).Value = NUmDec2(M_cena_bez_DDV, 4)
                            DG.Item(6, Row).Value = NUmDec2(M_Cena_SO_DDV, 4)
                            DG.Item(7, Row).Value = NUmDec2(M_Rabatposto, 4)
                            DG.Item(8, Row).Value = NUmDec2(M_Rabatden, 4)
                            DG.Item(9, Row).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                            DG.Item(10, Row).Value = NUmDec2(M_edin_cena_So_DDV, 4)
                            DG.Item(11, Row).Value = NUmDec2(M_Iznos_BezDDV, 4)
                            DG.Item(12, Row).Value = NUmDec2(M_Iznos_So_DDV, 4)
                            DG.Item(13, Row).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                            DG.Item(14, Row).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)
                            '''#############################
                            ''''########Додавање на Продажбата############
                            '''#############################
                            DG.Item(16, Row).Value = NUmDec2(M_Marza_Pos, 4)
                            DG.Item(17, Row).Value = NUmDec2(M_Marza_Den, 4)
                            DG.Item(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                            DG.Item(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            DG.Item(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                            DG.Item(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            DG.Item(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)

                            ' Colour rule as in the other branches: salmon for a negative margin
                            ' amount, gray otherwise, always over all seven cells 16 to 22.
                            If M_Marza_Den < 0 Then
                                DG.Item(16, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(17, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(18, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(19, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(20, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(21, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(22, Row).Style.BackColor = Color.LightSalmon
                            Else
                                DG.Item(16, Row).Style.BackColor = Color.LightGray
                                DG.Item(17, Row).Style.BackColor = Color.LightGray
                                DG.Item(18, Row).Style.BackColor = Color.LightGray
                                DG.Item(19, Row).Style.BackColor = Color.LightGray
                                DG.Item(20, Row).Style.BackColor = Color.LightGray
                                DG.Item(21, Row).Style.BackColor = Color.LightGray
                                DG.Item(22, Row).Style.BackColor = Color.LightGray
                            End If

                        Catch ex As Exception
                        End Try

                        '########################################################################################################################################################
                    Case "660"

                        ' Prefix "660" under setting 1 repeats the setting-0 "660" calculation
                        ' line for line, with no Opt_Dob_ddv test. Column 6 is therefore always
                        ' treated as including VAT here, and sales VAT is always 0.
                        Try
                            M_Stapka_DDV = DG.Item(15, Row).Value
                            M_Cena_SO_DDV = DG.Item(6, Row).Value
                            M_kolicina = DG.Item(4, Row).Value
                            M_Rabatposto = DG.Item(7, Row).Value

                            ' As in the other branches, columns 30 and 31 are inputs only and
                            ' reappear in columns 18 and 19.
                            M_ProdCenaBezDDV = DG.Item(30, Row).Value
                            M_Prod_CenaSODDV = DG.Item(31, Row).Value


                            '##########################
                            '####База по паричка
                            '##########################
                            M_cena_bez_DDV = M_Cena_SO_DDV / ((M_Stapka_DDV / 100) + 1)

                            '##########################
                            '####Вредност на Рабат во Мкд
                            '##########################
                            M_Rabatden = (M_cena_bez_DDV * M_kolicina) * M_Rabatposto / 100
                            '##########################
                            '####Единечна Цена без ДДВ
                            '##########################
                            M_Edin_Cena_Bez_DDV = (((M_cena_bez_DDV * M_kolicina) - M_Rabatden) / M_kolicina)
                            '##########################
                            '####Единечна Цена со ДДВ
                            '##########################
                            M_edin_cena_So_DDV = M_Cena_SO_DDV * (1 - M_Rabatposto / 100)

                            '##########################
                            '####Iznos Cena bez DDV
                            '##########################
                            M_Iznos_BezDDV = (M_Edin_Cena_Bez_DDV * M_kolicina)
                            '##########################
                            '####Iznos Cena so DDV
                            '##########################
                            M_Iznos_So_DDV = (M_edin_cena_So_DDV * M_kolicina)
                            '##########################
                            '####ДДВ  Единечна Цена
                            '##########################
                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            '##########################
                            '####Вредност на ДДВ
                            '##########################
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                            ''#########################
                            ''################ Почеток ############
                            ''#########################

                            '##########################
                            '####Вредност со ДДВ во Продазбата
                            '##########################
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            '##########################
                            '####Единечен ДДВ во Продажба
                            '##########################
                            M_DDVEdinCena_Izlez = 0
                            '##########################
                            '####Вредност на ДДВ
                            '##########################
                            M_DDV_Iznos_Izlez = 0

                            '##########################
                            '####Marza Den
                            '##########################
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            '##########################
                            '###пресметка на Маржа Пос во % 
                            '##########################
                            M_Marza_Pos = ((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV)
                            ''#########################
                            ''################ Крај ############
                            ''#########################
                            DG.Item(4, Row).Value = NUmDec2(M_kolicina, 4) ' Коллицина
                            ' Same write-back layout as the other branches, with inputs in columns
                            ' 4, 6 and 7 overwritten by their NUmDec2 form.
                            DG.Item(5, Row).Value = NUmDec2(M_cena_bez_DDV, 4)
                            DG.Item(6, Row).Value = NUmDec2(M_Cena_SO_DDV, 4)
                            DG.Item(7, Row).Value = NUmDec2(M_Rabatposto, 4)
                            DG.Item(8, Row).Value = NUmDec2(M_Rabatden, 4)
                            DG.Item(9, Row).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                            DG.Item(10, Row).Value = NUmDec2(M_edin_cena_So_DDV, 4)
                            DG.Item(11, Row).Value = NUmDec2(M_Iznos_BezDDV, 4)
                            DG.Item(12, Row).Value = NUmDec2(M_Iznos_So_DDV, 4)
                            DG.Item(13, Row).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                            DG.Item(14, Row).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)
                            '''#############################
                            ''''########Додавање на Продажбата############
                            '''#############################
                            DG.Item(16, Row).Value = NUmDec2(M_Marza_Pos, 4)
                            DG.Item(17, Row).Value = NUmDec2(M_Marza_Den, 4)
                            DG.Item(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                            DG.Item(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            DG.Item(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                            ' Zero for every row on this path.
                            DG.Item(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            DG.Item(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)

                            ' Even with sales VAT forced to 0, the colour still follows the
                            ' margin: the sales price without VAT from column 30 minus the unit
                            ' purchase price without VAT.
                            If M_Marza_Den < 0 Then
                                DG.Item(16, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(17, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(18, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(19, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(20, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(21, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(22, Row).Style.BackColor = Color.LightSalmon
                            Else
                                DG.Item(16, Row).Style.BackColor = Color.LightGray
                                DG.Item(17, Row).Style.BackColor = Color.LightGray
                                DG.Item(18, Row).Style.BackColor = Color.LightGray
                                DG.Item(19, Row).Style.BackColor = Color.LightGray
                                DG.Item(20, Row).Style.BackColor = Color.LightGray
                                DG.Item(21, Row).Style.BackColor = Color.LightGray
                                DG.Item(22, Row).Style.BackColor = Color.LightGray
                            End If


                        Catch ex As Exception
                        End Try

                End Select
        End Select
    End Sub


End Class
