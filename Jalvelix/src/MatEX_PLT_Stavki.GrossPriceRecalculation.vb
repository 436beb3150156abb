' Recomputes one grid row's purchase and sale figures after its inputs change. It reads the VAT
' rate, gross price, quantity, discount percent and sale prices from fixed column indexes of DG,
' then derives the net price, discount, unit and line amounts, input and output VAT, and margin.
' It writes these back to the row and shades the margin and sale columns LightSalmon when the
' money margin is negative. Which formulas apply depends on the BUTIK program type, Firma_EdbMK,
' the first three characters of Par_Pr1, Opt_DobDDV and Prg_Odluka_Zadolzenie. Intermediate
' results sit in M_ variables declared outside this method, so after a call they hold the last row
' computed. Option Compare Text makes the text comparisons here, including the BUTIK test and the
' column 32 match, ignore case.
Option Compare Text

Partial Public Class MatEX_PLT_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Row is the index of the edited row in DG, and the code reads and writes columns 4 to 32 of
    ''' it. Results go only into DG cell values, cell back colours and the shared M_ variables. Each
    ''' calculation sits in a Try whose Catch is empty, so an exception while reading or writing a
    ''' cell stops that branch silently. Cells already written keep their new values, and the rest
    ''' keep their old ones.
    ''' </summary>
    Public Sub Matematika_6_PLT(ByVal Row As Integer)


        ' With Option Compare Text this test matches BUTIK in any letter case. The retail branch
        ' ignores Par_Pr1 entirely, unlike the Select Case below.
        If My.MySettings.Default.Prg_llojProgrami = "BUTIK" Then
            Try
                ' This column 32 value is the key used after the row is computed, to find other
                ' rows that must receive the same prices.
                Dim TekstPomosna As String = NotNull(DG.Item(32, Row).Value, "")
                ' In the retail branch the rate from column 15 is used only when Firma_EdbMK is 1.
                ' Otherwise the rate is forced to 0, so every "with VAT" figure equals its net
                ' counterpart and input VAT is 0.
                If My.MySettings.Default.Firma_EdbMK = 1 Then
                    M_Stapka_DDV = DG.Item(15, Row).Value
                Else
                    M_Stapka_DDV = 0
                End If
                ' These cells are assigned as they stand, without the NotNUmber defaulting used in
                ' the other branches. A value that cannot be converted raises into the empty Catch
                ' and leaves the row untouched.
                M_Cena_SO_DDV = DG.Item(6, Row).Value
                M_kolicina = DG.Item(4, Row).Value
                M_Rabatposto = DG.Item(7, Row).Value
                M_ProdCenaBezDDV = DG.Item(30, Row).Value
                M_Prod_CenaSODDV = DG.Item(31, Row).Value


                ' Column 6 is treated as gross, and VAT is stripped by dividing by 1 plus
                ' rate/100. For example, 236 at rate 18 gives 236 / 1.18 = 200, while rate 0
                ' leaves the price unchanged.
                M_cena_bez_DDV = M_Cena_SO_DDV / (M_Stapka_DDV / 100 + 1)
                ' The discount is taken from the net price, not the gross. For example, 5 percent
                ' of 200 is 10, leaving a discounted unit net price of 190.
                M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100 + 1)
                ' Line amounts are quantity times the discounted unit price. With 3 units at 190
                ' the net amount is 570, and VAT at 18 then makes it 570 × 1.18 = 672.6.
                M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                M_Iznos_So_DDV = M_Iznos_BezDDV * (M_Stapka_DDV / 100 + 1)
                ' Input VAT per unit is the discounted net price times the rate: 190 × 0.18 =
                ' 34.2, or 102.6 for 3 units.
                M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                ' The sale side uses the entered sale prices from columns 30 and 31 unchanged.
                ' Output VAT is their difference, so it is not recomputed from the rate. For
                ' example, 295 − 250 gives 45 per unit, 135 for 3 units, and a sale amount of 885.
                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                ' The money margin compares the sale net price with the discounted purchase net
                ' price: 250 − 190 = 60.
                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                ' The percentage margin is relative to the purchase unit price: (25000 − 19000) /
                ' 190 = 31.579. When the purchase unit price is 0, the sale net price itself is
                ' stored instead, so no division by zero takes place.
                If M_Edin_Cena_Bez_DDV = 0 Then M_Marza_Pos = M_ProdCenaBezDDV Else M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV

                ' Every derived value is written back through NUmDec2 with 3. Column 5 gets the
                ' undiscounted net price and columns 18 and 19 repeat the sale prices from 30 and
                ' 31. Column 15 and columns 30 to 32 are read but not written.
                DG.Item(4, Row).Value = NUmDec2(M_kolicina, 3)
                DG.Item(5, Row).Value = NUmDec2(M_cena_bez_DDV, 3)
                DG.Item(6, Row).Value = NUmDec2(M_Cena_SO_DDV, 3)
                DG.Item(7, Row).Value = NUmDec2(M_Rabatposto, 3)
                DG.Item(8, Row).Value = NUmDec2(M_Rabatden, 3)
                DG.Item(9, Row).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 3)
                DG.Item(10, Row).Value = NUmDec2(M_edin_cena_So_DDV, 3)
                DG.Item(11, Row).Value = NUmDec2(M_Iznos_BezDDV, 3)
                DG.Item(12, Row).Value = NUmDec2(M_Iznos_So_DDV, 3)
                DG.Item(13, Row).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 3)
                DG.Item(14, Row).Value = NUmDec2(M_DDV_Iznos_Vlezen, 3)
                DG.Item(16, Row).Value = NUmDec2(M_Marza_Pos, 3)
                DG.Item(17, Row).Value = NUmDec2(M_Marza_Den, 3)
                DG.Item(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 3)
                DG.Item(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 3)
                DG.Item(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 3)
                DG.Item(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 3)
                DG.Item(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 3)

                ' Only columns 16 to 22, the margin and sale figures, are coloured. A negative
                ' money margin gives LightSalmon, and zero or positive gives LightGray, which also
                ' clears an earlier warning colour.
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

                ' Rows that share the edited row's column 32 value are kept in step. Each matching
                ' row takes the edited row's net price, discount percent, rate and sale prices,
                ' but keeps its own quantity. The edited row matches itself and is recomputed with
                ' the same figures.
                For x = 0 To DG.Rows.Count - 1
                    ' The IsNumeric guard means rows with an empty or non-numeric key are never
                    ' linked, even if the edited row's key is also empty.
                    If IsNumeric(DG.Item(32, x).Value) Then
                        If NotNull(DG.Item(32, x).Value, "") = TekstPomosna Then
                            ' Only the quantity comes from the matched row. M_cena_bez_DDV,
                            ' M_Rabatposto, M_Stapka_DDV and the sale prices still hold the edited
                            ' row's values from above.
                            M_kolicina = DG.Item(4, x).Value

                            ' The discount is recomputed from the edited row's net price and
                            ' percent, so it is identical for every linked row.
                            M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                            ' The gross price is rebuilt from the net price, which reproduces the
                            ' edited row's column 6 value before it is written to the linked row.
                            ' For example, 200 × 1.18 = 236.
                            M_Cena_SO_DDV = M_cena_bez_DDV * (M_Stapka_DDV / 100 + 1)
                            ' The per-unit discount is subtracted from the unit price. Example:
                            ' price 100, 10 percent gives 100 − 10 = 90.
                            M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                            ' The price with VAT follows from the discounted unit price. Example
                            ' with rate 18: 90 × 1.18 = 106.2.
                            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100 + 1)
                            ' Only the amounts change between linked rows, because they scale with
                            ' each row's own quantity. For example, 2 units at 190 give 380 net.
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                            ' Here the gross amount is built from the gross unit price rather than
                            ' from the net amount. Both give the same figure, for example 224.2 ×
                            ' 2 = 448.4 = 380 × 1.18.
                            M_Iznos_So_DDV = M_edin_cena_So_DDV * M_kolicina
                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                            ' The sale amount and output VAT use the edited row's sale prices
                            ' times the linked row's quantity, for example 295 × 2 = 590.
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            ' If the division is done in Double, a zero purchase unit price yields
                            ' infinity, or NaN when the sale price is also 0, rather than an
                            ' error. Both cases fall back to the sale net price, matching the zero
                            ' test used for the edited row.
                            If Double.IsInfinity((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) = True Then
                                M_Marza_Pos = M_ProdCenaBezDDV
                            Else
                                If Double.IsNaN((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) = True Then
                                    M_Marza_Pos = M_ProdCenaBezDDV
                                Else
                                    M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV
                                End If
                            End If

                            ' Writes the same column set as for the edited row, but into row x.
                            ' Any exception here ends the whole loop through the outer empty
                            ' Catch.
                            DG.Item(4, x).Value = NUmDec2(M_kolicina, 3)
                            DG.Item(5, x).Value = NUmDec2(M_cena_bez_DDV, 3)
                            DG.Item(6, x).Value = NUmDec2(M_Cena_SO_DDV, 3)
                            DG.Item(7, x).Value = NUmDec2(M_Rabatposto, 3)
                            DG.Item(8, x).Value = NUmDec2(M_Rabatden, 3)
                            DG.Item(9, x).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 3)
                            DG.Item(10, x).Value = NUmDec2(M_edin_cena_So_DDV, 3)
                            DG.Item(11, x).Value = NUmDec2(M_Iznos_BezDDV, 3)
                            DG.Item(12, x).Value = NUmDec2(M_Iznos_So_DDV, 3)
                            DG.Item(13, x).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 3)
                            DG.Item(14, x).Value = NUmDec2(M_DDV_Iznos_Vlezen, 3)
                            DG.Item(16, x).Value = NUmDec2(M_Marza_Pos, 3)
                            DG.Item(17, x).Value = NUmDec2(M_Marza_Den, 3)
                            DG.Item(18, x).Value = NUmDec2(M_ProdCenaBezDDV, 3)
                            DG.Item(19, x).Value = NUmDec2(M_Prod_CenaSODDV, 3)
                            DG.Item(20, x).Value = NUmDec2(M_Prod_IznosSoDDV, 3)
                            DG.Item(21, x).Value = NUmDec2(M_DDVEdinCena_Izlez, 3)
                            DG.Item(22, x).Value = NUmDec2(M_DDV_Iznos_Izlez, 3)

                            ' Linked rows get the same LightSalmon or LightGray shading rule,
                            ' based on the margin just computed for them.
                            If M_Marza_Den < 0 Then
                                DG.Item(16, x).Style.BackColor = Color.LightSalmon
                                DG.Item(17, x).Style.BackColor = Color.LightSalmon

                                DG.Item(18, x).Style.BackColor = Color.LightSalmon
                                DG.Item(19, x).Style.BackColor = Color.LightSalmon
                                DG.Item(20, x).Style.BackColor = Color.LightSalmon
                                DG.Item(21, x).Style.BackColor = Color.LightSalmon
                                DG.Item(22, x).Style.BackColor = Color.LightSalmon

                            Else
                                DG.Item(16, x).Style.BackColor = Color.LightGray
                                DG.Item(17, x).Style.BackColor = Color.LightGray

                                DG.Item(18, x).Style.BackColor = Color.LightGray
                                DG.Item(19, x).Style.BackColor = Color.LightGray
                                DG.Item(20, x).Style.BackColor = Color.LightGray
                                DG.Item(21, x).Style.BackColor = Color.LightGray
                                DG.Item(22, x).Style.BackColor = Color.LightGray
                            End If
                        End If
                    End If
                Next
            Catch ex As Exception
            End Try
        Else
            ' Outside the retail program the branch depends on Firma_EdbMK. Values other than 0
            ' and 1 match no Case, so the row is left unchanged.
            Select Case My.MySettings.Default.Firma_EdbMK
                Case 0 'glavna kniga firma ne e vo ddv
                    ' An empty Par_Pr1 also equals vbNullString in a Visual Basic string
                    ' comparison, so either case leaves the row untouched.
                    If Par_Pr1 = vbNullString Then
                        Exit Sub
                    Else
                        ' Par_Pr1 must have at least three characters here. This Substring sits
                        ' outside the Try blocks, so a shorter value raises to the caller. A 663
                        ' prefix selects the branch that keeps the entered sale prices and
                        ' computes output VAT from them.
                        If Par_Pr1.Substring(0, 3) = "663" Then
                            Try
                                ' Each cell goes through NotNUmber with a default of 0. The rate
                                ' is taken from column 15 even in this Firma_EdbMK 0 case, unlike
                                ' the retail branch, which forces it to 0.
                                M_Stapka_DDV = NotNUmber(DG.Item(15, Row).Value, 0)
                                M_Cena_SO_DDV = NotNUmber(DG.Item(6, Row).Value, 0)
                                M_kolicina = NotNUmber(DG.Item(4, Row).Value, 0)
                                M_Rabatposto = NotNUmber(DG.Item(7, Row).Value, 0)
                                M_ProdCenaBezDDV = NotNUmber(DG.Item(30, Row).Value, 0)
                                M_Prod_CenaSODDV = NotNUmber(DG.Item(31, Row).Value, 0)


                                ' The formulas match the retail branch. For example, 236 at rate
                                ' 18 with 5 percent discount gives a net price of 200, a discount
                                ' of 10, a unit price of 190 and a gross unit price of 224.2.
                                M_cena_bez_DDV = M_Cena_SO_DDV / (M_Stapka_DDV / 100 + 1)
                                M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                                M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                                M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100 + 1)
                                M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                                M_Iznos_So_DDV = M_Iznos_BezDDV * (M_Stapka_DDV / 100 + 1)
                                M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                                M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                                M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                                M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                                ' A zero purchase unit price makes the quotient infinite, or NaN
                                ' when the sale price is also 0. Either way the sale net price is
                                ' stored as the percentage instead.
                                If Double.IsInfinity((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) = True Then
                                    M_Marza_Pos = M_ProdCenaBezDDV
                                Else
                                    If Double.IsNaN((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) = True Then
                                        M_Marza_Pos = M_ProdCenaBezDDV
                                    Else
                                        M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV
                                    End If
                                End If

                                ' Writes back the same columns as the retail branch. No other rows
                                ' are touched in this or any later branch.
                                DG.Item(4, Row).Value = NUmDec2(M_kolicina, 3)
                                DG.Item(5, Row).Value = NUmDec2(M_cena_bez_DDV, 3)
                                DG.Item(6, Row).Value = NUmDec2(M_Cena_SO_DDV, 3)
                                DG.Item(7, Row).Value = NUmDec2(M_Rabatposto, 3)
                                DG.Item(8, Row).Value = NUmDec2(M_Rabatden, 3)
                                DG.Item(9, Row).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 3)
                                DG.Item(10, Row).Value = NUmDec2(M_edin_cena_So_DDV, 3)
                                DG.Item(11, Row).Value = NUmDec2(M_Iznos_BezDDV, 3)
                                DG.Item(12, Row).Value = NUmDec2(M_Iznos_So_DDV, 3)
                                DG.Item(13, Row).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 3)
                                DG.Item(14, Row).Value = NUmDec2(M_DDV_Iznos_Vlezen, 3)
                                DG.Item(16, Row).Value = NUmDec2(M_Marza_Pos, 3)
                                DG.Item(17, Row).Value = NUmDec2(M_Marza_Den, 3)
                                DG.Item(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 3)
                                DG.Item(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 3)
                                DG.Item(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 3)
                                DG.Item(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 3)
                                DG.Item(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 3)

                                ' Negative money margin turns columns 16 to 22 LightSalmon.
                                ' Otherwise they become LightGray.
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
                        Else

                            ' The 660 prefix, marked in transit, differs from 663 in two ways.
                            ' Output VAT is always 0, and the sale prices may be replaced by the
                            ' purchase prices.
                            If Par_Pr1.Substring(0, 3) = "660" Then ' Vo tranzit
                                Try
                                    ' Only the purchase-side inputs are read first, because the
                                    ' sale prices depend on the purchase results computed below.
                                    M_Stapka_DDV = NotNUmber(DG.Item(15, Row).Value, 0)
                                    M_Cena_SO_DDV = NotNUmber(DG.Item(6, Row).Value, 0)
                                    M_kolicina = NotNUmber(DG.Item(4, Row).Value, 0)
                                    M_Rabatposto = NotNUmber(DG.Item(7, Row).Value, 0)

                                    M_cena_bez_DDV = M_Cena_SO_DDV / (M_Stapka_DDV / 100 + 1)
                                    M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                                    M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                                    M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100 + 1)
                                    M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                                    M_Iznos_So_DDV = M_Iznos_BezDDV * (M_Stapka_DDV / 100 + 1)
                                    M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                                    M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                                    ' When Prg_Odluka_Zadolzenie is 0 the sale prices come from
                                    ' columns 30 and 31. Otherwise they are set to the discounted
                                    ' purchase unit prices. That gives a money margin of 0, for
                                    ' example sale net 190 against purchase 190, and the row stays
                                    ' LightGray.
                                    If My.MySettings.Default.Prg_Odluka_Zadolzenie = 0 Then
                                        M_ProdCenaBezDDV = NotNUmber(DG.Item(30, Row).Value, 0)
                                        M_Prod_CenaSODDV = NotNUmber(DG.Item(31, Row).Value, 0)
                                    Else
                                        M_ProdCenaBezDDV = M_Edin_Cena_Bez_DDV
                                        M_Prod_CenaSODDV = M_edin_cena_So_DDV
                                    End If


                                    M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                                    ' Output VAT is zeroed here regardless of any difference
                                    ' between the sale prices with and without VAT.
                                    M_DDVEdinCena_Izlez = 0
                                    M_DDV_Iznos_Izlez = 0
                                    M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                                    ' When the sale prices equal the purchase prices the
                                    ' percentage is 0 / 190 = 0. A zero purchase price gives NaN
                                    ' and falls back to the sale net price, which is then also 0.
                                    If Double.IsInfinity((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) = True Then
                                        M_Marza_Pos = M_ProdCenaBezDDV
                                    Else
                                        If Double.IsNaN((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) = True Then
                                            M_Marza_Pos = M_ProdCenaBezDDV
                                        Else
                                            M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV
                                        End If
                                    End If


                                    ' Columns 21 and 22 receive the zeroed output VAT. The other
                                    ' columns are written as in the 663 branch.
                                    DG.Item(4, Row).Value = NUmDec2(M_kolicina, 3)
                                    DG.Item(5, Row).Value = NUmDec2(M_cena_bez_DDV, 3)
                                    DG.Item(6, Row).Value = NUmDec2(M_Cena_SO_DDV, 3)
                                    DG.Item(7, Row).Value = NUmDec2(M_Rabatposto, 3)
                                    DG.Item(8, Row).Value = NUmDec2(M_Rabatden, 3)
                                    DG.Item(9, Row).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 3)
                                    DG.Item(10, Row).Value = NUmDec2(M_edin_cena_So_DDV, 3)
                                    DG.Item(11, Row).Value = NUmDec2(M_Iznos_BezDDV, 3)
                                    DG.Item(12, Row).Value = NUmDec2(M_Iznos_So_DDV, 3)
                                    DG.Item(13, Row).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 3)
                                    DG.Item(14, Row).Value = NUmDec2(M_DDV_Iznos_Vlezen, 3)
                                    DG.Item(16, Row).Value = NUmDec2(M_Marza_Pos, 3)
                                    DG.Item(17, Row).Value = NUmDec2(M_Marza_Den, 3)
                                    DG.Item(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 3)
                                    DG.Item(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 3)
                                    DG.Item(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 3)
                                    DG.Item(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 3)
                                    DG.Item(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 3)

                                    ' Same colouring rule as the other branches, driven by the
                                    ' money margin.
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
                            Else
                                ' Any other three-character prefix runs the same calculation as
                                ' the 660 branch: rate applied, sale prices chosen by
                                ' Prg_Odluka_Zadolzenie, and output VAT 0.
                                Try
                                    M_Stapka_DDV = NotNUmber(DG.Item(15, Row).Value, 0)
                                    M_Cena_SO_DDV = NotNUmber(DG.Item(6, Row).Value, 0)
                                    M_kolicina = NotNUmber(DG.Item(4, Row).Value, 0)
                                    M_Rabatposto = NotNUmber(DG.Item(7, Row).Value, 0)

                                    M_cena_bez_DDV = M_Cena_SO_DDV / (M_Stapka_DDV / 100 + 1)
                                    M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                                    M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                                    M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100 + 1)
                                    M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                                    M_Iznos_So_DDV = M_Iznos_BezDDV * (M_Stapka_DDV / 100 + 1)
                                    M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                                    M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                                    ' As in the 660 branch, a non-zero Prg_Odluka_Zadolzenie makes
                                    ' the sale prices equal the purchase prices, so the margin is
                                    ' 0.
                                    If My.MySettings.Default.Prg_Odluka_Zadolzenie = 0 Then
                                        M_ProdCenaBezDDV = NotNUmber(DG.Item(30, Row).Value, 0)
                                        M_Prod_CenaSODDV = NotNUmber(DG.Item(31, Row).Value, 0)
                                    Else
                                        M_ProdCenaBezDDV = M_Edin_Cena_Bez_DDV
                                        M_Prod_CenaSODDV = M_edin_cena_So_DDV
                                    End If

                                    ' The sale amount uses whichever sale gross price was chosen,
                                    ' for example 224.2 × 3 = 672.6 when it mirrors the purchase
                                    ' price.
                                    M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                                    M_DDVEdinCena_Izlez = 0
                                    M_DDV_Iznos_Izlez = 0
                                    M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                                    If Double.IsInfinity((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) = True Then
                                        M_Marza_Pos = M_ProdCenaBezDDV
                                    Else
                                        If Double.IsNaN((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) = True Then
                                            M_Marza_Pos = M_ProdCenaBezDDV
                                        Else
                                            M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV
                                        End If
                                    End If

                                    ' Same write-back as the 660 branch, with columns 21 and 22 at
                                    ' 0.
                                    DG.Item(4, Row).Value = NUmDec2(M_kolicina, 3)
                                    DG.Item(5, Row).Value = NUmDec2(M_cena_bez_DDV, 3)
                                    DG.Item(6, Row).Value = NUmDec2(M_Cena_SO_DDV, 3)
                                    DG.Item(7, Row).Value = NUmDec2(M_Rabatposto, 3)
                                    DG.Item(8, Row).Value = NUmDec2(M_Rabatden, 3)
                                    DG.Item(9, Row).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 3)
                                    DG.Item(10, Row).Value = NUmDec2(M_edin_cena_So_DDV, 3)
                                    DG.Item(11, Row).Value = NUmDec2(M_Iznos_BezDDV, 3)
                                    DG.Item(12, Row).Value = NUmDec2(M_Iznos_So_DDV, 3)
                                    DG.Item(13, Row).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 3)
                                    DG.Item(14, Row).Value = NUmDec2(M_DDV_Iznos_Vlezen, 3)
                                    DG.Item(16, Row).Value = NUmDec2(M_Marza_Pos, 3)
                                    DG.Item(17, Row).Value = NUmDec2(M_Marza_Den, 3)
                                    DG.Item(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 3)
                                    DG.Item(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 3)
                                    DG.Item(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 3)
                                    DG.Item(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 3)
                                    DG.Item(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 3)

                                    ' The row turns LightSalmon only when the entered sale net
                                    ' price is below the discounted purchase price.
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
                            End If
                        End If

                    End If

                ' For Firma_EdbMK 1 the calculation also depends on Opt_DobDDV, which decides
                ' whether column 6 already includes VAT.
                Case 1 'firma e vo ddv

                    ' Empty Par_Pr1 leaves the row unchanged, as in Case 0. The Substring below
                    ' needs at least three characters and is not inside a Try.
                    If Par_Pr1 = vbNullString Then
                        Exit Sub
                    Else
                        ' The 663 prefix again keeps the entered sale prices from columns 30 and
                        ' 31 and computes output VAT from their difference.
                        If Par_Pr1.Substring(0, 3) = "663" Then
                            Try
                                M_Stapka_DDV = NotNUmber(DG.Item(15, Row).Value, 0)
                                M_Cena_SO_DDV = NotNUmber(DG.Item(6, Row).Value, 0)
                                M_kolicina = NotNUmber(DG.Item(4, Row).Value, 0)
                                M_Rabatposto = NotNUmber(DG.Item(7, Row).Value, 0)
                                M_ProdCenaBezDDV = NotNUmber(DG.Item(30, Row).Value, 0)
                                M_Prod_CenaSODDV = NotNUmber(DG.Item(31, Row).Value, 0)
                                ' When Opt_DobDDV.Value is 0, column 6 is taken as already net and
                                ' no VAT is stripped. For example, 236 stays 236, a 5 percent
                                ' discount gives 11.8, and the unit price is 224.2.
                                If Opt_DobDDV.Value = 0 Then
                                    M_cena_bez_DDV = M_Cena_SO_DDV
                                Else
                                    M_cena_bez_DDV = M_Cena_SO_DDV / (M_Stapka_DDV / 100 + 1)
                                End If
                                M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                                M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                                ' With Opt_DobDDV.Value 0 the "with VAT" unit price equals the net
                                ' one, so 224.2 stays 224.2. Otherwise the rate is added back: 190
                                ' × 1.18 = 224.2.
                                If Opt_DobDDV.Value = 0 Then
                                    M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV
                                Else
                                    M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100 + 1)
                                End If
                                M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                                ' The gross amount follows the same rule: unchanged when
                                ' Opt_DobDDV.Value is 0, otherwise net amount times 1 plus
                                ' rate/100.
                                If Opt_DobDDV.Value = 0 Then
                                    M_Iznos_So_DDV = M_Iznos_BezDDV
                                Else
                                    M_Iznos_So_DDV = M_Iznos_BezDDV * (M_Stapka_DDV / 100 + 1)
                                End If
                                ' Input VAT is 0 when Opt_DobDDV.Value is 0, even if column 15
                                ' holds a rate. The line total below then becomes 0 as well.
                                If Opt_DobDDV.Value = 0 Then
                                    M_DDV_Ed_Cena_Vlezen = 0
                                Else
                                    M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                                End If
                                M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                                ' Output VAT still comes from the entered sale prices and is
                                ' independent of Opt_DobDDV. For example, 295 − 250 = 45 per unit.
                                M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                                M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                                ' The margin compares the sale net price with the purchase unit
                                ' price as computed under Opt_DobDDV. With Opt_DobDDV at 0 and a
                                ' sale net price of 250, the purchase unit price is 224.2 and the
                                ' margin is 25.8, or 11.508 percent.
                                If Double.IsInfinity((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) = True Then
                                    M_Marza_Pos = M_ProdCenaBezDDV
                                Else
                                    If Double.IsNaN((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) = True Then
                                        M_Marza_Pos = M_ProdCenaBezDDV
                                    Else
                                        M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV
                                    End If
                                End If

                                ' Writes back the same column set as every other branch.
                                DG.Item(4, Row).Value = NUmDec2(M_kolicina, 3)
                                DG.Item(5, Row).Value = NUmDec2(M_cena_bez_DDV, 3)
                                DG.Item(6, Row).Value = NUmDec2(M_Cena_SO_DDV, 3)
                                DG.Item(7, Row).Value = NUmDec2(M_Rabatposto, 3)
                                DG.Item(8, Row).Value = NUmDec2(M_Rabatden, 3)
                                DG.Item(9, Row).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 3)
                                DG.Item(10, Row).Value = NUmDec2(M_edin_cena_So_DDV, 3)
                                DG.Item(11, Row).Value = NUmDec2(M_Iznos_BezDDV, 3)
                                DG.Item(12, Row).Value = NUmDec2(M_Iznos_So_DDV, 3)
                                DG.Item(13, Row).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 3)
                                DG.Item(14, Row).Value = NUmDec2(M_DDV_Iznos_Vlezen, 3)
                                DG.Item(16, Row).Value = NUmDec2(M_Marza_Pos, 3)
                                DG.Item(17, Row).Value = NUmDec2(M_Marza_Den, 3)
                                DG.Item(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 3)
                                DG.Item(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 3)
                                DG.Item(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 3)
                                DG.Item(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 3)
                                DG.Item(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 3)

                                ' A negative money margin marks columns 16 to 22 LightSalmon.
                                ' Otherwise they are set to LightGray.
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

                        Else

                            ' Every prefix other than 663 in Case 1 lands here, with no separate
                            ' 660 test. The Opt_DobDDV handling is combined with the sale-price
                            ' choice used for 660 in Case 0.
                            Try
                                M_Stapka_DDV = NotNUmber(DG.Item(15, Row).Value, 0)
                                M_Cena_SO_DDV = NotNUmber(DG.Item(6, Row).Value, 0)
                                M_kolicina = NotNUmber(DG.Item(4, Row).Value, 0)
                                M_Rabatposto = NotNUmber(DG.Item(7, Row).Value, 0)

                                ' The same Opt_DobDDV rule as the 663 branch decides whether
                                ' column 6 is treated as net or as gross.
                                If Opt_DobDDV.Value = 0 Then
                                    M_cena_bez_DDV = M_Cena_SO_DDV
                                Else
                                    M_cena_bez_DDV = M_Cena_SO_DDV / (M_Stapka_DDV / 100 + 1)
                                End If
                                M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                                M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                                If Opt_DobDDV.Value = 0 Then
                                    M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV
                                Else
                                    M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100 + 1)
                                End If
                                M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                                If Opt_DobDDV.Value = 0 Then
                                    M_Iznos_So_DDV = M_Iznos_BezDDV
                                Else
                                    M_Iznos_So_DDV = M_Iznos_BezDDV * (M_Stapka_DDV / 100 + 1)
                                End If
                                If Opt_DobDDV.Value = 0 Then
                                    M_DDV_Ed_Cena_Vlezen = 0
                                Else
                                    M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                                End If
                                M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                                ' The sale prices come from columns 30 and 31 only when
                                ' Prg_Odluka_Zadolzenie is 0. Otherwise they copy the purchase
                                ' unit prices, which already reflect the Opt_DobDDV choice.
                                If My.MySettings.Default.Prg_Odluka_Zadolzenie = 0 Then
                                    M_ProdCenaBezDDV = NotNUmber(DG.Item(30, Row).Value, 0)
                                    M_Prod_CenaSODDV = NotNUmber(DG.Item(31, Row).Value, 0)
                                Else
                                    M_ProdCenaBezDDV = M_Edin_Cena_Bez_DDV
                                    M_Prod_CenaSODDV = M_edin_cena_So_DDV
                                End If

                                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                                ' Output VAT is forced to 0 here, as in the non-663 branches of
                                ' Case 0.
                                M_DDVEdinCena_Izlez = 0
                                M_DDV_Iznos_Izlez = 0
                                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                                ' A zero purchase unit price produces infinity or NaN, so the sale
                                ' net price is stored as the percentage.
                                If Double.IsInfinity((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) = True Then
                                    M_Marza_Pos = M_ProdCenaBezDDV
                                Else
                                    If Double.IsNaN((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) = True Then
                                        M_Marza_Pos = M_ProdCenaBezDDV
                                    Else
                                        M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV
                                    End If
                                End If

                                ' Writes back the same columns as the other branches, with the
                                ' output VAT columns at 0.
                                DG.Item(4, Row).Value = NUmDec2(M_kolicina, 3)
                                DG.Item(5, Row).Value = NUmDec2(M_cena_bez_DDV, 3)
                                DG.Item(6, Row).Value = NUmDec2(M_Cena_SO_DDV, 3)
                                DG.Item(7, Row).Value = NUmDec2(M_Rabatposto, 3)
                                DG.Item(8, Row).Value = NUmDec2(M_Rabatden, 3)
                                DG.Item(9, Row).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 3)
                                DG.Item(10, Row).Value = NUmDec2(M_edin_cena_So_DDV, 3)
                                DG.Item(11, Row).Value = NUmDec2(M_Iznos_BezDDV, 3)
                                DG.Item(12, Row).Value = NUmDec2(M_Iznos_So_DDV, 3)
                                DG.Item(13, Row).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 3)
                                DG.Item(14, Row).Value = NUmDec2(M_DDV_Iznos_Vlezen, 3)
                                DG.Item(16, Row).Value = NUmDec2(M_Marza_Pos, 3)
                                DG.Item(17, Row).Value = NUmDec2(M_Marza_Den, 3)
                                DG.Item(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 3)
                                DG.Item(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 3)
                                DG.Item(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 3)
                                DG.Item(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 3)
                                DG.Item(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 3)

                                ' The shading uses the money margin just computed. When the sale
                                ' prices copy the purchase prices, the margin is 0 and the row
                                ' stays LightGray.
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

                        End If
                    End If

            End Select
        End If

    End Sub

End Class
