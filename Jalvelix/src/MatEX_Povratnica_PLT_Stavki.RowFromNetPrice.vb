' Option Compare Text makes this file's string comparisons ignore letter case, including the
' Select Case tests on the setting and on the Par_Pr1 prefix. The single method picks one of four
' formula sets. My.Settings.Firma_EdbMK chooses between "0" and "1", and the first three
' characters of Par_Pr1 choose between "663" and "660". The chosen set loads the row's inputs into
' the class-level Double fields, derives every other value from them, writes the results back and
' colors the markup cells by the sign of the margin. The setting decides how the gross unit price
' and gross total are formed, and the "660" prefix zeroes the two outgoing VAT cells.
Option Compare Text

Partial Public Class MatEX_Povratnica_PLT_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Scratch values for one recalculation. Every branch below assigns all nineteen of them before
    ''' reading any, so a successful call does not depend on what a previous call left here. A call
    ''' that fails part-way leaves partial values.
    ''' </summary>
    Dim M_cena_bez_DDV As Double
    Dim M_kolicina As Double
    Dim M_Rabatposto As Double
    Dim M_Iznos_So_DDV As Double
    Dim M_Rabatden As Double
    Dim M_edin_cena_So_DDV As Double
    Dim M_Edin_Cena_Bez_DDV As Double
    Dim M_Iznos_BezDDV As Double
    Dim M_DDV_Ed_Cena_Vlezen As Double
    Dim M_DDV_Iznos_Vlezen As Double
    Dim M_Stapka_DDV As Double
    Dim M_Marza_Pos As Double
    Dim M_Marza_Den As Double
    Dim M_ProdCenaBezDDV As Double
    Dim M_Prod_CenaSODDV As Double
    Dim M_Prod_IznosSoDDV As Double
    Dim M_DDVEdinCena_Izlez As Double
    Dim M_DDV_Iznos_Izlez As Double
    Dim M_Cena_SO_DDV As Double
    ''' <summary>
    ''' Recalculates one row of DG from quantity (cell 4), net price (5), discount percent (7), VAT
    ''' rate (15) and markup percent (16), writes the results to cells 4 to 14 and 17 to 22, and
    ''' colors cells 16 to 22. Row must be a valid row index. Any exception inside a Try, including
    ''' an out-of-range Row, is caught, shown and ends the recalculation.
    ''' </summary>
    Public Sub Matematika_DDVMK_4_5_7(ByVal Row As Integer)
        ' Only the values "0" and "1" are handled. Any other setting value falls through both
        ' cases and leaves the row unchanged without a message.
        Select Case My.Settings.Firma_EdbMK
            Case "0"
                ' In VB, comparing a String to Nothing with = is also true for an empty string, so
                ' both cases leave here before Substring runs.
                If Par_Pr1 = Nothing Then Exit Sub
                ' Only the first three characters choose the formula set, and any prefix other
                ' than 663 or 660 leaves the row unchanged. This Substring is outside the Try, so
                ' a Par_Pr1 shorter than three characters raises out of this method rather than
                ' reaching the message box.
                Select Case Par_Pr1.Substring(0, 3)
                    Case "663"
                        Try
                            ' Each cell Value is an Object converted implicitly to Double. An
                            ' empty cell holding Nothing reads as 0, while DBNull or non-numeric
                            ' text throws into the Catch below before anything is written.
                            M_Stapka_DDV = DG.Rows(Row).Cells(15).Value
                            M_cena_bez_DDV = DG.Rows(Row).Cells(5).Value
                            M_kolicina = DG.Rows(Row).Cells(4).Value
                            M_Rabatposto = DG.Rows(Row).Cells(7).Value
                            M_Marza_Pos = DG.Rows(Row).Cells(16).Value

                            ' The discount amount is per unit and is based on the undiscounted net
                            ' price: price 100 with 10 percent gives 10.
                            M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                            ' The gross list price comes before any discount: 100 at an 18 percent
                            ' rate gives 100 * 1.18 = 118.
                            M_Cena_SO_DDV = (M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1))
                            ' The per-unit discount is taken from each unit, at any quantity, as
                            ' in the other branches: price 100 with 10% gives 90 per unit, and
                            ' with 18% VAT 118 - 10 = 108.
                            M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                            M_edin_cena_So_DDV = M_Cena_SO_DDV - M_Rabatden
                            ' Totals are the unit values times quantity. With quantity 3 the net
                            ' total is 90 * 3 = 270 and the gross total is 108 * 3 = 324.
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * (M_kolicina)
                            M_Iznos_So_DDV = M_edin_cena_So_DDV * M_kolicina
                            ' Incoming VAT is charged on the discounted net unit price: 90 * 0.18
                            ' = 16.2 per unit, and 48.6 for quantity 3. Under setting "0", cell 10
                            ' minus cell 9 is 18 here, while cell 13 holds 16.2. The two match
                            ' only when the discount or the rate is zero.
                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                            ' The sale price adds the markup percent to the discounted net unit
                            ' price: 90 + 90 * 20 / 100 = 108. With 18 percent VAT that becomes
                            ' 127.44, or 382.32 for quantity 3. The outgoing VAT is then 19.44 per
                            ' unit and 58.32 in total.
                            M_ProdCenaBezDDV = ((M_Edin_Cena_Bez_DDV * M_Marza_Pos) / 100) + M_Edin_Cena_Bez_DDV
                            M_Prod_CenaSODDV = ((M_ProdCenaBezDDV * M_Stapka_DDV) / 100) + M_ProdCenaBezDDV
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            M_DDV_Iznos_Izlez = (M_DDVEdinCena_Izlez) * M_kolicina

                            ' The margin equals the discounted net price times the markup percent
                            ' over 100, here 108 - 90 = 18. When the net price is positive its
                            ' sign follows the markup percent.
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                            ' Writing cells 4, 5 and 7 back replaces what was typed there with the
                            ' converted Double, for example numeric text becomes a number. Cells
                            ' 15 and 16 are read but not rewritten. All four branches write the
                            ' same cells in the same order, so a change to the column layout must
                            ' be made in each of them.
                            DG.Rows(Row).Cells(4).Value = M_kolicina
                            DG.Rows(Row).Cells(5).Value = M_cena_bez_DDV
                            DG.Rows(Row).Cells(6).Value = M_Cena_SO_DDV
                            DG.Rows(Row).Cells(7).Value = M_Rabatposto
                            DG.Rows(Row).Cells(8).Value = M_Rabatden

                            DG.Rows(Row).Cells(9).Value = M_Edin_Cena_Bez_DDV
                            DG.Rows(Row).Cells(10).Value = M_edin_cena_So_DDV
                            DG.Rows(Row).Cells(11).Value = M_Iznos_BezDDV
                            DG.Rows(Row).Cells(12).Value = M_Iznos_So_DDV
                            DG.Rows(Row).Cells(13).Value = M_DDV_Ed_Cena_Vlezen
                            DG.Rows(Row).Cells(14).Value = M_DDV_Iznos_Vlezen

                            DG.Rows(Row).Cells(17).Value = M_Marza_Den
                            DG.Rows(Row).Cells(18).Value = M_ProdCenaBezDDV
                            DG.Rows(Row).Cells(19).Value = M_Prod_CenaSODDV
                            DG.Rows(Row).Cells(20).Value = M_Prod_IznosSoDDV
                            DG.Rows(Row).Cells(21).Value = M_DDVEdinCena_Izlez
                            DG.Rows(Row).Cells(22).Value = M_DDV_Iznos_Izlez

                            ' The markup input cell 16 is colored together with the results.
                            ' Exactly one of the two colors is always applied, so a row that moves
                            ' back to a non-negative margin loses its salmon color. A zero margin
                            ' counts as gray. A markup of -5 on a net price of 90 gives -4.5,
                            ' which is salmon.
                            If M_Marza_Den < 0 Then
                                DG.Rows(Row).Cells(16).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(17).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(18).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(19).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(20).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(21).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(22).Style.BackColor = Color.LightSalmon
                            Else
                                DG.Rows(Row).Cells(16).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(17).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(18).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(19).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(20).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(21).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(22).Style.BackColor = Color.LightGray
                            End If
                        Catch ex As Exception
                            ' Only the message is shown. Cells assigned before the failing
                            ' statement keep their new values, later cells keep their old ones,
                            ' and the fields keep whatever was computed so far.
                            MessageBox.Show(ex.Message)
                        End Try
                    ' Under setting "0" this set repeats the 663 formulas and differs only in the
                    ' outgoing VAT values.
                    Case "660"
                        Try
                            M_Stapka_DDV = DG.Rows(Row).Cells(15).Value
                            M_cena_bez_DDV = DG.Rows(Row).Cells(5).Value
                            M_kolicina = DG.Rows(Row).Cells(4).Value
                            M_Rabatposto = DG.Rows(Row).Cells(7).Value
                            M_Marza_Pos = DG.Rows(Row).Cells(16).Value

                            M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100

                            ' The parentheses around 1 change nothing. This is the same 1 +
                            ' rate/100 factor as in the 663 case.
                            M_Cena_SO_DDV = (M_cena_bez_DDV * ((M_Stapka_DDV / 100) + (1)))
                            M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                            M_edin_cena_So_DDV = M_Cena_SO_DDV - M_Rabatden

                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                            M_Iznos_So_DDV = M_edin_cena_So_DDV * M_kolicina

                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * (M_kolicina)

                            M_ProdCenaBezDDV = ((M_Edin_Cena_Bez_DDV * M_Marza_Pos) / 100) + M_Edin_Cena_Bez_DDV
                            M_Prod_CenaSODDV = ((M_ProdCenaBezDDV * (M_Stapka_DDV / 100))) + M_ProdCenaBezDDV
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * (M_kolicina)
                            ' The two outgoing VAT cells are set to zero, although the sale price
                            ' with VAT in cell 19 still includes VAT. In the running example cell
                            ' 19 holds 127.44 while cell 21 holds 0.
                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0

                            ' The margin does not involve VAT, so it and the cell colors come out
                            ' the same as in the 663 case for the same inputs.
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                            DG.Rows(Row).Cells(4).Value = M_kolicina
                            DG.Rows(Row).Cells(5).Value = M_cena_bez_DDV
                            DG.Rows(Row).Cells(6).Value = M_Cena_SO_DDV
                            DG.Rows(Row).Cells(7).Value = M_Rabatposto
                            DG.Rows(Row).Cells(8).Value = M_Rabatden

                            DG.Rows(Row).Cells(9).Value = M_Edin_Cena_Bez_DDV
                            DG.Rows(Row).Cells(10).Value = M_edin_cena_So_DDV
                            DG.Rows(Row).Cells(11).Value = M_Iznos_BezDDV
                            DG.Rows(Row).Cells(12).Value = M_Iznos_So_DDV
                            DG.Rows(Row).Cells(13).Value = M_DDV_Ed_Cena_Vlezen
                            DG.Rows(Row).Cells(14).Value = M_DDV_Iznos_Vlezen

                            DG.Rows(Row).Cells(17).Value = M_Marza_Den
                            DG.Rows(Row).Cells(18).Value = M_ProdCenaBezDDV
                            DG.Rows(Row).Cells(19).Value = M_Prod_CenaSODDV
                            DG.Rows(Row).Cells(20).Value = M_Prod_IznosSoDDV
                            DG.Rows(Row).Cells(21).Value = M_DDVEdinCena_Izlez
                            DG.Rows(Row).Cells(22).Value = M_DDV_Iznos_Izlez

                            If M_Marza_Den < 0 Then
                                DG.Rows(Row).Cells(16).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(17).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(18).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(19).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(20).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(21).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(22).Style.BackColor = Color.LightSalmon
                            Else
                                DG.Rows(Row).Cells(16).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(17).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(18).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(19).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(20).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(21).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(22).Style.BackColor = Color.LightGray
                            End If
                        Catch ex As Exception
                            MessageBox.Show(ex.Message)
                        End Try

                End Select



            ' Setting "1" differs from "0" only in cells 10 and 12. Here VAT is added to the
            ' discounted net values instead of subtracting the net discount from the gross list
            ' price.
            Case "1"
                If Par_Pr1 = Nothing Then Exit Sub
                Select Case Par_Pr1.Substring(0, 3)
                    Case "663"
                        Try
                            M_Stapka_DDV = DG.Rows(Row).Cells(15).Value
                            M_cena_bez_DDV = DG.Rows(Row).Cells(5).Value
                            M_kolicina = DG.Rows(Row).Cells(4).Value
                            M_Rabatposto = DG.Rows(Row).Cells(7).Value
                            M_Marza_Pos = DG.Rows(Row).Cells(16).Value

                            M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                            M_Cena_SO_DDV = (M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1))
                            M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                            ' VAT is applied to the discounted net price: 90 + 90 * 18 / 100 =
                            ' 106.2, compared with 108 under setting "0". As a result, cell 10
                            ' minus cell 9 equals the incoming VAT per unit in cell 13.
                            M_edin_cena_So_DDV = ((M_Edin_Cena_Bez_DDV * M_Stapka_DDV) / 100) + M_Edin_Cena_Bez_DDV
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                            ' The gross total is built from the net total rather than from cell 10
                            ' times quantity: 270 + 270 * 18 / 100 = 318.6. That equals 106.2 * 3
                            ' apart from floating-point rounding.
                            M_Iznos_So_DDV = ((M_Iznos_BezDDV * M_Stapka_DDV) / 100) + M_Iznos_BezDDV
                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                            M_ProdCenaBezDDV = ((M_Edin_Cena_Bez_DDV * M_Marza_Pos) / 100) + M_Edin_Cena_Bez_DDV
                            M_Prod_CenaSODDV = ((M_ProdCenaBezDDV * M_Stapka_DDV) / 100) + M_ProdCenaBezDDV
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            ' The outgoing VAT is taken as the difference between the two sale
                            ' prices, so it stays consistent with cells 18 and 19: 127.44 - 108 =
                            ' 19.44.
                            M_DDV_Iznos_Izlez = (M_DDVEdinCena_Izlez) * M_kolicina

                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                            DG.Rows(Row).Cells(4).Value = M_kolicina
                            DG.Rows(Row).Cells(5).Value = M_cena_bez_DDV
                            DG.Rows(Row).Cells(6).Value = M_Cena_SO_DDV
                            DG.Rows(Row).Cells(7).Value = M_Rabatposto
                            DG.Rows(Row).Cells(8).Value = M_Rabatden

                            DG.Rows(Row).Cells(9).Value = M_Edin_Cena_Bez_DDV
                            DG.Rows(Row).Cells(10).Value = M_edin_cena_So_DDV
                            DG.Rows(Row).Cells(11).Value = M_Iznos_BezDDV
                            DG.Rows(Row).Cells(12).Value = M_Iznos_So_DDV
                            DG.Rows(Row).Cells(13).Value = M_DDV_Ed_Cena_Vlezen
                            DG.Rows(Row).Cells(14).Value = M_DDV_Iznos_Vlezen

                            DG.Rows(Row).Cells(17).Value = M_Marza_Den
                            DG.Rows(Row).Cells(18).Value = M_ProdCenaBezDDV
                            DG.Rows(Row).Cells(19).Value = M_Prod_CenaSODDV
                            DG.Rows(Row).Cells(20).Value = M_Prod_IznosSoDDV
                            DG.Rows(Row).Cells(21).Value = M_DDVEdinCena_Izlez
                            DG.Rows(Row).Cells(22).Value = M_DDV_Iznos_Izlez

                            If M_Marza_Den < 0 Then
                                DG.Rows(Row).Cells(16).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(17).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(18).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(19).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(20).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(21).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(22).Style.BackColor = Color.LightSalmon
                            Else
                                DG.Rows(Row).Cells(16).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(17).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(18).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(19).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(20).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(21).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(22).Style.BackColor = Color.LightGray
                            End If
                        Catch ex As Exception
                            MessageBox.Show(ex.Message)
                        End Try
                    ' Under setting "1" this set repeats the 663 formulas of this setting and
                    ' differs only in the zeroed outgoing VAT.
                    Case "660"
                        Try
                            M_Stapka_DDV = DG.Rows(Row).Cells(15).Value
                            M_cena_bez_DDV = DG.Rows(Row).Cells(5).Value
                            M_kolicina = DG.Rows(Row).Cells(4).Value
                            M_Rabatposto = DG.Rows(Row).Cells(7).Value
                            M_Marza_Pos = DG.Rows(Row).Cells(16).Value

                            M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                            M_Cena_SO_DDV = (M_cena_bez_DDV * ((M_Stapka_DDV / 100) + (1)))
                            M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                            ' This applies the rate divided by 100 first, but it gives the same
                            ' value as the 663 case of this setting: 90 * 0.18 + 90 = 106.2.
                            M_edin_cena_So_DDV = (M_Edin_Cena_Bez_DDV * ((M_Stapka_DDV / 100))) + M_Edin_Cena_Bez_DDV
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                            ' The gross total is again built from the net total, so it matches
                            ' cell 10 times quantity apart from rounding.
                            M_Iznos_So_DDV = (M_Iznos_BezDDV * ((M_Stapka_DDV / 100))) + M_Iznos_BezDDV

                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * (M_kolicina)

                            M_ProdCenaBezDDV = ((M_Edin_Cena_Bez_DDV * M_Marza_Pos) / 100) + M_Edin_Cena_Bez_DDV
                            M_Prod_CenaSODDV = ((M_ProdCenaBezDDV * M_Stapka_DDV) / 100) + M_ProdCenaBezDDV
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * (M_kolicina)
                            ' These are zeroed as in the "0"/"660" case, while cell 19 still holds
                            ' the VAT-inclusive sale price.
                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0

                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                            DG.Rows(Row).Cells(4).Value = M_kolicina
                            DG.Rows(Row).Cells(5).Value = M_cena_bez_DDV
                            DG.Rows(Row).Cells(6).Value = M_Cena_SO_DDV
                            DG.Rows(Row).Cells(7).Value = M_Rabatposto
                            DG.Rows(Row).Cells(8).Value = M_Rabatden

                            DG.Rows(Row).Cells(9).Value = M_Edin_Cena_Bez_DDV
                            DG.Rows(Row).Cells(10).Value = M_edin_cena_So_DDV
                            DG.Rows(Row).Cells(11).Value = M_Iznos_BezDDV
                            DG.Rows(Row).Cells(12).Value = M_Iznos_So_DDV
                            DG.Rows(Row).Cells(13).Value = M_DDV_Ed_Cena_Vlezen
                            DG.Rows(Row).Cells(14).Value = M_DDV_Iznos_Vlezen

                            DG.Rows(Row).Cells(17).Value = M_Marza_Den
                            DG.Rows(Row).Cells(18).Value = M_ProdCenaBezDDV
                            DG.Rows(Row).Cells(19).Value = M_Prod_CenaSODDV
                            DG.Rows(Row).Cells(20).Value = M_Prod_IznosSoDDV
                            DG.Rows(Row).Cells(21).Value = M_DDVEdinCena_Izlez
                            DG.Rows(Row).Cells(22).Value = M_DDV_Iznos_Izlez

                            ' The coloring rule is the same as in every other branch: a negative
                            ' margin turns cells 16 to 22 salmon, and anything else turns them
                            ' gray.
                            If M_Marza_Den < 0 Then
                                DG.Rows(Row).Cells(16).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(17).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(18).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(19).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(20).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(21).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(22).Style.BackColor = Color.LightSalmon
                            Else
                                DG.Rows(Row).Cells(16).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(17).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(18).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(19).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(20).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(21).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(22).Style.BackColor = Color.LightGray
                            End If
                        Catch ex As Exception
                            MessageBox.Show(ex.Message)
                        End Try
                End Select


        End Select

    End Sub

End Class
