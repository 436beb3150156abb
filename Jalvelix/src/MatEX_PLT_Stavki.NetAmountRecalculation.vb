' Recalculates the price, discount, VAT and margin cells of one grid row from the row's own
' quantity, discount, amount and VAT rate. It then colours the margin and sales cells by the sign
' of the money margin. Firma_EdbMK decides whether Opt_DobDDV can switch VAT off. The first three
' characters of Par_Pr1 decide whether output VAT is the gap between the sales prices in cells 30
' and 31 or is set to 0. Where output VAT is 0, Prg_Odluka_Zadolzenie decides whether sales prices
' are read from cells 30 and 31 or copied from the discounted purchase prices. Each branch
' computes every value into the M_ variables first and only then writes cells, so the steps inside
' a branch depend on running in their written order.
Option Compare Text

Imports System
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Imports System.Math
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

Partial Public Class MatEX_PLT_Stavki
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Recalculates one grid row from quantity (cell 4), discount percent (7), amount without VAT
    ''' before the discount (11) and VAT rate (15), then writes cells 4 to 14 and 16 to 22.
    ''' Firma_EdbMK values other than 0 and 1 leave the row unchanged.
    ''' </summary>
    Sub Matematika_DDVMK_11(ByVal Row As Integer)
        ' Each case guards on Par_Pr1 and then splits on its "663" prefix, so there are four
        ' branches. The four repeat the same read, compute, write and colour sequence, so a change
        ' to one shared formula has to be made in each branch that contains it.
        Select Case My.Settings.Firma_EdbMK

            ' Case 0 ignores Opt_DobDDV and always adds the VAT rate from cell 15.
            Case 0 '-----------  Gi zema cenite od tehnoredot-----------------
                ' In VB, = Nothing on a String is also true for an empty string, so both cases
                ' exit without touching the row.
                If Par_Pr1 = Nothing Then
                    ' Returning here writes nothing, so every cell, including the colours of cells
                    ' 16 to 22, keeps whatever an earlier pass left in it.
                    Exit Sub
                End If
                ' Substring(0, 3) throws when Par_Pr1 has fewer than three characters, and this
                ' test sits outside the Try, so that exception reaches the caller. Only this
                ' branch takes sales prices from cells 30/31 and computes output VAT; the other
                ' branch forces output VAT to 0.
                If Par_Pr1.Substring(0, 3) = "663" Then  'Mojot DDV
                    ' Any exception in this Try is caught without a message. Cells assigned before
                    ' the failing step keep their new values, and the cells after it keep their
                    ' old ones.
                    Try
                        ' All inputs are read before any cell is written, so the values used are
                        ' the ones the row held when the call began, not values this pass has
                        ' already replaced.
                        M_Stapka_DDV = NotNUmber(DG.Rows(Row).Cells(15).Value, 0)
                        M_kolicina = NotNUmber(DG.Rows(Row).Cells(4).Value, 0)
                        M_Rabatposto = NotNUmber(DG.Rows(Row).Cells(7).Value, 0)
                        M_ProdCenaBezDDV = NotNUmber(DG.Rows(Row).Cells(30).Value, 0)
                        M_Prod_CenaSODDV = NotNUmber(DG.Rows(Row).Cells(31).Value, 0)
                        M_Iznos_BezDDV = NotNUmber(DG.Rows(Row).Cells(11).Value, 0)
                        ' Double division does not throw, so a quantity of 0 is tested here and
                        ' gives a unit price of 0 instead of Infinity or NaN.
                        M_cena_bez_DDV = If(M_kolicina = 0, 0, M_Iznos_BezDDV / M_kolicina)
                        M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                        ' Discount is taken from the undiscounted unit price, and VAT is added
                        ' after it. Example: amount 100, quantity 4, rate 18 and discount 10 give
                        ' price 25, with VAT 29.5, discount 2.5, net unit 22.5, with VAT 26.55.
                        M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                        M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                        ' The unit price above has to be taken before this line overwrites the
                        ' amount. Dividing the reduced amount instead would apply the discount
                        ' twice: 90 / 4 = 22.5 would become the undiscounted price.
                        M_Iznos_BezDDV = M_Iznos_BezDDV - M_Rabatden * M_kolicina
                        M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * M_Stapka_DDV / 100 + M_Edin_Cena_Bez_DDV
                        ' Cell 11 is written back less the discount (100 less 4 * 2.5 = 90), so
                        ' the total with VAT and the input VAT below both rest on the
                        ' discounted price.
                        M_Iznos_So_DDV = M_Iznos_BezDDV * ((M_Stapka_DDV / 100) + 1)
                        ' Input VAT is taken on the discounted unit price: 22.5 * 18 / 100 = 4.05,
                        ' and 16.2 for four units. The net total of 90 plus 16.2 matches the 106.2
                        ' total with VAT.
                        M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * M_Stapka_DDV / 100
                        M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                        ' Only a sales total with VAT is kept: 35.4 * 4 = 141.6 goes to cell 20,
                        ' and no net sales total is written.
                        M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                        ' Output VAT per unit is the difference between the sales prices in cells
                        ' 31 and 30, not a rate applied here. For example, 35.4 and 30 give 5.4
                        ' per unit.
                        M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                        ' The output VAT total scales with quantity like the other totals, for
                        ' example 5.4 * 4 = 21.6 for cell 22.
                        M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                        M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                        ' Margin percent is relative to the discounted purchase price. Sale 30 and
                        ' cost 22.5 give 100 * 7.5 / 22.5 = 33.3333. A cost of 0 stores the net
                        ' sale price as the percent instead, as the other calculations do.
                        M_Marza_Pos = If(M_Edin_Cena_Bez_DDV = 0, M_ProdCenaBezDDV, ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV)
                        ' Input cells 4, 7 and 11 are written back along with the derived values;
                        ' cell 15 is only read.
                        DG.Rows(Row).Cells(4).Value = NUmDec2(M_kolicina, 4)
                        ' Cells 5 and 6 receive the unit prices before the discount, while cells 9
                        ' and 10 receive them after it. In the running example that is 25 and 29.5
                        ' against 22.5 and 26.55.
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
                        ' The test is strictly below zero, so a margin of exactly 0, as with sale
                        ' 22.5 against cost 22.5, keeps the gray colour.
                        If M_Marza_Den < 0 Then
                            ' Only the margin and sales columns 16 to 22 are coloured. Every
                            ' recalculation sets them to one colour or the other, so a corrected
                            ' row loses the salmon.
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
                    End Try
                Else
                    ' Unlike the "663" branch, a failure here is reported in a message box. The
                    ' method then returns with the cells written so far left as they are.
                    Try
                        M_Stapka_DDV = NotNUmber(DG.Rows(Row).Cells(15).Value, 0)
                        M_kolicina = NotNUmber(DG.Rows(Row).Cells(4).Value, 0)
                        M_Rabatposto = NotNUmber(DG.Rows(Row).Cells(7).Value, 0)
                        M_Iznos_BezDDV = NotNUmber(DG.Rows(Row).Cells(11).Value, 0)
                        ' With quantity 0, amount 100 and rate 18, cells 5 to 10 and 13 to 14
                        ' become 0. Cell 11 stays 100 because the discount times 0 removes
                        ' nothing, and cell 12 becomes 118.
                        M_cena_bez_DDV = If(M_kolicina = 0, 0, M_Iznos_BezDDV / M_kolicina)
                        M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                        M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                        M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                        M_Iznos_BezDDV = M_Iznos_BezDDV - M_Rabatden * M_kolicina
                        M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * M_Stapka_DDV / 100 + M_Edin_Cena_Bez_DDV
                        M_Iznos_So_DDV = M_Iznos_BezDDV * ((M_Stapka_DDV / 100) + 1)
                        M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * M_Stapka_DDV / 100
                        M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                        ' With Prg_Odluka_Zadolzenie other than 0, the sales prices equal the
                        ' discounted purchase prices, so both margins come out 0 and the cells
                        ' turn gray.
                        If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                            ' Cells 30 and 31 go through NotNUmber, so an empty or DBNull sales
                            ' price counts as 0.
                            M_ProdCenaBezDDV = NotNUmber(DG.Rows(Row).Cells(30).Value, 0)
                            M_Prod_CenaSODDV = NotNUmber(DG.Rows(Row).Cells(31).Value, 0)
                        Else
                            ' This copy needs the discounted prices computed above. That is why
                            ' this branch reads sales prices only after the discount step, while
                            ' the "663" branch reads cells 30 and 31 at the start.
                            M_ProdCenaBezDDV = M_Edin_Cena_Bez_DDV
                            M_Prod_CenaSODDV = M_edin_cena_So_DDV
                        End If
                        ' With copied prices the sales total equals the purchase total with VAT:
                        ' 26.55 * 4 = 106.2, the same as 90 * 1.18 in cell 12.
                        M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                        ' Outside the "663" prefix output VAT is always 0, even when cells 30 and
                        ' 31 differ.
                        M_DDVEdinCena_Izlez = 0
                        M_DDV_Iznos_Izlez = 0
                        ' When the net unit price is 0, as with quantity 0, the percent cell
                        ' receives the net sale price. With copied prices that sale price is also
                        ' 0.
                        M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                        M_Marza_Pos = If(M_Edin_Cena_Bez_DDV = 0, M_ProdCenaBezDDV, ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV)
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
                        ' A negative margin can only come from sales prices read from cells 30 and
                        ' 31, because copied prices give exactly 0.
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
                        MsgBox(ex.Message)
                    End Try
                End If
            ' This case consults Opt_DobDDV at each VAT step; otherwise it matches case 0.
            Case 1 '-----------  Gi zema cenite od tehnoredot-----------------
                ' The guards match case 0, including the three-character need of the Substring
                ' call below, which also lies outside the Try.
                If Par_Pr1 = Nothing Then
                    Exit Sub
                End If
                If Par_Pr1.Substring(0, 3) = "663" Then  'Mojot DDV
                    ' Failures in this branch are also swallowed without a message, as in the
                    ' matching branch of case 0.
                    Try
                        M_Stapka_DDV = NotNUmber(DG.Rows(Row).Cells(15).Value, 0)
                        M_kolicina = NotNUmber(DG.Rows(Row).Cells(4).Value, 0)
                        M_Rabatposto = NotNUmber(DG.Rows(Row).Cells(7).Value, 0)
                        ' The "663" branch reads cells 30 and 31 through NotNUmber, so blanks
                        ' become 0 here, unlike the other branch.
                        M_ProdCenaBezDDV = NotNUmber(DG.Rows(Row).Cells(30).Value, 0)
                        M_Prod_CenaSODDV = NotNUmber(DG.Rows(Row).Cells(31).Value, 0)
                        M_Iznos_BezDDV = NotNUmber(DG.Rows(Row).Cells(11).Value, 0)
                        M_cena_bez_DDV = If(M_kolicina = 0, 0, M_Iznos_BezDDV / M_kolicina)
                        ' With Opt_DobDDV at 0 no VAT is added. The with-VAT prices and totals
                        ' equal the net ones, and input VAT in cells 13 and 14 is 0, though cell
                        ' 15 still holds the rate.
                        If Opt_DobDDV.Value = 0 Then
                            M_Cena_SO_DDV = M_cena_bez_DDV
                        Else
                            M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                        End If

                        ' The discount amount does not depend on Opt_DobDDV, because it comes from
                        ' the net price: 25 * 10 / 100 = 2.5 either way.
                        M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                        M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                        M_Iznos_BezDDV = M_Iznos_BezDDV - M_Rabatden * M_kolicina
                        ' With Opt_DobDDV at 0 and amount 100, quantity 4 and discount 10, cells 9
                        ' and 10 both get 22.5, and cells 11 and 12 both get 90.
                        If Opt_DobDDV.Value = 0 Then
                            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV
                        Else
                            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * M_Stapka_DDV / 100 + M_Edin_Cena_Bez_DDV
                        End If


                        If Opt_DobDDV.Value = 0 Then
                            M_Iznos_So_DDV = M_Iznos_BezDDV
                        Else
                            ' Written as the VAT share plus the base, this equals the (rate / 100
                            ' + 1) form used elsewhere: 90 * 18 / 100 + 90 = 106.2.
                            M_Iznos_So_DDV = M_Iznos_BezDDV * M_Stapka_DDV / 100 + M_Iznos_BezDDV
                        End If
                        ' Input VAT is set to 0 rather than computed, so cells 13 and 14 agree
                        ' with with-VAT values that equal the net ones, such as 90 and 90.
                        If Opt_DobDDV.Value = 0 Then
                            M_DDV_Ed_Cena_Vlezen = 0
                        Else
                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * M_Stapka_DDV / 100
                        End If
                        M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                        M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                        ' Output VAT still comes from the gap between cells 31 and 30, whatever
                        ' Opt_DobDDV holds. Sales prices of 35.4 and 30 give 5.4 even when no
                        ' input VAT is added.
                        M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                        M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                        M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                        M_Marza_Pos = If(M_Edin_Cena_Bez_DDV = 0, M_ProdCenaBezDDV, ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV)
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
                        ' The money margin compares net sale with net cost, and neither depends on
                        ' Opt_DobDDV, so switching the VAT option never changes the colour.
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
                    End Try
                Else
                    ' As in case 0, this branch shows failures in a message box, while its "663"
                    ' counterpart does not.
                    Try
                        M_Stapka_DDV = NotNUmber(DG.Rows(Row).Cells(15).Value, 0)
                        M_kolicina = NotNUmber(DG.Rows(Row).Cells(4).Value, 0)
                        M_Rabatposto = NotNUmber(DG.Rows(Row).Cells(7).Value, 0)
                        M_Iznos_BezDDV = NotNUmber(DG.Rows(Row).Cells(11).Value, 0)
                        M_Iznos_BezDDV = NotNUmber(DG.Rows(Row).Cells(11).Value, 0)
                        ' The unit price comes from the amount as read from cell 11, before the
                        ' discount is taken off: 100 / 4 = 25.
                        M_cena_bez_DDV = If(M_kolicina = 0, 0, M_Iznos_BezDDV / M_kolicina)
                        ' Same Opt_DobDDV rule as the "663" branch: at 0 the with-VAT values equal
                        ' the net ones.
                        If Opt_DobDDV.Value = 0 Then
                            M_Cena_SO_DDV = M_cena_bez_DDV
                        Else
                            M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                        End If

                        M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                        M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                        M_Iznos_BezDDV = M_Iznos_BezDDV - M_Rabatden * M_kolicina
                        If Opt_DobDDV.Value = 0 Then
                            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV
                        Else
                            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * M_Stapka_DDV / 100 + M_Edin_Cena_Bez_DDV
                        End If
                        If Opt_DobDDV.Value = 0 Then
                            M_Iznos_So_DDV = M_Iznos_BezDDV
                        Else
                            M_Iznos_So_DDV = M_Iznos_BezDDV * ((M_Stapka_DDV / 100) + 1)
                        End If
                        If Opt_DobDDV.Value = 0 Then
                            M_DDV_Ed_Cena_Vlezen = 0
                        Else
                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * M_Stapka_DDV / 100
                        End If
                        M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                        ' This read comes after the VAT steps because the copy path needs the
                        ' discounted prices. With Opt_DobDDV at 0, the copied cells 18 and 19 get
                        ' the same value, for example 22.5 and 22.5.
                        If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                            ' Same as above: a blank sales price counts as 0.
                            M_ProdCenaBezDDV = NotNUmber(DG.Rows(Row).Cells(30).Value, 0)
                            M_Prod_CenaSODDV = NotNUmber(DG.Rows(Row).Cells(31).Value, 0)
                        Else
                            M_ProdCenaBezDDV = M_Edin_Cena_Bez_DDV
                            M_Prod_CenaSODDV = M_edin_cena_So_DDV
                        End If
                        ' With copied prices and Opt_DobDDV at 0, cell 20 becomes 22.5 * 4 = 90,
                        ' equal to both totals in cells 11 and 12.
                        M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                        M_DDVEdinCena_Izlez = 0
                        M_DDV_Iznos_Izlez = 0
                        ' With read sales prices, a sale of 20 against a cost of 22.5 gives -2.5.
                        ' The percent is then (2000 - 2250) / 22.5 = -11.1111, which turns cells
                        ' 16 to 22 salmon.
                        M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                        M_Marza_Pos = If(M_Edin_Cena_Bez_DDV = 0, M_ProdCenaBezDDV, ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV)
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
                        MsgBox(ex.Message)
                    End Try
                End If

                Exit Sub
        End Select

    End Sub

End Class
