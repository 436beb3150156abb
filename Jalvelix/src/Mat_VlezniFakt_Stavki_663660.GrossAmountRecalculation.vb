' Recalculates one item row of the DG grid, working backwards from its gross amount. It reads the
' quantity, discount percent, VAT rate, gross amount and two selling prices from the row. From
' these it derives the purchase-side net and VAT figures, the selling-side totals and the margin,
' and writes them all back into the same row. The Firma_EdbMK setting and the first three
' characters of Pr1 choose which formula set applies, so both must be set before the call.
' Intermediate results go through M_ variables that are not declared in the method, so after a
' call they still hold the figures of the last row processed.
Option Compare Text
Partial Public Class Mat_VlezniFakt_Stavki_663660
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Row is used as a DG row index without checking. An index outside the grid makes DG.Item
    ''' throw inside a Try, where the empty Catch discards it. A setting other than 0 or 1, or a
    ''' prefix other than 663 or 660, matches no Select Case and leaves the row untouched.
    ''' </summary>
    Sub Matematika_DDVMK_12(ByVal Row As Integer)
        ' The two setting branches run the same arithmetic. The only difference is that under
        ' setting 1 the 663 case also consults Opt_Dob_ddv.
        Select Case My.Settings.Firma_EdbMK
            Case 0

                ' With VB string equality, Nothing also equals an empty string, so an empty Pr1
                ' exits here too. A Pr1 shorter than three characters gets past this check, and
                ' Substring then throws outside any Try, so the exception reaches the caller.
                If Pr1 = Nothing Then Exit Sub
                ' The prefix decides the selling-side VAT. Under 663 it is taken as the difference
                ' of the two selling prices, and under 660 it is forced to zero.
                Select Case Pr1.Substring(0, 3)
                    Case "663"
                        ' The code reads all inputs first, then does the arithmetic, then writes.
                        ' A throw while reading a cell or computing is therefore discarded before
                        ' any cell changes, and the row keeps its old values. A throw during the
                        ' writes leaves the columns written before it already updated.
                        Try
                            'Stapka DDV
                            M_Stapka_DDV = DG.Item(15, Row).Value
                            'Za sekoj slucaj promenljiva vrednost od stavka
                            M_kolicina = DG.Item(4, Row).Value  'Kolicina
                            M_Rabatposto = DG.Item(7, Row).Value    'Rabat Posto
                            ' Columns 30 and 31 are the selling price without and with VAT. They
                            ' are only read here and are copied to columns 18 and 19, so the
                            ' method never overwrites its own selling-price inputs.
                            M_ProdCenaBezDDV = DG.Item(30, Row).Value
                            M_Prod_CenaSODDV = DG.Item(31, Row).Value
                            ' Column 12 is the only amount input. Columns 5, 6, 8 to 11, 13 and 14
                            ' are recomputed from it and overwritten whatever they held before.
                            M_Iznos_So_DDV = DG.Item(12, Row).Value

                            '''Vlez
                            M_cena_bez_DDV = M_Iznos_So_DDV / M_kolicina / (M_Stapka_DDV / 100 + 1)
                            ' Worked example: gross 1180, quantity 10 and rate 18 give a net unit
                            ' price of 1180 / 10 / 1.18 = 100 on the line above, and a gross unit
                            ' price of 118 here. A quantity of 0 makes both divisions fail or give
                            ' non-finite results, depending on the types of the M_ variables.
                            M_Cena_SO_DDV = M_Iznos_So_DDV / M_kolicina
                            ' This is the net amount before discount. In the example it is 100 *
                            ' 10 = 1000.
                            M_Iznos_BezDDV = M_cena_bez_DDV * M_kolicina
                            ' The discount percent is applied to the net amount, not the gross.
                            ' With 10 percent on 1000 the discount is 100.
                            M_Rabatden = M_Iznos_BezDDV * M_Rabatposto / 100
                            ' The discounted net unit price is the cost basis for the margin
                            ' below. In the example it is (1000 - 100) / 10 = 90.
                            M_Edin_Cena_Bez_DDV = (M_Iznos_BezDDV - M_Rabatden) / M_kolicina
                            ' Purchase VAT is recomputed on the discounted price, so column 13
                            ' reflects the discount while column 6 does not. In the example it is
                            ' 90 * 0.18 = 16.2, which makes column 10 equal 106.2.
                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV + M_DDV_Ed_Cena_Vlezen
                            ' In the example the total purchase VAT is 16.2 * 10 = 162. It is not
                            ' 180 because the discount was taken off before the VAT.
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                            '''IZLEZ
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                            ' Selling VAT comes from the difference of columns 31 and 30, not from
                            ' the rate in column 15. Prices of 141.6 and 120 give 21.6 per unit
                            ' and 216 for quantity 10.
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                            '''MARZAX
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            ' The margin percent is measured against the discounted purchase
                            ' price, not the selling price. With a selling net of 120 the margin
                            ' is 30 in money and (12000 - 9000) / 90 = 33.3333 percent. A 100
                            ' percent discount makes the divisor 0.
                            M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV

                            ' Quantity, discount percent and gross amount go back into the same
                            ' columns they were read from, passed through NUmDec2 with 4 like
                            ' every derived value. The next recalculation of the row reads these
                            ' rewritten cells. The rate in column 15 is read but never written
                            ' back.
                            DG.Item(4, Row).Value = NUmDec2(M_kolicina, 4)
                            DG.Item(5, Row).Value = NUmDec2(M_cena_bez_DDV, 4)
                            DG.Item(6, Row).Value = NUmDec2(M_Cena_SO_DDV, 4)
                            DG.Item(7, Row).Value = NUmDec2(M_Rabatposto, 4)
                            DG.Item(8, Row).Value = NUmDec2(M_Rabatden, 4)
                            DG.Item(9, Row).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                            DG.Item(10, Row).Value = NUmDec2(M_edin_cena_So_DDV, 4)
                            DG.Item(11, Row).Value = NUmDec2(M_Iznos_BezDDV, 4)
                            ' The gross amount written here is what a later call will start from.
                            DG.Item(12, Row).Value = NUmDec2(M_Iznos_So_DDV, 4)
                            DG.Item(13, Row).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                            DG.Item(14, Row).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)
                            ''''IZLEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEE
                            DG.Item(16, Row).Value = NUmDec2(M_Marza_Pos, 4)
                            DG.Item(17, Row).Value = NUmDec2(M_Marza_Den, 4)
                            ' Columns 18 and 19 mirror the input prices from 30 and 31, next to
                            ' the margin they produced.
                            DG.Item(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                            DG.Item(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            DG.Item(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                            DG.Item(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            DG.Item(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)

                            ' Only the selling-side columns 16 to 22 are coloured. A margin of
                            ' exactly 0 counts as not negative and gets gray. Both colours are set
                            ' on every call, so a row that becomes profitable again loses its
                            ' salmon background.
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
                    ' The purchase-side arithmetic is the same as in 663. Only the selling-side
                    ' VAT differs, and the margin is still based on column 30.
                    Case "660"
                        Try
                            'Stapka DDV
                            M_Stapka_DDV = DG.Item(15, Row).Value
                            'Za sekoj slucaj promenljiva vrednost od stavka
                            M_kolicina = DG.Item(4, Row).Value  'Kolicina
                            M_Rabatposto = DG.Item(7, Row).Value    'Rabat Posto
                            M_ProdCenaBezDDV = DG.Item(30, Row).Value
                            M_Prod_CenaSODDV = DG.Item(31, Row).Value
                            M_Iznos_So_DDV = DG.Item(12, Row).Value

                            '''Vlez
                            M_cena_bez_DDV = M_Iznos_So_DDV / M_kolicina / (M_Stapka_DDV / 100 + 1)
                            M_Cena_SO_DDV = M_Iznos_So_DDV / M_kolicina
                            M_Iznos_BezDDV = M_cena_bez_DDV * M_kolicina
                            M_Rabatden = M_Iznos_BezDDV * M_Rabatposto / 100
                            M_Edin_Cena_Bez_DDV = (M_Iznos_BezDDV - M_Rabatden) / M_kolicina
                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV + M_DDV_Ed_Cena_Vlezen
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                            '''IZLEZ
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                            ' The selling-side VAT is zero even when column 31 is larger than
                            ' column 30. Column 20 is still computed from column 31, so with 141.6
                            ' and quantity 10 it shows 1416 while columns 21 and 22 show 0.
                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0
                            '''MARZAX
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV
                            DG.Item(4, Row).Value = NUmDec2(M_kolicina, 4)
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
                            ''''IZLEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEE

                            DG.Item(16, Row).Value = NUmDec2(M_Marza_Pos, 4)
                            DG.Item(17, Row).Value = NUmDec2(M_Marza_Den, 4)
                            DG.Item(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                            DG.Item(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            DG.Item(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                            DG.Item(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            DG.Item(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)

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
            ' Setting 1 repeats the setting 0 logic, except that the 663 case lets Opt_Dob_ddv
            ' decide whether the gross amount includes VAT.
            Case 1
                ' The same empty-or-Nothing exit and the same short-Pr1 behaviour apply as under
                ' setting 0.
                If Pr1 = Nothing Then Exit Sub
                Select Case Pr1.Substring(0, 3)
                    Case "663"
                        Try
                            'Stapka DDV
                            M_Stapka_DDV = DG.Item(15, Row).Value
                            'Za sekoj slucaj promenljiva vrednost od stavka
                            M_kolicina = DG.Item(4, Row).Value  'Kolicina
                            M_Rabatposto = DG.Item(7, Row).Value    'Rabat Posto
                            M_ProdCenaBezDDV = DG.Item(30, Row).Value
                            M_Prod_CenaSODDV = DG.Item(31, Row).Value
                            M_Iznos_So_DDV = DG.Item(12, Row).Value

                            '''Vlez

                            If Opt_Dob_ddv.Value = 1 Then
                                ' When the flag equals 1, column 12 is treated as including VAT
                                ' and is split exactly as under setting 0.
                                M_cena_bez_DDV = M_Iznos_So_DDV / M_kolicina / (M_Stapka_DDV / 100 + 1)
                            Else
                                ' For any other flag value, column 12 is treated as containing no
                                ' VAT. In the example, 1180 / 10 gives 118 for both the net and
                                ' gross unit price.
                                M_cena_bez_DDV = M_Iznos_So_DDV / M_kolicina
                            End If

                            M_Cena_SO_DDV = M_Iznos_So_DDV / M_kolicina
                            M_Iznos_BezDDV = M_cena_bez_DDV * M_kolicina
                            M_Rabatden = M_Iznos_BezDDV * M_Rabatposto / 100
                            M_Edin_Cena_Bez_DDV = (M_Iznos_BezDDV - M_Rabatden) / M_kolicina
                            ' The same flag also zeroes the purchase VAT. With 10 percent discount
                            ' the example gives 106.2 in both columns 9 and 10, and 0 in columns
                            ' 13 and 14.
                            If Opt_Dob_ddv.Value = 1 Then
                                M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            Else
                                M_DDV_Ed_Cena_Vlezen = 0
                            End If
                            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV + M_DDV_Ed_Cena_Vlezen
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                            '''IZLEZ
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                            ' Selling-side VAT ignores the flag and is still taken from the
                            ' difference of columns 31 and 30.
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                            '''MARZAX
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            ' When the flag is not 1, the cost basis is the larger 106.2, so the
                            ' example margin drops to 120 - 106.2 = 13.8, which is about 12.99
                            ' percent.
                            M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV

                            DG.Item(4, Row).Value = NUmDec2(M_kolicina, 4)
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
                            ''''IZLEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEE
                            DG.Item(16, Row).Value = NUmDec2(M_Marza_Pos, 4)
                            DG.Item(17, Row).Value = NUmDec2(M_Marza_Den, 4)
                            DG.Item(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                            DG.Item(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            DG.Item(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                            DG.Item(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            DG.Item(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)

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
                    ' This case is identical to the 660 case under setting 0, and Opt_Dob_ddv is
                    ' not consulted.
                    Case "660"
                        Try
                            'Stapka DDV
                            M_Stapka_DDV = DG.Item(15, Row).Value
                            'Za sekoj slucaj promenljiva vrednost od stavka
                            M_kolicina = DG.Item(4, Row).Value  'Kolicina
                            M_Rabatposto = DG.Item(7, Row).Value    'Rabat Posto
                            M_ProdCenaBezDDV = DG.Item(30, Row).Value
                            M_Prod_CenaSODDV = DG.Item(31, Row).Value
                            M_Iznos_So_DDV = DG.Item(12, Row).Value

                            '''Vlez
                            M_cena_bez_DDV = M_Iznos_So_DDV / M_kolicina / (M_Stapka_DDV / 100 + 1)
                            M_Cena_SO_DDV = M_Iznos_So_DDV / M_kolicina
                            M_Iznos_BezDDV = M_cena_bez_DDV * M_kolicina
                            M_Rabatden = M_Iznos_BezDDV * M_Rabatposto / 100
                            M_Edin_Cena_Bez_DDV = (M_Iznos_BezDDV - M_Rabatden) / M_kolicina
                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV + M_DDV_Ed_Cena_Vlezen
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                            '''IZLEZ
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                            ' As under setting 0, columns 21 and 22 receive 0 whatever prices are
                            ' in columns 30 and 31.
                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0
                            '''MARZAX
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            ' The margin uses the same formula and divisor as in 663, so the
                            ' worked figures of 30 and 33.3333 percent hold here too.
                            M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV
                            DG.Item(4, Row).Value = NUmDec2(M_kolicina, 4)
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
                            ''''IZLEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEEE

                            DG.Item(16, Row).Value = NUmDec2(M_Marza_Pos, 4)
                            DG.Item(17, Row).Value = NUmDec2(M_Marza_Den, 4)
                            DG.Item(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                            DG.Item(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            DG.Item(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                            DG.Item(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            DG.Item(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)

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
