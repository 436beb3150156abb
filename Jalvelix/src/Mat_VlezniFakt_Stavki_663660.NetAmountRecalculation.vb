' Recalculates one row of the grid DG from the row's own cells and writes the derived prices, DDV
' values and Marza values back into that row. The only method picks a formula set from
' My.Settings.Firma_EdbMK (0 or 1) and from the first three characters of Pr1 ("663" or "660");
' any other combination leaves the row untouched. Results pass through M_ variables that are not
' locals of the method, so their values outlive each call. In the 0/"663" branch the M_Marza_Pos
' value left from an earlier call drives the selling price. Cells 16 to 22 are tinted LightSalmon
' when M_Marza_Den is negative and LightGray otherwise.
Option Compare Text
Partial Public Class Mat_VlezniFakt_Stavki_663660
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Row indexes DG.Rows; every cell access sits inside a Try, so an out-of-range Row is
    ''' swallowed and nothing changes. Cell 11 is the driving amount: the unit price in cell 5 is
    ''' derived from it, and editing cell 5 alone has no effect on the result.
    ''' </summary>
    Public Sub Matematika_DDVMK_11(Row As Integer)

        ' Only the values 0 and 1 have branches; any other setting value returns without touching
        ' the grid.
        Select Case My.Settings.Firma_EdbMK
            Case 0 'Golemo
                Dim Str As String
                ' In VB a String compared with = Nothing is also True for an empty string, so both
                ' a null and an empty Pr1 return here before any cell is read.
                If Pr1 = Nothing Then Exit Sub
                ' This Substring call is outside every Try, so a Pr1 shorter than three characters
                ' raises ArgumentOutOfRangeException to the caller.
                Str = Pr1.Substring(0, 3) 'zosto gledame 3


                Select Case Str
                    ' Full chain: the surcharge on the purchase side, a selling price built from
                    ' M_Marza_Pos, and Izlez values taken as cell 31 minus that price.
                    Case "663"
                        ' The empty Catch swallows any failure in this block, for example a cell
                        ' value that cannot convert to the target variable; cells written before
                        ' the failure keep their new values, and the rest stay as they were.
                        Try


                            ' Inputs come from cell 15 (used as a percent rate), cell 4 (the
                            ' divisor and multiplier for per-unit values), cell 7 (a percent taken
                            ' off the amount), cells 30 and 31, and cell 11 (the line amount).
                            M_Stapka_DDV = DG.Rows(Row).Cells(15).Value
                            M_kolicina = DG.Rows(Row).Cells(4).Value
                            M_Rabatposto = DG.Rows(Row).Cells(7).Value

                            ' In this branch the cell 30 value read here is replaced further down
                            ' by a price built from M_Marza_Pos, so cell 30 does not affect the
                            ' result; cell 31 is kept.
                            M_ProdCenaBezDDV = DG.Rows(Row).Cells(30).Value
                            M_Prod_CenaSODDV = DG.Rows(Row).Cells(31).Value

                            M_Iznos_BezDDV = DG.Rows(Row).Cells(11).Value


                            ' Worked example for every branch: cell 11 = 1000, cell 4 = 10, cell
                            ' 15 = 18, cell 7 = 5 gives M_cena_bez_DDV 100, M_Cena_SO_DDV 118,
                            ' M_Rabatden 50, M_Edin_Cena_Bez_DDV 95, M_DDV_Ed_Cena_Vlezen 17.1,
                            ' M_edin_cena_So_DDV 112.1 and M_DDV_Iznos_Vlezen 171. A cell 4 of
                            ' zero reaches this division.
                            M_cena_bez_DDV = M_Iznos_BezDDV / M_kolicina 'M_cena_bez_DDV
                            M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            ' The percent is taken from the whole line amount, not from the unit
                            ' price, so M_Rabatden is a money amount for the full line.
                            M_Rabatden = (M_Iznos_BezDDV * M_Rabatposto / 100) ' M_Rabatden
                            M_Edin_Cena_Bez_DDV = (M_Iznos_BezDDV - M_Rabatden) / M_kolicina 'M_Edin_Cena_Bez_DDV
                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV + M_DDV_Ed_Cena_Vlezen
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                            ' This sum (1171 in the example) is overwritten by the next line,
                            ' which multiplies the price before the discount: 118 × 10 = 1180.
                            ' Cell 12 therefore shows the figure before the discount, while cells
                            ' 10 and 14 are after it.
                            M_Iznos_So_DDV = M_DDV_Iznos_Vlezen + M_Iznos_BezDDV
                            'Poradimasoddve za da e nemao griska vo soddv
                            M_Iznos_So_DDV = M_Cena_SO_DDV * M_kolicina
                            ' M_Marza_Pos here is whatever the variable held when the method was
                            ' entered, not a cell value. With 20 and the example, M_ProdCenaBezDDV
                            ' = 95 × 20 / 100 + 95 = 114.
                            M_ProdCenaBezDDV = ((M_Edin_Cena_Bez_DDV * M_Marza_Pos) / 100) + M_Edin_Cena_Bez_DDV
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' With cell 31 = 134.52 this gives 20.52 per unit, 205.2 for the line,
                            ' and M_Prod_IznosSoDDV 1345.2.
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                            ' Example: 114 − 95 = 19, a positive M_Marza_Den, so the row is tinted
                            ' LightGray.
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            ' Because it is recomputed from the price just built, the incoming
                            ' percent comes back unchanged ((11400 − 9500) / 95 = 20) and carries
                            ' into the next call. The divisor is zero when cell 7 is 100 or cell
                            ' 11 is 0.
                            M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV

                            ' Every result, including the input cells 4, 7 and 11 written back
                            ' here, is stored as the value NUmDec2 returns when given 4.
                            DG.Rows(Row).Cells(4).Value = NUmDec2(M_kolicina, 4)


                            ' Cells 5 and 6 hold the per-unit values before the discount, cell 8
                            ' the discount money, cells 9 and 10 the per-unit values after the
                            ' discount, and cells 12 to 14 the line amounts. Cells 16 to 22 take
                            ' the Marza and Prod values.
                            DG.Rows(Row).Cells(5).Value = NUmDec2(M_cena_bez_DDV, 4)
                            DG.Rows(Row).Cells(6).Value = NUmDec2(M_Cena_SO_DDV, 4)

                            DG.Rows(Row).Cells(7).Value = NUmDec2(M_Rabatposto, 4)
                            DG.Rows(Row).Cells(8).Value = NUmDec2(M_Rabatden, 4)
                            DG.Rows(Row).Cells(9).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                            DG.Rows(Row).Cells(10).Value = NUmDec2(M_edin_cena_So_DDV, 4)
                            DG.Rows(Row).Cells(11).Value = NUmDec2(M_Iznos_BezDDV, 4)
                            DG.Rows(Row).Cells(12).Value = NUmDec2(M_Iznos_So_DDV, 4)
                            DG.Rows(Row).Cells(13).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                            DG.Rows(Row).Cells(14).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)

                            DG.Rows(Row).Cells(16).Value = NUmDec2(M_Marza_Pos, 4)
                            DG.Rows(Row).Cells(17).Value = NUmDec2(M_Marza_Den, 4)
                            DG.Rows(Row).Cells(18).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                            DG.Rows(Row).Cells(19).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            DG.Rows(Row).Cells(20).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                            DG.Rows(Row).Cells(21).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            DG.Rows(Row).Cells(22).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)

                            ' Only a strictly negative M_Marza_Den gives LightSalmon; zero counts
                            ' as non-negative. Both branches set a colour, so a row that was
                            ' tinted LightSalmon goes back to LightGray once a recalculation makes
                            ' the margin non-negative.
                            If M_Marza_Den < 0 Then
                                DG.Rows(Row).Cells(16).Style.BackColor = Drawing.Color.LightSalmon
                                DG.Rows(Row).Cells(17).Style.BackColor = Drawing.Color.LightSalmon
                                DG.Rows(Row).Cells(18).Style.BackColor = Drawing.Color.LightSalmon
                                DG.Rows(Row).Cells(19).Style.BackColor = Drawing.Color.LightSalmon
                                DG.Rows(Row).Cells(20).Style.BackColor = Drawing.Color.LightSalmon
                                DG.Rows(Row).Cells(21).Style.BackColor = Drawing.Color.LightSalmon
                                DG.Rows(Row).Cells(22).Style.BackColor = Drawing.Color.LightSalmon
                            Else
                                DG.Rows(Row).Cells(16).Style.BackColor = Drawing.Color.LightGray
                                DG.Rows(Row).Cells(17).Style.BackColor = Drawing.Color.LightGray
                                DG.Rows(Row).Cells(18).Style.BackColor = Drawing.Color.LightGray
                                DG.Rows(Row).Cells(19).Style.BackColor = Drawing.Color.LightGray
                                DG.Rows(Row).Cells(20).Style.BackColor = Drawing.Color.LightGray
                                DG.Rows(Row).Cells(21).Style.BackColor = Drawing.Color.LightGray
                                DG.Rows(Row).Cells(22).Style.BackColor = Drawing.Color.LightGray
                            End If

                        Catch ex As Exception


                        End Try

                    ' Uses the same purchase-side chain as "663", but keeps M_ProdCenaBezDDV from
                    ' cell 30 and sets both Izlez values to zero.
                    Case "660"
                        Try


                            M_Stapka_DDV = DG.Rows(Row).Cells(15).Value
                            M_kolicina = DG.Rows(Row).Cells(4).Value
                            M_Rabatposto = DG.Rows(Row).Cells(7).Value

                            M_ProdCenaBezDDV = DG.Rows(Row).Cells(30).Value
                            M_Prod_CenaSODDV = DG.Rows(Row).Cells(31).Value

                            M_Iznos_BezDDV = DG.Rows(Row).Cells(11).Value


                            M_cena_bez_DDV = M_Iznos_BezDDV / M_kolicina 'M_cena_bez_DDV
                            M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            M_Rabatden = (M_Iznos_BezDDV * M_Rabatposto / 100) ' M_Rabatden
                            M_Edin_Cena_Bez_DDV = (M_Iznos_BezDDV - M_Rabatden) / M_kolicina 'M_Edin_Cena_Bez_DDV
                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV + M_DDV_Ed_Cena_Vlezen
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                            M_Iznos_So_DDV = M_DDV_Iznos_Vlezen + M_Iznos_BezDDV
                            'Poradimasoddve za da e nemao griska vo soddv
                            M_Iznos_So_DDV = M_Cena_SO_DDV * M_kolicina
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' Set to zero whatever cells 30 and 31 hold, so cells 21 and 22 always
                            ' show 0 for this prefix.
                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0
                            ' Example: cell 30 = 90 with M_Edin_Cena_Bez_DDV 95 gives M_Marza_Den
                            ' −5 and M_Marza_Pos (9000 − 9500) / 95 ≈ −5.2632, so cells 16 to 22
                            ' turn LightSalmon.
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            ' This overwrites the M_Marza_Pos value that persists between calls,
                            ' and a later settings-0 "663" call uses that value as its markup.
                            M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV

                            DG.Rows(Row).Cells(4).Value = NUmDec2(M_kolicina, 4)


                            DG.Rows(Row).Cells(5).Value = NUmDec2(M_cena_bez_DDV, 4)
                            DG.Rows(Row).Cells(6).Value = NUmDec2(M_Cena_SO_DDV, 4)

                            DG.Rows(Row).Cells(7).Value = NUmDec2(M_Rabatposto, 4)
                            DG.Rows(Row).Cells(8).Value = NUmDec2(M_Rabatden, 4)
                            DG.Rows(Row).Cells(9).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                            DG.Rows(Row).Cells(10).Value = NUmDec2(M_edin_cena_So_DDV, 4)
                            DG.Rows(Row).Cells(11).Value = NUmDec2(M_Iznos_BezDDV, 4)
                            DG.Rows(Row).Cells(12).Value = NUmDec2(M_Iznos_So_DDV, 4)
                            DG.Rows(Row).Cells(13).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                            DG.Rows(Row).Cells(14).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)

                            DG.Rows(Row).Cells(16).Value = NUmDec2(M_Marza_Pos, 4)
                            DG.Rows(Row).Cells(17).Value = NUmDec2(M_Marza_Den, 4)
                            DG.Rows(Row).Cells(18).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                            DG.Rows(Row).Cells(19).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            DG.Rows(Row).Cells(20).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                            DG.Rows(Row).Cells(21).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            DG.Rows(Row).Cells(22).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)

                            If M_Marza_Den < 0 Then
                                DG.Rows(Row).Cells(16).Style.BackColor = Drawing.Color.LightSalmon
                                DG.Rows(Row).Cells(17).Style.BackColor = Drawing.Color.LightSalmon
                                DG.Rows(Row).Cells(18).Style.BackColor = Drawing.Color.LightSalmon
                                DG.Rows(Row).Cells(19).Style.BackColor = Drawing.Color.LightSalmon
                                DG.Rows(Row).Cells(20).Style.BackColor = Drawing.Color.LightSalmon
                                DG.Rows(Row).Cells(21).Style.BackColor = Drawing.Color.LightSalmon
                                DG.Rows(Row).Cells(22).Style.BackColor = Drawing.Color.LightSalmon
                            Else
                                DG.Rows(Row).Cells(16).Style.BackColor = Drawing.Color.LightGray
                                DG.Rows(Row).Cells(17).Style.BackColor = Drawing.Color.LightGray
                                DG.Rows(Row).Cells(18).Style.BackColor = Drawing.Color.LightGray
                                DG.Rows(Row).Cells(19).Style.BackColor = Drawing.Color.LightGray
                                DG.Rows(Row).Cells(20).Style.BackColor = Drawing.Color.LightGray
                                DG.Rows(Row).Cells(21).Style.BackColor = Drawing.Color.LightGray
                                DG.Rows(Row).Cells(22).Style.BackColor = Drawing.Color.LightGray
                            End If

                        Catch ex As Exception


                        End Try


                    ' Other prefixes compute nothing and leave cells, colours and the M_ variables
                    ' as they were.
                    Case Else

                End Select

            ' Differs from settings 0 only in the "663" branch: Opt_Dob_ddv there decides whether
            ' the surcharge is applied, and the selling price comes from cell 30 rather than from
            ' M_Marza_Pos.
            Case 1 'Dolno
                Dim Str As String
                ' Same empty-or-null guard and three-character prefix rule as the settings 0
                ' branch, with the same exception for a short Pr1.
                If Pr1 = Nothing Then Exit Sub
                Str = Pr1.Substring(0, 3) 'zosto gledame 3


                Select Case Str
                    Case "663"
                        Try


                            M_Stapka_DDV = DG.Rows(Row).Cells(15).Value
                            M_kolicina = DG.Rows(Row).Cells(4).Value
                            M_Rabatposto = DG.Rows(Row).Cells(7).Value

                            ' Unlike the settings-0 "663" branch, this cell 30 value is kept, so
                            ' M_Marza_Pos below is derived from the cells and not from the
                            ' previous call.
                            M_ProdCenaBezDDV = DG.Rows(Row).Cells(30).Value
                            M_Prod_CenaSODDV = DG.Rows(Row).Cells(31).Value

                            M_Iznos_BezDDV = DG.Rows(Row).Cells(11).Value


                            M_cena_bez_DDV = M_Iznos_BezDDV / M_kolicina 'M_cena_bez_DDV
                            ' Only an Opt_Dob_ddv.Value of exactly 1 applies the surcharge. Any
                            ' other value makes M_Cena_SO_DDV equal M_cena_bez_DDV, so in the
                            ' example it stays at 100.
                            If Opt_Dob_ddv.Value = 1 Then
                                M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            Else
                                M_Cena_SO_DDV = M_cena_bez_DDV
                            End If

                            M_Rabatden = (M_Iznos_BezDDV * M_Rabatposto / 100) ' M_Rabatden
                            M_Edin_Cena_Bez_DDV = (M_Iznos_BezDDV - M_Rabatden) / M_kolicina 'M_Edin_Cena_Bez_DDV
                            ' The same option gates the per-unit surcharge. When it is not 1,
                            ' M_DDV_Ed_Cena_Vlezen is 0, so M_edin_cena_So_DDV is 95,
                            ' M_DDV_Iznos_Vlezen is 0 and cell 12 becomes 100 × 10 = 1000.
                            If Opt_Dob_ddv.Value = 1 Then
                                M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            Else
                                M_DDV_Ed_Cena_Vlezen = 0
                            End If

                            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV + M_DDV_Ed_Cena_Vlezen
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                            M_Iznos_So_DDV = M_DDV_Iznos_Vlezen + M_Iznos_BezDDV
                            'Poradimasoddve za da e nemao griska vo soddv
                            M_Iznos_So_DDV = M_Cena_SO_DDV * M_kolicina
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' The Izlez values depend only on cells 31 and 30 and ignore
                            ' Opt_Dob_ddv. With 134.52 and 114 the result is 20.52 per unit.
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                            ' Example: cell 30 = 114 against 95 gives M_Marza_Den 19 and
                            ' M_Marza_Pos 20. The divisor is zero under the same conditions as in
                            ' the settings 0 branch.
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV

                            DG.Rows(Row).Cells(4).Value = NUmDec2(M_kolicina, 4)


                            DG.Rows(Row).Cells(5).Value = NUmDec2(M_cena_bez_DDV, 4)
                            DG.Rows(Row).Cells(6).Value = NUmDec2(M_Cena_SO_DDV, 4)

                            DG.Rows(Row).Cells(7).Value = NUmDec2(M_Rabatposto, 4)
                            DG.Rows(Row).Cells(8).Value = NUmDec2(M_Rabatden, 4)
                            DG.Rows(Row).Cells(9).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                            DG.Rows(Row).Cells(10).Value = NUmDec2(M_edin_cena_So_DDV, 4)
                            DG.Rows(Row).Cells(11).Value = NUmDec2(M_Iznos_BezDDV, 4)
                            DG.Rows(Row).Cells(12).Value = NUmDec2(M_Iznos_So_DDV, 4)
                            DG.Rows(Row).Cells(13).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                            DG.Rows(Row).Cells(14).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)

                            DG.Rows(Row).Cells(16).Value = NUmDec2(M_Marza_Pos, 4)
                            DG.Rows(Row).Cells(17).Value = NUmDec2(M_Marza_Den, 4)
                            DG.Rows(Row).Cells(18).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                            DG.Rows(Row).Cells(19).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            DG.Rows(Row).Cells(20).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                            DG.Rows(Row).Cells(21).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            DG.Rows(Row).Cells(22).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)

                            If M_Marza_Den < 0 Then
                                DG.Rows(Row).Cells(16).Style.BackColor = Drawing.Color.LightSalmon
                                DG.Rows(Row).Cells(17).Style.BackColor = Drawing.Color.LightSalmon
                                DG.Rows(Row).Cells(18).Style.BackColor = Drawing.Color.LightSalmon
                                DG.Rows(Row).Cells(19).Style.BackColor = Drawing.Color.LightSalmon
                                DG.Rows(Row).Cells(20).Style.BackColor = Drawing.Color.LightSalmon
                                DG.Rows(Row).Cells(21).Style.BackColor = Drawing.Color.LightSalmon
                                DG.Rows(Row).Cells(22).Style.BackColor = Drawing.Color.LightSalmon
                            Else
                                DG.Rows(Row).Cells(16).Style.BackColor = Drawing.Color.LightGray
                                DG.Rows(Row).Cells(17).Style.BackColor = Drawing.Color.LightGray
                                DG.Rows(Row).Cells(18).Style.BackColor = Drawing.Color.LightGray
                                DG.Rows(Row).Cells(19).Style.BackColor = Drawing.Color.LightGray
                                DG.Rows(Row).Cells(20).Style.BackColor = Drawing.Color.LightGray
                                DG.Rows(Row).Cells(21).Style.BackColor = Drawing.Color.LightGray
                                DG.Rows(Row).Cells(22).Style.BackColor = Drawing.Color.LightGray
                            End If

                        Catch ex As Exception


                        End Try
                    ' Computes exactly as the settings-0 "660" branch. Opt_Dob_ddv is not
                    ' consulted, so the surcharge is always applied here.
                    Case "660"
                        Try


                            M_Stapka_DDV = DG.Rows(Row).Cells(15).Value

                            M_kolicina = DG.Rows(Row).Cells(4).Value


                            M_Rabatposto = DG.Rows(Row).Cells(7).Value

                            M_ProdCenaBezDDV = DG.Rows(Row).Cells(30).Value
                            M_Prod_CenaSODDV = DG.Rows(Row).Cells(31).Value

                            M_Iznos_BezDDV = DG.Rows(Row).Cells(11).Value


                            ' Even when Opt_Dob_ddv is not 1, this branch turns 100 into 118 with
                            ' a rate of 18.
                            M_cena_bez_DDV = M_Iznos_BezDDV / M_kolicina 'M_cena_bez_DDV
                            M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            M_Rabatden = (M_Iznos_BezDDV * M_Rabatposto / 100) ' M_Rabatden
                            M_Edin_Cena_Bez_DDV = (M_Iznos_BezDDV - M_Rabatden) / M_kolicina 'M_Edin_Cena_Bez_DDV
                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV + M_DDV_Ed_Cena_Vlezen
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                            M_Iznos_So_DDV = M_DDV_Iznos_Vlezen + M_Iznos_BezDDV
                            'Poradimasoddve za da e nemao griska vo soddv
                            M_Iznos_So_DDV = M_Cena_SO_DDV * M_kolicina
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' The Izlez values are forced to zero, as in the other "660" branch,
                            ' so cells 21 and 22 show 0.
                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0
                            ' This also replaces the persisted M_Marza_Pos that a later settings-0
                            ' "663" call would read.
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV

                            DG.Rows(Row).Cells(4).Value = NUmDec2(M_kolicina, 4)


                            DG.Rows(Row).Cells(5).Value = NUmDec2(M_cena_bez_DDV, 4)
                            DG.Rows(Row).Cells(6).Value = NUmDec2(M_Cena_SO_DDV, 4)

                            DG.Rows(Row).Cells(7).Value = NUmDec2(M_Rabatposto, 4)
                            DG.Rows(Row).Cells(8).Value = NUmDec2(M_Rabatden, 4)
                            DG.Rows(Row).Cells(9).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                            DG.Rows(Row).Cells(10).Value = NUmDec2(M_edin_cena_So_DDV, 4)
                            DG.Rows(Row).Cells(11).Value = NUmDec2(M_Iznos_BezDDV, 4)
                            DG.Rows(Row).Cells(12).Value = NUmDec2(M_Iznos_So_DDV, 4)
                            DG.Rows(Row).Cells(13).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                            DG.Rows(Row).Cells(14).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)

                            DG.Rows(Row).Cells(16).Value = NUmDec2(M_Marza_Pos, 4)
                            DG.Rows(Row).Cells(17).Value = NUmDec2(M_Marza_Den, 4)
                            DG.Rows(Row).Cells(18).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                            DG.Rows(Row).Cells(19).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            DG.Rows(Row).Cells(20).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                            DG.Rows(Row).Cells(21).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            DG.Rows(Row).Cells(22).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)

                            ' The tint follows the same rule as in the other branches: a negative
                            ' M_Marza_Den gives LightSalmon, and zero or more gives LightGray.
                            If M_Marza_Den < 0 Then
                                DG.Rows(Row).Cells(16).Style.BackColor = Drawing.Color.LightSalmon
                                DG.Rows(Row).Cells(17).Style.BackColor = Drawing.Color.LightSalmon
                                DG.Rows(Row).Cells(18).Style.BackColor = Drawing.Color.LightSalmon
                                DG.Rows(Row).Cells(19).Style.BackColor = Drawing.Color.LightSalmon
                                DG.Rows(Row).Cells(20).Style.BackColor = Drawing.Color.LightSalmon
                                DG.Rows(Row).Cells(21).Style.BackColor = Drawing.Color.LightSalmon
                                DG.Rows(Row).Cells(22).Style.BackColor = Drawing.Color.LightSalmon
                            Else
                                DG.Rows(Row).Cells(16).Style.BackColor = Drawing.Color.LightGray
                                DG.Rows(Row).Cells(17).Style.BackColor = Drawing.Color.LightGray
                                DG.Rows(Row).Cells(18).Style.BackColor = Drawing.Color.LightGray
                                DG.Rows(Row).Cells(19).Style.BackColor = Drawing.Color.LightGray
                                DG.Rows(Row).Cells(20).Style.BackColor = Drawing.Color.LightGray
                                DG.Rows(Row).Cells(21).Style.BackColor = Drawing.Color.LightGray
                                DG.Rows(Row).Cells(22).Style.BackColor = Drawing.Color.LightGray
                            End If


                        Catch ex As Exception


                        End Try


                    ' Unmatched prefixes leave the row and the M_ variables unchanged.
                    Case Else

                End Select
        End Select


    End Sub
End Class
