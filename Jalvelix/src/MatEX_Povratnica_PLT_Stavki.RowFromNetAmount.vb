' Recalculates one row of the grid DG from five input cells and writes the derived prices, VAT
' figures and margin back to that row. It then shades the margin and selling columns by the sign
' of the margin. Intermediate values are held in shared M_ variables rather than locals, read and
' computed in a fixed order and then written out. The path taken depends first on
' My.Settings.Firma_EdbMK and then on the first three characters of Par_Pr1, and the four
' resulting bodies repeat the same arithmetic.
Option Compare Text

Partial Class MatEX_Povratnica_PLT_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recalculates one row. The inputs are read from columns 15 (VAT rate in percent), 4
    ''' (quantity), 7 (discount in percent), 16 (margin in percent) and 11 (amount without VAT).
    ''' Every other value is derived from these and written to columns 5, 6, 8 to 14 and 17 to 22.
    ''' Example: amount 1000, quantity 10, rate 18, discount 10 and margin 20 give a unit price of
    ''' 100, or 118 with VAT, a discount of 10 and a discounted price of 90, or 106.2 with VAT. The
    ''' amount with VAT is 1180. VAT is 16.2 per unit and 162 in total. The selling price is 108, or
    ''' 127.44 with VAT, for a total of 1274.4. Output VAT is 19.44 per unit and 194.4 in total, and
    ''' the margin is 18.
    ''' </summary>
    Public Sub Matematika_DDVMK_11(ByVal Row As Integer)
        ' Only settings 0 and 1 do anything; any other value leaves the row untouched. Both
        ' branches compute the same figures.
        Select Case My.Settings.Firma_EdbMK
            ' The 663 and 660 bodies under this case are copied again under Case 1. Any change to
            ' a formula, a column index or a colour has to be made in all four copies, or the two
            ' settings will disagree.
            Case 0
                ' When Par_Pr1 is Nothing the row is not recalculated.
                If Par_Pr1 = Nothing Then

                Else
                    ' Substring(0, 3) sits outside the Try, so Par_Pr1 must hold at least three
                    ' characters. Only the prefixes "663" and "660" recalculate; any other prefix
                    ' leaves the row as it is.
                    Select Case Par_Pr1.Substring(0, 3)
                        ' Under 663 every figure is computed, including output VAT derived from
                        ' the two selling prices.
                        Case "663"
                            ' Any exception, such as a cell value that cannot be converted to
                            ' Double, is shown here. If it happens while the inputs are read,
                            ' the row keeps its previous values.
                            Try
                                ' Each read overwrites a shared variable immediately. If a later
                                ' read throws or the quantity turns out to be 0, the variables
                                ' hold a mix of this row's inputs and values left from the
                                ' previous call, while the grid itself is unchanged.
                                M_Stapka_DDV = DG.Item(15, Row).Value
                                M_kolicina = DG.Item(4, Row).Value
                                M_Rabatposto = DG.Item(7, Row).Value
                                M_Marza_Pos = DG.Item(16, Row).Value
                                M_Iznos_BezDDV = DG.Item(11, Row).Value
                                ' The unit price is derived from the amount rather than read from
                                ' a cell, so column 11 drives the row. A quantity of 0 leaves the
                                ' row as it is.
                                If M_kolicina = 0 Then Exit Try
                                ' Dividing first means the unit price carries any rounding of the
                                ' division, so an amount of 100 over a quantity of 3 gives
                                ' 33.333…, and every per-unit column below inherits that value.
                                ' The zero test is exact, so a negative quantity passes it and
                                ' yields a negative unit price for a positive amount.
                                M_cena_bez_DDV = M_Iznos_BezDDV / M_kolicina
                                ' With a rate of 0 the price with VAT equals the price without it,
                                ' and a rate of 5 on a unit price of 125 gives 131.25.
                                M_Cena_SO_DDV = M_cena_bez_DDV * (M_Stapka_DDV / 100 + 1)
                                ' The discount is taken off the unit price only. Columns 11 and 12
                                ' stay based on the undiscounted amount, while columns 9, 10, 13
                                ' and 14 use the discounted price.
                                M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                                ' A discount of 100 makes the discounted price 0, which zeroes
                                ' columns 9, 10, 13, 14 and all selling figures. A discount above
                                ' 100 makes it negative, so a positive margin percent then yields
                                ' a negative margin and the salmon shading.
                                M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                                ' This is the discounted price times one plus the rate over 100,
                                ' written in expanded form, so 80 at 5 percent gives 4 + 80 = 84.
                                M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * M_Stapka_DDV / 100 + M_Edin_Cena_Bez_DDV
                                M_Iznos_So_DDV = M_Iznos_BezDDV * (M_Stapka_DDV / 100 + 1)
                                M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * M_Stapka_DDV / 100

                                ' Total input VAT is the per-unit VAT times quantity, so it is not
                                ' the difference between columns 12 and 11 once a discount
                                ' applies. Amount 1000, rate 18 and discount 10 give 162 here, but
                                ' 1180 - 1000 = 180 from those columns.
                                M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                                ' The margin is added on top of the discounted purchase price. For
                                ' a positive price, column 17 is therefore negative only when the
                                ' margin percent in column 16 is negative.
                                M_ProdCenaBezDDV = M_Edin_Cena_Bez_DDV * M_Marza_Pos / 100 + M_Edin_Cena_Bez_DDV
                                M_Prod_CenaSODDV = M_ProdCenaBezDDV * M_Stapka_DDV / 100 + M_ProdCenaBezDDV
                                ' Only the selling total with VAT is computed, and there is no
                                ' selling total without VAT among the written columns.
                                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                                ' Output VAT is the difference between the two selling prices,
                                ' which equals the selling price times the rate over 100.
                                M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                                M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                                ' The margin amount is per unit, not multiplied by quantity, and
                                ' equals the discounted price times the margin percent over 100. A
                                ' discounted price of 50 with margin 30 gives 65 - 50 = 15.
                                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                                ' Columns 4, 7 and 11 are written back after conversion, so those
                                ' cells end up holding Double values.
                                DG.Item(4, Row).Value = M_kolicina
                                ' Writes go column by column in ascending order, skipping 15 and
                                ' 16, which are read but never written.
                                DG.Item(5, Row).Value = M_cena_bez_DDV
                                DG.Item(6, Row).Value = M_Cena_SO_DDV
                                DG.Item(7, Row).Value = M_Rabatposto
                                DG.Item(8, Row).Value = M_Rabatden
                                DG.Item(9, Row).Value = M_Edin_Cena_Bez_DDV
                                DG.Item(10, Row).Value = M_edin_cena_So_DDV
                                DG.Item(11, Row).Value = M_Iznos_BezDDV
                                DG.Item(12, Row).Value = M_Iznos_So_DDV
                                DG.Item(13, Row).Value = M_DDV_Ed_Cena_Vlezen
                                DG.Item(14, Row).Value = M_DDV_Iznos_Vlezen
                                DG.Item(17, Row).Value = M_Marza_Den
                                DG.Item(18, Row).Value = M_ProdCenaBezDDV
                                DG.Item(19, Row).Value = M_Prod_CenaSODDV
                                DG.Item(20, Row).Value = M_Prod_IznosSoDDV
                                DG.Item(21, Row).Value = M_DDVEdinCena_Izlez
                                DG.Item(22, Row).Value = M_DDV_Iznos_Izlez

                                ' Both branches set a colour because cell styles persist. Without
                                ' the Else, a row whose margin became non-negative again would
                                ' stay highlighted. Column 16 is coloured along with the results
                                ' even though it is an input.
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
                                ' An exception raised part way through the writes leaves earlier
                                ' columns updated, later ones with their old values and the
                                ' shading as it was.
                                MessageBox.Show(ex.Message)
                            End Try
                        ' The 660 body matches the 663 body line for line except for the two
                        ' output VAT assignments, so input VAT and selling prices come out
                        ' identical for the same inputs.
                        Case "660"
                            Try
                                M_Stapka_DDV = DG.Item(15, Row).Value
                                M_kolicina = DG.Item(4, Row).Value
                                M_Rabatposto = DG.Item(7, Row).Value
                                M_Marza_Pos = DG.Item(16, Row).Value
                                M_Iznos_BezDDV = DG.Item(11, Row).Value
                                If M_kolicina = 0 Then Exit Try
                                ' This is the same division as in the 663 branch, and the zero
                                ' test just above is what keeps it from producing infinity or NaN.
                                M_cena_bez_DDV = M_Iznos_BezDDV / M_kolicina
                                M_Cena_SO_DDV = M_cena_bez_DDV * (M_Stapka_DDV / 100 + 1)
                                M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                                M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                                M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * M_Stapka_DDV / 100 + M_Edin_Cena_Bez_DDV
                                M_Iznos_So_DDV = M_Iznos_BezDDV * (M_Stapka_DDV / 100 + 1)
                                M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * M_Stapka_DDV / 100

                                M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                                ' The selling price without VAT is built from the discounted price
                                ' exactly as under 663, so column 18 does not depend on the
                                ' prefix.
                                M_ProdCenaBezDDV = M_Edin_Cena_Bez_DDV * M_Marza_Pos / 100 + M_Edin_Cena_Bez_DDV
                                M_Prod_CenaSODDV = M_ProdCenaBezDDV * M_Stapka_DDV / 100 + M_ProdCenaBezDDV
                                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                                ' Under prefix 660 the output VAT columns 21 and 22 are written as
                                ' 0, yet column 19 still adds VAT to the selling price.
                                M_DDVEdinCena_Izlez = 0
                                ' With both output VAT values at 0, column 22 stays 0 whatever the
                                ' quantity, while column 20 still multiplies the VAT-inclusive
                                ' selling price by quantity.
                                M_DDV_Iznos_Izlez = 0
                                ' The margin uses only prices without VAT, so zeroing output VAT
                                ' leaves both the margin and the shading decision the same as
                                ' under 663.
                                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                                DG.Item(4, Row).Value = M_kolicina
                                DG.Item(5, Row).Value = M_cena_bez_DDV
                                DG.Item(6, Row).Value = M_Cena_SO_DDV
                                DG.Item(7, Row).Value = M_Rabatposto
                                DG.Item(8, Row).Value = M_Rabatden
                                DG.Item(9, Row).Value = M_Edin_Cena_Bez_DDV
                                DG.Item(10, Row).Value = M_edin_cena_So_DDV
                                DG.Item(11, Row).Value = M_Iznos_BezDDV
                                DG.Item(12, Row).Value = M_Iznos_So_DDV
                                DG.Item(13, Row).Value = M_DDV_Ed_Cena_Vlezen
                                DG.Item(14, Row).Value = M_DDV_Iznos_Vlezen
                                DG.Item(17, Row).Value = M_Marza_Den
                                DG.Item(18, Row).Value = M_ProdCenaBezDDV
                                DG.Item(19, Row).Value = M_Prod_CenaSODDV
                                DG.Item(20, Row).Value = M_Prod_IznosSoDDV
                                DG.Item(21, Row).Value = M_DDVEdinCena_Izlez
                                DG.Item(22, Row).Value = M_DDV_Iznos_Izlez

                                ' Shading follows the same rule as in the 663 branch, turning
                                ' column 16 and columns 17 to 22 salmon only when the per-unit
                                ' margin is below 0.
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
                                ' Errors here are reported the same way and, as under 663, stop
                                ' any further writes to the row.
                                MessageBox.Show(ex.Message)
                            End Try
                    End Select
                End If
            ' Setting 1 runs the same prefix dispatch and formulas as setting 0. Apart from the
            ' expanded amount-with-VAT expression under 663, the arithmetic is identical.
            Case 1
                ' Because = on strings compares by value in Visual Basic, an empty Par_Pr1 also
                ' satisfies this test and skips the recalculation, just like Nothing.
                If Par_Pr1 = Nothing Then

                Else
                    ' Option Compare Text makes this Select Case compare the prefix textually. For
                    ' these digit-only labels it matches the same strings a binary comparison
                    ' would.
                    Select Case Par_Pr1.Substring(0, 3)
                        Case "663"
                            Try
                                ' The five inputs are read in the same order as under setting 0,
                                ' and any conversion failure goes to the Catch below before any
                                ' cell is written.
                                M_Stapka_DDV = DG.Item(15, Row).Value
                                M_kolicina = DG.Item(4, Row).Value
                                M_Rabatposto = DG.Item(7, Row).Value
                                M_Marza_Pos = DG.Item(16, Row).Value
                                M_Iznos_BezDDV = DG.Item(11, Row).Value
                                If M_kolicina = 0 Then Exit Try
                                ' Amount 50 over quantity 4 gives a unit price of 12.5, and a rate
                                ' of 20 then gives 15 with VAT.
                                M_cena_bez_DDV = M_Iznos_BezDDV / M_kolicina
                                M_Cena_SO_DDV = M_cena_bez_DDV * (M_Stapka_DDV / 100 + 1)
                                M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                                ' A discount of 25 on 12.5 removes 3.125, leaving 9.375 as the
                                ' discounted price.
                                M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                                M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * M_Stapka_DDV / 100 + M_Edin_Cena_Bez_DDV
                                ' This gives the same value as the factored form used in the other
                                ' branches.
                                M_Iznos_So_DDV = M_Iznos_BezDDV * M_Stapka_DDV / 100 + M_Iznos_BezDDV
                                M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * M_Stapka_DDV / 100

                                ' At quantity 4 and rate 20, the per-unit input VAT of 1.875
                                ' totals 7.5.
                                M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                                M_ProdCenaBezDDV = M_Edin_Cena_Bez_DDV * M_Marza_Pos / 100 + M_Edin_Cena_Bez_DDV
                                M_Prod_CenaSODDV = M_ProdCenaBezDDV * M_Stapka_DDV / 100 + M_ProdCenaBezDDV
                                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                                ' Output VAT is recovered by subtraction rather than from the rate
                                ' directly. With a selling price of 11.25 at rate 20, 13.5 - 11.25
                                ' gives 2.25.
                                M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                                M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                                ' Continuing the example, the margin amount is 11.25 - 9.375 =
                                ' 1.875, which is positive, so the grey branch runs.
                                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                                DG.Item(4, Row).Value = M_kolicina
                                DG.Item(5, Row).Value = M_cena_bez_DDV
                                DG.Item(6, Row).Value = M_Cena_SO_DDV
                                DG.Item(7, Row).Value = M_Rabatposto
                                DG.Item(8, Row).Value = M_Rabatden
                                DG.Item(9, Row).Value = M_Edin_Cena_Bez_DDV
                                DG.Item(10, Row).Value = M_edin_cena_So_DDV
                                DG.Item(11, Row).Value = M_Iznos_BezDDV
                                DG.Item(12, Row).Value = M_Iznos_So_DDV
                                DG.Item(13, Row).Value = M_DDV_Ed_Cena_Vlezen
                                DG.Item(14, Row).Value = M_DDV_Iznos_Vlezen
                                DG.Item(17, Row).Value = M_Marza_Den
                                DG.Item(18, Row).Value = M_ProdCenaBezDDV
                                DG.Item(19, Row).Value = M_Prod_CenaSODDV
                                DG.Item(20, Row).Value = M_Prod_IznosSoDDV
                                DG.Item(21, Row).Value = M_DDVEdinCena_Izlez
                                DG.Item(22, Row).Value = M_DDV_Iznos_Izlez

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
                                ' As under setting 0, the message is the only report: the
                                ' exception is neither logged nor rethrown, so the caller receives
                                ' no sign that the row failed.
                                MessageBox.Show(ex.Message)
                            End Try
                        ' The second 660 body, like the first, differs from its 663 neighbour only
                        ' in writing 0 for output VAT.
                        Case "660"
                            Try
                                M_Stapka_DDV = DG.Item(15, Row).Value
                                M_kolicina = DG.Item(4, Row).Value
                                M_Rabatposto = DG.Item(7, Row).Value
                                M_Marza_Pos = DG.Item(16, Row).Value
                                M_Iznos_BezDDV = DG.Item(11, Row).Value
                                M_Iznos_BezDDV = DG.Item(11, Row).Value
                                ' Exit Try jumps past the Catch to End Try, so a zero quantity
                                ' shows no message and leaves columns 5 to 22 and their colours as
                                ' they were.
                                If M_kolicina = 0 Then Exit Try
                                M_cena_bez_DDV = M_Iznos_BezDDV / M_kolicina
                                M_Cena_SO_DDV = M_cena_bez_DDV * (M_Stapka_DDV / 100 + 1)
                                M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                                M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                                M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * M_Stapka_DDV / 100 + M_Edin_Cena_Bez_DDV
                                M_Iznos_So_DDV = M_Iznos_BezDDV * (M_Stapka_DDV / 100 + 1)
                                M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * M_Stapka_DDV / 100

                                M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                                ' The selling price starts from the discounted price in column 9,
                                ' not the unit price in column 5, so the discount carries through
                                ' to every selling figure.
                                M_ProdCenaBezDDV = M_Edin_Cena_Bez_DDV * M_Marza_Pos / 100 + M_Edin_Cena_Bez_DDV
                                M_Prod_CenaSODDV = M_ProdCenaBezDDV * M_Stapka_DDV / 100 + M_ProdCenaBezDDV
                                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                                ' As in the other 660 branch, output VAT is written as 0 while
                                ' column 19 still includes VAT.
                                M_DDVEdinCena_Izlez = 0
                                M_DDV_Iznos_Izlez = 0
                                ' As elsewhere, a negative margin can come from a negative margin
                                ' percent or, with a positive percent, from a negative discounted
                                ' price.
                                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                                DG.Item(4, Row).Value = M_kolicina
                                DG.Item(5, Row).Value = M_cena_bez_DDV
                                DG.Item(6, Row).Value = M_Cena_SO_DDV
                                DG.Item(7, Row).Value = M_Rabatposto
                                DG.Item(8, Row).Value = M_Rabatden
                                DG.Item(9, Row).Value = M_Edin_Cena_Bez_DDV
                                DG.Item(10, Row).Value = M_edin_cena_So_DDV
                                DG.Item(11, Row).Value = M_Iznos_BezDDV
                                DG.Item(12, Row).Value = M_Iznos_So_DDV
                                DG.Item(13, Row).Value = M_DDV_Ed_Cena_Vlezen
                                DG.Item(14, Row).Value = M_DDV_Iznos_Vlezen
                                DG.Item(17, Row).Value = M_Marza_Den
                                DG.Item(18, Row).Value = M_ProdCenaBezDDV
                                DG.Item(19, Row).Value = M_Prod_CenaSODDV
                                DG.Item(20, Row).Value = M_Prod_IznosSoDDV
                                DG.Item(21, Row).Value = M_DDVEdinCena_Izlez
                                DG.Item(22, Row).Value = M_DDV_Iznos_Izlez

                                ' Both colours are set on every pass that reaches this point, so
                                ' the shading matches the values just written.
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
                                ' Here too a failure during the writes leaves the row partly
                                ' recalculated, with the shading unchanged from the previous pass.
                                MessageBox.Show(ex.Message)
                            End Try
                    End Select
                End If
        End Select

    End Sub

End Class
