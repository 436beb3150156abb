' Recomputes the money columns of one line in the DG grid from its quantity, price, discount
' percent, rate and sale prices. It writes the results back into fixed column indexes and shades
' the sale and margin cells salmon when the margin is negative, light gray otherwise. Which
' formulas run is chosen first by My.Settings.Prg_llojProgrami, then by the first three characters
' of Par_Pr1. Intermediate figures pass through the form's M_ fields rather than locals, so each
' call overwrites them and the last values computed stay there afterwards. Option Compare Text
' makes every string = here case-insensitive, including the "BUTIK" test, the prefix tests and the
' column 32 match.
Option Compare Text
Imports System.Data.SqlClient
Partial Public Class MatEX_PLT_Stavki 
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The row argument indexes DG.Rows directly with no range check, so an index past the last row
    ''' makes DG.Item throw. Columns as used below: 4 quantity, 5 net price, 6 price with rate, 7
    ''' discount percent, 8 discount amount, 9 and 10 unit cost net and with rate, 11 and 12 line
    ''' totals, 13 and 14 the rate's amount on the cost, 15 rate, 16 and 17 margin percent and
    ''' amount, 18 to 22 sale side, 30 and 31 sale price inputs, 32 match key, 37 extra cost.
    ''' </summary>
    Sub Matematika_4_5_7_PLT(ByVal row As Integer)
        ' This branch has no Try, so a conversion error from any cell it reads goes up to the
        ' caller.
        If My.Settings.Prg_llojProgrami = "BUTIK" Then
            ' Key of the edited line. Every line whose column 32 holds a numeric value equal to
            ' this key is rebuilt in the loop below with this line's prices.
            Dim Mp82 As String = NotNull(DG.Item(32, row).Value, "")
            ' With Firma_EdbMK other than 1 the rate is forced to 0, so the price with rate equals
            ' the net price and columns 13 and 14 come out 0.
            If My.Settings.Firma_EdbMK = 1 Then
                M_Stapka_DDV = DG.Item(15, row).Value
            Else
                M_Stapka_DDV = 0
            End If

            ' Columns 5, 4 and 7 are read directly here, while the other branches read their
            ' inputs through NotNUmber.
            M_cena_bez_DDV = DG.Item(5, row).Value
            M_kolicina = DG.Item(4, row).Value
            M_Rabatposto = DG.Item(7, row).Value
            ' The sale prices are taken once, before any arithmetic, so the loop below reuses
            ' exactly these values for every matching line.
            M_ProdCenaBezDDV = NUmDec2(DG.Item(30, row).Value, 3)
            M_Prod_CenaSODDV = NUmDec2(DG.Item(31, row).Value, 3)
            M_ProdCenaBezDDV = NUmDec2(DG.Item(30, row).Value, 3)
            M_Prod_CenaSODDV = NUmDec2(DG.Item(31, row).Value, 3)

            M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
            ' The price with rate is built from the net price before the discount: 100 at rate 18
            ' gives 118.
            M_Cena_SO_DDV = M_cena_bez_DDV * (1 + M_Stapka_DDV / 100)
            ' The discount from the line above is taken off the unit price, at any quantity. With
            ' price 100 and 10 percent, Rabatden is 10 and the unit cost is 100 - 10 = 90.
            M_Edin_Cena_Bez_DDV = NUmDec2(M_cena_bez_DDV - M_Rabatden, 3)
            ' The same per-unit discount is subtracted from the price with rate, so 118 - 10 =
            ' 108, rather than the discounted net price times the rate, which would be 106.2.
            M_edin_cena_So_DDV = NUmDec2(M_Cena_SO_DDV - M_Rabatden, 3)
            ' Line totals scale the unit figures by quantity: a unit cost of 90 for 3 units gives
            ' 270 net and 108 × 3 = 324 with rate.
            M_Iznos_BezDDV = NUmDec2(M_Edin_Cena_Bez_DDV * M_kolicina, 3)
            M_Iznos_So_DDV = NUmDec2(M_edin_cena_So_DDV * M_kolicina, 3)
            ' The rate's amount is taken on the discounted net cost: 90 at rate 18 gives 16.2 per
            ' unit and 48.6 for 3 units.
            M_DDV_Ed_Cena_Vlezen = NUmDec2(M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100), 3)
            M_DDV_Iznos_Vlezen = NUmDec2(M_DDV_Ed_Cena_Vlezen * M_kolicina, 3)

            M_Prod_IznosSoDDV = NUmDec2(M_Prod_CenaSODDV * M_kolicina, 3)
            ' The sale-side amount of the rate is the difference of the two sale price columns,
            ' not a product of column 15. It therefore follows whatever was entered in columns 30
            ' and 31.
            M_DDVEdinCena_Izlez = NUmDec2(M_Prod_CenaSODDV - M_ProdCenaBezDDV, 3)
            M_DDV_Iznos_Izlez = NUmDec2(M_DDVEdinCena_Izlez * M_kolicina, 3)

            ' Margin per unit is the net sale price less the unit cost, for example 120 - 90 =
            ' 30.
            M_Marza_Den = NUmDec2((M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV), 3)

            ' The margin percent is relative to cost: a sale price of 120 over a cost of 90 gives
            ' 3000 / 90 ≈ 33.333. A zero cost makes the quotient infinite when the sale price is
            ' non-zero, or NaN when it is also zero. In both cases the net sale price itself is
            ' written into the percent column.
            If Double.IsInfinity((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) Then
                M_Marza_Pos = M_ProdCenaBezDDV
            ElseIf Double.IsNaN((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) Then
                M_Marza_Pos = M_ProdCenaBezDDV
            Else
                M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV
            End If

            ' Inputs are written back alongside the results, so after the call columns 4 to 14 and
            ' 16 to 22 all hold NUmDec2 output.
            DG.Item(4, row).Value = NUmDec2(M_kolicina, 3)
            DG.Item(5, row).Value = NUmDec2(M_cena_bez_DDV, 3)
            DG.Item(6, row).Value = NUmDec2(M_Cena_SO_DDV, 3)
            DG.Item(7, row).Value = NUmDec2(M_Rabatposto, 3)
            DG.Item(8, row).Value = NUmDec2(M_Rabatden, 3)
            DG.Item(9, row).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 3)
            DG.Item(10, row).Value = NUmDec2(M_edin_cena_So_DDV, 3)
            DG.Item(11, row).Value = NUmDec2(M_Iznos_BezDDV, 3)
            DG.Item(12, row).Value = NUmDec2(M_Iznos_So_DDV, 3)
            DG.Item(13, row).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 3)
            DG.Item(14, row).Value = NUmDec2(M_DDV_Iznos_Vlezen, 3)

            DG.Item(16, row).Value = NUmDec2(M_Marza_Pos, 3)
            DG.Item(17, row).Value = NUmDec2(M_Marza_Den, 3)
            DG.Item(18, row).Value = NUmDec2(M_ProdCenaBezDDV, 3)
            DG.Item(19, row).Value = NUmDec2(M_Prod_CenaSODDV, 3)
            DG.Item(20, row).Value = NUmDec2(M_Prod_IznosSoDDV, 3)
            DG.Item(21, row).Value = NUmDec2(M_DDVEdinCena_Izlez, 3)
            DG.Item(22, row).Value = NUmDec2(M_DDV_Iznos_Izlez, 3)

            ' Only the seven sale and margin cells are shaded; a margin of exactly 0 counts as not
            ' negative and gets gray.
            If M_Marza_Den < 0 Then
                DG.Item(16, row).Style.BackColor = Color.LightSalmon
                DG.Item(17, row).Style.BackColor = Color.LightSalmon
                DG.Item(18, row).Style.BackColor = Color.LightSalmon
                DG.Item(19, row).Style.BackColor = Color.LightSalmon
                DG.Item(20, row).Style.BackColor = Color.LightSalmon
                DG.Item(21, row).Style.BackColor = Color.LightSalmon
                DG.Item(22, row).Style.BackColor = Color.LightSalmon
            Else
                DG.Item(16, row).Style.BackColor = Color.LightGray
                DG.Item(17, row).Style.BackColor = Color.LightGray
                DG.Item(18, row).Style.BackColor = Color.LightGray
                DG.Item(19, row).Style.BackColor = Color.LightGray
                DG.Item(20, row).Style.BackColor = Color.LightGray
                DG.Item(21, row).Style.BackColor = Color.LightGray
                DG.Item(22, row).Style.BackColor = Color.LightGray
            End If

            ' Every line sharing the key is rebuilt, including the edited line itself when its key
            ' is numeric. Price, discount, rate and sale prices come from the values still held in
            ' the M_ fields; only the quantity is taken from the matching line. An edit to one
            ' line's price therefore spreads to all lines with the same column 32 value. An empty
            ' or non-numeric key matches nothing.
            For I = 0 To DG.Rows.Count - 1
                If IsNumeric(DG.Item(32, I).Value) AndAlso NotNull(DG.Item(32, I).Value, "") = Mp82 Then
                    ' M_kolicina is overwritten here, so after the loop it holds the last matching
                    ' line's quantity, not the edited line's.
                    M_kolicina = DG.Item(4, I).Value

                    M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                    M_Cena_SO_DDV = M_cena_bez_DDV * (1 + M_Stapka_DDV / 100)
                    ' These are the same formulas as above, applied to the matched quantity. With
                    ' price 100, 10 percent, rate 18 and a matched quantity of 5, the totals
                    ' become 450 net and 540 with rate.
                    M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                    M_edin_cena_So_DDV = M_Cena_SO_DDV - M_Rabatden
                    M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                    M_Iznos_So_DDV = M_edin_cena_So_DDV * M_kolicina
                    M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                    M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                    M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                    M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                    M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                    M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                    If Double.IsInfinity((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) Then
                        M_Marza_Pos = M_ProdCenaBezDDV
                    ElseIf Double.IsNaN((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) Then
                        M_Marza_Pos = M_ProdCenaBezDDV
                    Else
                        M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV
                    End If

                    DG.Item(4, I).Value = NUmDec2(M_kolicina, 3)
                    DG.Item(5, I).Value = NUmDec2(M_cena_bez_DDV, 3)
                    DG.Item(6, I).Value = NUmDec2(M_Cena_SO_DDV, 3)
                    DG.Item(7, I).Value = NUmDec2(M_Rabatposto, 3)
                    DG.Item(8, I).Value = NUmDec2(M_Rabatden, 3)
                    DG.Item(9, I).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 3)
                    DG.Item(10, I).Value = NUmDec2(M_edin_cena_So_DDV, 3)
                    DG.Item(11, I).Value = NUmDec2(M_Iznos_BezDDV, 3)
                    DG.Item(12, I).Value = NUmDec2(M_Iznos_So_DDV, 3)
                    DG.Item(13, I).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 3)
                    DG.Item(14, I).Value = NUmDec2(M_DDV_Iznos_Vlezen, 3)

                    DG.Item(16, I).Value = NUmDec2(M_Marza_Pos, 3)
                    DG.Item(17, I).Value = NUmDec2(M_Marza_Den, 3)
                    DG.Item(18, I).Value = NUmDec2(M_ProdCenaBezDDV, 3)
                    DG.Item(19, I).Value = NUmDec2(M_Prod_CenaSODDV, 3)
                    DG.Item(20, I).Value = NUmDec2(M_Prod_IznosSoDDV, 3)
                    DG.Item(21, I).Value = NUmDec2(M_DDVEdinCena_Izlez, 3)
                    DG.Item(22, I).Value = NUmDec2(M_DDV_Iznos_Izlez, 3)

                    ' The margin does not depend on quantity, so every matched line gets the same
                    ' margin figures and the same shading as the edited line.
                    If M_Marza_Den < 0 Then
                        DG.Item(16, I).Style.BackColor = Color.LightSalmon
                        DG.Item(17, I).Style.BackColor = Color.LightSalmon
                        DG.Item(18, I).Style.BackColor = Color.LightSalmon
                        DG.Item(19, I).Style.BackColor = Color.LightSalmon
                        DG.Item(20, I).Style.BackColor = Color.LightSalmon
                        DG.Item(21, I).Style.BackColor = Color.LightSalmon
                        DG.Item(22, I).Style.BackColor = Color.LightSalmon
                    Else
                        DG.Item(16, I).Style.BackColor = Color.LightGray
                        DG.Item(17, I).Style.BackColor = Color.LightGray
                        DG.Item(18, I).Style.BackColor = Color.LightGray
                        DG.Item(19, I).Style.BackColor = Color.LightGray
                        DG.Item(20, I).Style.BackColor = Color.LightGray
                        DG.Item(21, I).Style.BackColor = Color.LightGray
                        DG.Item(22, I).Style.BackColor = Color.LightGray
                    End If
                End If
            Next

        Else

            ' In Visual Basic, = against Nothing treats Nothing as an empty string, so an empty
            ' Par_Pr1 also ends the call here.
            If Par_Pr1 = Nothing Then Exit Sub
            ' Substring(0, 3) throws for a value shorter than three characters, and this line sits
            ' outside any Try, so that exception reaches the caller. A prefix other than 663, 660
            ' or 633 leaves the row untouched.
            Dim Par_Pr82 As String = Par_Pr1.Substring(0, 3)

            If Par_Pr82 = "663" Then 'PLT MP
                Try
                    ' Any exception in this block is shown in a message box; the cells written so
                    ' far stay written and the rest keep their old values. The rate is read here
                    ' without NotNUmber, unlike the other inputs.
                    M_Stapka_DDV = DG.Item(15, row).Value
                    ' The extra cost from column 37 is added per unit to the cost after the
                    ' discount and is written back to column 37 at the end.
                    M_Troshok = NotNUmber(DG.Item(37, row).Value, 0)
                    M_kolicina = NotNUmber(DG.Item(4, row).Value, 0)
                    M_Rabatposto = NotNUmber(DG.Item(7, row).Value, 0)
                    M_Cena_SO_DDV = NotNUmber(DG.Item(6, row).Value, 0)
                    ' Column 6 is taken as a price including the rate and brought back to a net
                    ' price: 118 at rate 18 gives 118 / 1.18 = 100. When Opt_DobDDV is 0, column 6
                    ' already holds the net price and is rewritten with that same figure.
                    If Opt_DobDDV.Value = 0 Then
                        M_cena_bez_DDV = M_Cena_SO_DDV
                    Else
                        M_cena_bez_DDV = M_Cena_SO_DDV / (1 + M_Stapka_DDV / 100)
                    End If
                    ' Here the sale prices always come from columns 30 and 31; the
                    ' Prg_Odluka_Zadolzenie setting that the 660 and 633 branches check is not
                    ' consulted.
                    M_ProdCenaBezDDV = NotNUmber(DG.Item(30, row).Value, 0)
                    M_Prod_CenaSODDV = NotNUmber(DG.Item(31, row).Value, 0)


                    M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                    If Opt_DobDDV.Value = 0 Then
                        M_Cena_SO_DDV = M_cena_bez_DDV
                    Else
                        ' Column 6 is rebuilt from the recovered net price, so 100 at rate 18
                        ' gives 118 again and the typed figure comes back as entered.
                        M_Cena_SO_DDV = M_cena_bez_DDV * (1 + M_Stapka_DDV / 100)
                    End If
                    ' Unit cost = net price - discount + extra cost, for example 100 - 10 + 5 =
                    ' 95. With Opt_DobDDV at 0, every figure with rate below equals its net
                    ' counterpart.
                    M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden + M_Troshok
                    If Opt_DobDDV.Value = 0 Then
                        M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV
                    Else
                        ' The discounted cost including the extra cost gets the rate added: 95 ×
                        ' 18 / 100 + 95 = 112.1.
                        M_edin_cena_So_DDV = ((M_Edin_Cena_Bez_DDV * M_Stapka_DDV) / 100) + M_Edin_Cena_Bez_DDV
                    End If

                    M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                    If Opt_DobDDV.Value = 0 Then
                        M_Iznos_So_DDV = M_Iznos_BezDDV
                    Else
                        ' The total with rate is built the same way from the net total: 95 × 3 =
                        ' 285 net gives 285 + 51.3 = 336.3.
                        M_Iznos_So_DDV = (M_Iznos_BezDDV * M_Stapka_DDV) / 100 + M_Iznos_BezDDV
                    End If

                    ' When Opt_DobDDV is 0, no amount of the rate is booked on the cost side, so
                    ' columns 13 and 14 become 0.
                    If Opt_DobDDV.Value = 0 Then
                        M_DDV_Ed_Cena_Vlezen = 0
                    Else
                        M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                    End If
                    M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                    M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                    ' Sale-side figures come from the entered sale prices. A net of 120 and 141.6
                    ' with rate gives 21.6 per unit and 64.8 for 3 units.
                    M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                    M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina

                    ' Margin and percent follow the BUTIK rule, but against a cost that includes
                    ' the extra cost: 120 - 95 = 25, and the percent is 2500 / 95 ≈ 26.316.
                    M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                    If Double.IsInfinity((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) Then
                        M_Marza_Pos = M_ProdCenaBezDDV
                    ElseIf Double.IsNaN((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) Then
                        M_Marza_Pos = M_ProdCenaBezDDV
                    Else
                        M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV
                    End If

                    DG.Item(4, row).Value = NUmDec2(M_kolicina, 3)
                    DG.Item(5, row).Value = NUmDec2(M_cena_bez_DDV, 3)
                    DG.Item(6, row).Value = NUmDec2(M_Cena_SO_DDV, 3)
                    DG.Item(7, row).Value = NUmDec2(M_Rabatposto, 3)
                    DG.Item(8, row).Value = NUmDec2(M_Rabatden, 3)
                    DG.Item(9, row).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 3)
                    DG.Item(10, row).Value = NUmDec2(M_edin_cena_So_DDV, 3)
                    DG.Item(11, row).Value = NUmDec2(M_Iznos_BezDDV, 3)
                    DG.Item(12, row).Value = NUmDec2(M_Iznos_So_DDV, 3)
                    DG.Item(13, row).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 3)
                    DG.Item(14, row).Value = NUmDec2(M_DDV_Iznos_Vlezen, 3)

                    DG.Item(16, row).Value = NUmDec2(M_Marza_Pos, 3)
                    DG.Item(17, row).Value = NUmDec2(M_Marza_Den, 3)
                    DG.Item(18, row).Value = NUmDec2(M_ProdCenaBezDDV, 3)
                    DG.Item(19, row).Value = NUmDec2(M_Prod_CenaSODDV, 3)
                    DG.Item(20, row).Value = NUmDec2(M_Prod_IznosSoDDV, 3)
                    DG.Item(21, row).Value = NUmDec2(M_DDVEdinCena_Izlez, 3)
                    DG.Item(22, row).Value = NUmDec2(M_DDV_Iznos_Izlez, 3)
                    DG.Item(37, row).Value = NUmDec2(M_Troshok, 3)

                    If M_Marza_Den < 0 Then
                        DG.Item(16, row).Style.BackColor = Color.LightSalmon
                        DG.Item(17, row).Style.BackColor = Color.LightSalmon
                        DG.Item(18, row).Style.BackColor = Color.LightSalmon
                        DG.Item(19, row).Style.BackColor = Color.LightSalmon
                        DG.Item(20, row).Style.BackColor = Color.LightSalmon
                        DG.Item(21, row).Style.BackColor = Color.LightSalmon
                        DG.Item(22, row).Style.BackColor = Color.LightSalmon
                    Else
                        DG.Item(16, row).Style.BackColor = Color.LightGray
                        DG.Item(17, row).Style.BackColor = Color.LightGray
                        DG.Item(18, row).Style.BackColor = Color.LightGray
                        DG.Item(19, row).Style.BackColor = Color.LightGray
                        DG.Item(20, row).Style.BackColor = Color.LightGray
                        DG.Item(21, row).Style.BackColor = Color.LightGray
                        DG.Item(22, row).Style.BackColor = Color.LightGray
                    End If
                Catch ex As Exception
                    ' The exception is not rethrown, so the caller carries on as if the
                    ' recalculation had completed.
                    MessageBox.Show(ex.Message)
                End Try
            ElseIf Par_Pr82 = "660" Then
                ' For prefix 660 the purchase price is taken as entered, with no recovery from a
                ' price with rate. It comes from column 6 when Opt_DobDDV is 0 and from column 5
                ' otherwise. The rate in column 15 is read directly, as in the other branches.
                Try
                    M_Stapka_DDV = DG.Item(15, row).Value
                    If Opt_DobDDV.Value = 0 Then
                        M_cena_bez_DDV = NotNUmber(DG.Item(6, row).Value, 0)
                    Else
                        M_cena_bez_DDV = NotNUmber(DG.Item(5, row).Value, 0)
                    End If

                    M_Troshok = NotNUmber(DG.Item(37, row).Value, 0)
                    M_kolicina = NotNUmber(DG.Item(4, row).Value, 0)
                    M_Rabatposto = NotNUmber(DG.Item(7, row).Value, 0)


                    M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                    If Opt_DobDDV.Value = 0 Then
                        M_Cena_SO_DDV = M_cena_bez_DDV
                    Else
                        M_Cena_SO_DDV = M_cena_bez_DDV * (1 + M_Stapka_DDV / 100)
                    End If

                    ' The extra cost enters the unit cost exactly as in the 663 branch: 100 - 10 +
                    ' 5 = 95.
                    M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden + M_Troshok
                    If Opt_DobDDV.Value = 0 Then
                        M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV
                    Else
                        M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100) + M_Edin_Cena_Bez_DDV
                    End If

                    M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                    If Opt_DobDDV.Value = 0 Then
                        M_Iznos_So_DDV = M_Iznos_BezDDV
                    Else
                        M_Iznos_So_DDV = M_Iznos_BezDDV * (M_Stapka_DDV / 100) + M_Iznos_BezDDV
                    End If

                    If Opt_DobDDV.Value = 0 Then
                        M_DDV_Ed_Cena_Vlezen = 0
                    Else
                        M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                    End If
                    M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                    ' With Prg_Odluka_Zadolzenie at 0, the sale prices are read directly from
                    ' columns 30 and 31, and any conversion error lands in the Catch. Otherwise
                    ' the sale prices are set equal to the unit cost, so the margin is 0 and the
                    ' percent is 0. For a zero cost, the NaN fallback also writes 0.
                    If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                        M_ProdCenaBezDDV = DG.Item(30, row).Value
                        M_Prod_CenaSODDV = DG.Item(31, row).Value
                    Else
                        M_ProdCenaBezDDV = M_Edin_Cena_Bez_DDV
                        M_Prod_CenaSODDV = M_edin_cena_So_DDV
                    End If

                    M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                    ' The sale-side amounts of the rate are fixed at 0 for this prefix, whatever
                    ' the sale prices are, so columns 21 and 22 always hold 0.
                    M_DDVEdinCena_Izlez = 0
                    M_DDV_Iznos_Izlez = 0
                    M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                    If Double.IsInfinity((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) Then
                        M_Marza_Pos = M_ProdCenaBezDDV
                    ElseIf Double.IsNaN((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) Then
                        M_Marza_Pos = M_ProdCenaBezDDV
                    Else
                        M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV
                    End If

                    DG.Item(4, row).Value = NUmDec2(M_kolicina, 3)
                    DG.Item(5, row).Value = NUmDec2(M_cena_bez_DDV, 3)
                    DG.Item(6, row).Value = NUmDec2(M_Cena_SO_DDV, 3)
                    DG.Item(7, row).Value = NUmDec2(M_Rabatposto, 3)
                    DG.Item(8, row).Value = NUmDec2(M_Rabatden, 3)
                    DG.Item(9, row).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 3)
                    DG.Item(10, row).Value = NUmDec2(M_edin_cena_So_DDV, 3)
                    DG.Item(11, row).Value = NUmDec2(M_Iznos_BezDDV, 3)
                    DG.Item(12, row).Value = NUmDec2(M_Iznos_So_DDV, 3)
                    DG.Item(13, row).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 3)
                    DG.Item(14, row).Value = NUmDec2(M_DDV_Iznos_Vlezen, 3)

                    DG.Item(16, row).Value = NUmDec2(M_Marza_Pos, 3)
                    ' The margin amount is passed to NUmDec2 with 4 here, where every other column
                    ' and branch uses 3.
                    DG.Item(17, row).Value = NUmDec2(M_Marza_Den, 4)
                    DG.Item(18, row).Value = NUmDec2(M_ProdCenaBezDDV, 3)
                    DG.Item(19, row).Value = NUmDec2(M_Prod_CenaSODDV, 3)
                    DG.Item(20, row).Value = NUmDec2(M_Prod_IznosSoDDV, 3)
                    DG.Item(21, row).Value = NUmDec2(M_DDVEdinCena_Izlez, 3)
                    DG.Item(22, row).Value = NUmDec2(M_DDV_Iznos_Izlez, 3)
                    DG.Item(37, row).Value = NUmDec2(M_Troshok, 3)

                    If M_Marza_Den < 0 Then
                        DG.Item(16, row).Style.BackColor = Color.LightSalmon
                        DG.Item(17, row).Style.BackColor = Color.LightSalmon
                        DG.Item(18, row).Style.BackColor = Color.LightSalmon
                        DG.Item(19, row).Style.BackColor = Color.LightSalmon
                        DG.Item(20, row).Style.BackColor = Color.LightSalmon
                        DG.Item(21, row).Style.BackColor = Color.LightSalmon
                        DG.Item(22, row).Style.BackColor = Color.LightSalmon
                    Else
                        DG.Item(16, row).Style.BackColor = Color.LightGray
                        DG.Item(17, row).Style.BackColor = Color.LightGray
                        DG.Item(18, row).Style.BackColor = Color.LightGray
                        DG.Item(19, row).Style.BackColor = Color.LightGray
                        DG.Item(20, row).Style.BackColor = Color.LightGray
                        DG.Item(21, row).Style.BackColor = Color.LightGray
                        DG.Item(22, row).Style.BackColor = Color.LightGray
                    End If
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
            ElseIf Par_Pr82 = "633" Then
                ' Prefix 633 reads its inputs exactly as 660 does; the difference lies in the unit
                ' price with rate below.
                Try
                    M_Stapka_DDV = DG.Item(15, row).Value
                    If Opt_DobDDV.Value = 0 Then
                        M_cena_bez_DDV = NotNUmber(DG.Item(6, row).Value, 0)
                    Else
                        M_cena_bez_DDV = NotNUmber(DG.Item(5, row).Value, 0)
                    End If
                    M_Troshok = NotNUmber(DG.Item(37, row).Value, 0)
                    M_kolicina = NotNUmber(DG.Item(4, row).Value, 0)
                    M_Rabatposto = NotNUmber(DG.Item(7, row).Value, 0)


                    M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                    If Opt_DobDDV.Value = 0 Then
                        M_Cena_SO_DDV = M_cena_bez_DDV
                    Else
                        M_Cena_SO_DDV = M_cena_bez_DDV * (1 + M_Stapka_DDV / 100)
                    End If

                    M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden + M_Troshok
                    ' The unit price with rate is built from the undiscounted net price, without
                    ' the extra cost. With net 100, 10 percent discount, extra cost 5 and rate 18,
                    ' it is 118 here while column 9 holds 95. With Opt_DobDDV at 0, it equals the
                    ' undiscounted net price of 100.
                    If Opt_DobDDV.Value = 0 Then
                        M_edin_cena_So_DDV = M_cena_bez_DDV
                    Else
                        M_edin_cena_So_DDV = M_cena_bez_DDV * (M_Stapka_DDV / 100) + M_cena_bez_DDV
                    End If

                    ' The totals still use the unit cost, so column 12 is 95 × 1.18 × quantity and
                    ' does not equal column 10 times quantity.
                    M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                    If Opt_DobDDV.Value = 0 Then
                        M_Iznos_So_DDV = M_Iznos_BezDDV
                    Else
                        M_Iznos_So_DDV = M_Iznos_BezDDV * (M_Stapka_DDV / 100) + M_Iznos_BezDDV
                    End If

                    If Opt_DobDDV.Value = 0 Then
                        M_DDV_Ed_Cena_Vlezen = 0
                    Else
                        M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                    End If
                    M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                    ' When the sale prices follow the cost, the sale net takes 95 but the sale
                    ' price with rate takes the undiscounted 118 from above. The margin is then 0,
                    ' while column 20 becomes 118 × quantity and column 19 shows 118.
                    If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                        M_ProdCenaBezDDV = DG.Item(30, row).Value
                        M_Prod_CenaSODDV = DG.Item(31, row).Value
                    Else
                        M_ProdCenaBezDDV = M_Edin_Cena_Bez_DDV
                        M_Prod_CenaSODDV = M_edin_cena_So_DDV
                    End If
                    M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                    ' As with 660, columns 21 and 22 are set to 0 here.
                    M_DDVEdinCena_Izlez = 0
                    M_DDV_Iznos_Izlez = 0
                    M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                    If Double.IsInfinity((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) Then
                        M_Marza_Pos = M_ProdCenaBezDDV
                    ElseIf Double.IsNaN((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) Then
                        M_Marza_Pos = M_ProdCenaBezDDV
                    Else
                        M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV
                    End If

                    DG.Item(4, row).Value = NUmDec2(M_kolicina, 3)
                    DG.Item(5, row).Value = NUmDec2(M_cena_bez_DDV, 3)
                    DG.Item(6, row).Value = NUmDec2(M_Cena_SO_DDV, 3)
                    DG.Item(7, row).Value = NUmDec2(M_Rabatposto, 3)
                    DG.Item(8, row).Value = NUmDec2(M_Rabatden, 3)
                    DG.Item(9, row).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 3)
                    DG.Item(10, row).Value = NUmDec2(M_edin_cena_So_DDV, 3)
                    DG.Item(11, row).Value = NUmDec2(M_Iznos_BezDDV, 3)
                    DG.Item(12, row).Value = NUmDec2(M_Iznos_So_DDV, 3)
                    DG.Item(13, row).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 3)
                    DG.Item(14, row).Value = NUmDec2(M_DDV_Iznos_Vlezen, 3)

                    DG.Item(16, row).Value = NUmDec2(M_Marza_Pos, 3)
                    ' Unlike the 660 branch, the margin amount here is passed to NUmDec2 with 3.
                    DG.Item(17, row).Value = NUmDec2(M_Marza_Den, 3)
                    DG.Item(18, row).Value = NUmDec2(M_ProdCenaBezDDV, 3)
                    DG.Item(19, row).Value = NUmDec2(M_Prod_CenaSODDV, 3)
                    DG.Item(20, row).Value = NUmDec2(M_Prod_IznosSoDDV, 3)
                    DG.Item(21, row).Value = NUmDec2(M_DDVEdinCena_Izlez, 3)
                    DG.Item(22, row).Value = NUmDec2(M_DDV_Iznos_Izlez, 3)
                    DG.Item(37, row).Value = NUmDec2(M_Troshok, 3)

                    ' The shading rule is the same as in the other branches, so with sale prices
                    ' that follow the cost the margin of 0 always gives gray.
                    If M_Marza_Den < 0 Then
                        DG.Item(16, row).Style.BackColor = Color.LightSalmon
                        DG.Item(17, row).Style.BackColor = Color.LightSalmon
                        DG.Item(18, row).Style.BackColor = Color.LightSalmon
                        DG.Item(19, row).Style.BackColor = Color.LightSalmon
                        DG.Item(20, row).Style.BackColor = Color.LightSalmon
                        DG.Item(21, row).Style.BackColor = Color.LightSalmon
                        DG.Item(22, row).Style.BackColor = Color.LightSalmon
                    Else
                        DG.Item(16, row).Style.BackColor = Color.LightGray
                        DG.Item(17, row).Style.BackColor = Color.LightGray
                        DG.Item(18, row).Style.BackColor = Color.LightGray
                        DG.Item(19, row).Style.BackColor = Color.LightGray
                        DG.Item(20, row).Style.BackColor = Color.LightGray
                        DG.Item(21, row).Style.BackColor = Color.LightGray
                        DG.Item(22, row).Style.BackColor = Color.LightGray
                    End If
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
            End If

        End If

    End Sub


End Class
