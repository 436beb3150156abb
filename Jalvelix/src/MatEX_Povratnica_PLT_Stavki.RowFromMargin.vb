' Recomputes the selling side of one DG row two ways: Matematika_DDVMK_16 starts from the margin
' percentage in column 16, and Matematika_DDVMK_18 from the net sale price in column 18. Each
' reads the VAT rate from column 15, the quantity from column 4 and the discounted net unit cost
' from column 9, which Matematika_DDVMK_6 writes, so a new cost reaches them only once column 9 is
' rewritten. Values pass through form fields shared with Matematika_DDVMK_6 and land in columns 16
' to 22, which are then shaded by the sign of the money margin. Only Firma_EdbMK 0 or 1 with
' Par_Pr1 starting 663 or 660 does any work.
Option Compare Text

Imports System.Data.SqlClient
Imports Jalvelix.AccessData

Partial Public Class MatEX_Povratnica_PLT_Stavki
    Inherits System.Windows.Forms.Form

#Region "Matematika"

    ''' <summary>
    ''' Recalculates one grid row with the margin percentage in column 16 as input. The sale price,
    ''' the VAT amounts and the money margin are derived from it and written to columns 17 to 22.
    ''' </summary>
    Sub Matematika_DDVMK_16(ByVal Row As Integer)
        ' Settings 0 and 1 run the same calculation. Any other value of Firma_EdbMK leaves the row
        ' unchanged.
        Select Case My.Settings.Firma_EdbMK
            ' Each method repeats one block four times, once for each of settings 0 and 1 and
            ' prefixes 663 and 660. The 660 copies differ only in the output VAT lines. A change
            ' to a formula or a column index has to go into every copy, or the row's result will
            ' depend on which setting and prefix are active.
            Case 0
                ' VB string equality treats an empty string as equal to Nothing, so an empty
                ' Par_Pr1 also leaves here before Substring is reached. A value of one or two
                ' characters passes this test.
                If Par_Pr1 = Nothing Then Exit Sub
                ' Par_Pr1 must have at least three characters. This Substring call is outside the
                ' Try, so a shorter value raises an exception to the caller. Prefixes other than
                ' 663 and 660 leave the row untouched.
                Select Case Par_Pr1.Substring(0, 3)
                    ' Only the exact three-character prefixes 663 and 660 are matched. Any other
                    ' prefix falls through both cases, and the row keeps whatever it showed
                    ' before.
                    Case Is = "663"
                        ' A cell that cannot convert to Double raises an exception on the way in,
                        ' and the empty Catch swallows it. Nothing has been written to the grid at
                        ' that point, so the row keeps its earlier results and colours.
                        Try
                            ' Unlike Matematika_DDVMK_6, this path reads neither the gross price
                            ' in column 6 nor the discount in column 7. Columns 4 to 15 are left
                            ' as they were, and only the selling side is rewritten.
                            M_Stapka_DDV = DG.Item(15, Row).Value
                            M_kolicina = DG.Item(4, Row).Value
                            ' Column 9 carries the unit cost after discount, so the markup applies
                            ' to the discounted price. With a gross 118 at 18 % and a 10 %
                            ' discount, Matematika_DDVMK_6 puts 90 here, and a 20 % margin then
                            ' gives a net sale price of 108.
                            M_Edin_Cena_Bez_DDV = DG.Item(9, Row).Value

                            ' For a positive cost, a zero percentage makes the sale price equal
                            ' the cost and leaves the row gray. Anything below zero gives a
                            ' negative money margin and shades the row salmon, and below -100 the
                            ' sale price itself turns negative.
                            M_Marza_Pos = DG.Item(16, Row).Value
                            ' Markup on cost, not margin on sale. Cost 100 at 20 % gives a sale
                            ' price of 120.
                            M_ProdCenaBezDDV = (M_Edin_Cena_Bez_DDV * M_Marza_Pos / 100) + M_Edin_Cena_Bez_DDV
                            ' The VAT rate is a whole percentage. At 18 %, a price of 120 becomes
                            ' 141.6, and for 5 pieces column 20 gets 708.
                            M_Prod_CenaSODDV = (M_ProdCenaBezDDV * M_Stapka_DDV / 100) + M_ProdCenaBezDDV
                            ' No rounding is applied, so column 20 is exactly column 19 times
                            ' column 4 in floating point. A quantity of 0 zeroes both totals while
                            ' the unit prices are still filled in.
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                            ' VAT per unit is the difference between the two prices. In the
                            ' example it is 21.6 per unit and 108 for 5 pieces.
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            ' Line VAT is unit VAT times quantity. No net line total is computed
                            ' on this path, so it cannot be taken as a difference of two line
                            ' totals.
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina

                            ' The money margin is per unit, not per line. In the example it is 20.
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                            ' Column 16 is written back unchanged, because this path takes the
                            ' percentage as given.
                            DG.Item(16, Row).Value = M_Marza_Pos
                            ' Columns 17 to 22 are pure outputs. None of them is read in this
                            ' method, so whatever they held before is simply replaced.
                            DG.Item(17, Row).Value = M_Marza_Den
                            DG.Item(18, Row).Value = M_ProdCenaBezDDV
                            DG.Item(19, Row).Value = M_Prod_CenaSODDV
                            DG.Item(20, Row).Value = M_Prod_IznosSoDDV
                            DG.Item(21, Row).Value = M_DDVEdinCena_Izlez
                            DG.Item(22, Row).Value = M_DDV_Iznos_Izlez

                            ' Only a strictly negative money margin turns columns 16 to 22 salmon.
                            ' A zero margin stays gray, and a row that recovers is reset to gray.
                            If M_Marza_Den < 0 Then
                                ' The colour is tested on the money margin, not on column 16. For
                                ' a positive cost the two have the same sign, so they agree.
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
                    ' The reads and formulas match the 663 branch, and only the two output VAT
                    ' values differ. For the same inputs, columns 16 to 20 come out identical to a
                    ' 663 row.
                    Case Is = "660"

                        ' A failed read ends here silently. Matematika_DDVMK_6 shows the exception
                        ' message instead, so the two paths report bad cells differently.
                        Try
                            M_Stapka_DDV = DG.Item(15, Row).Value
                            M_kolicina = DG.Item(4, Row).Value
                            M_Edin_Cena_Bez_DDV = DG.Item(9, Row).Value

                            M_Marza_Pos = DG.Item(16, Row).Value
                            M_ProdCenaBezDDV = (M_Edin_Cena_Bez_DDV * M_Marza_Pos / 100) + M_Edin_Cena_Bez_DDV
                            M_Prod_CenaSODDV = (M_ProdCenaBezDDV * M_Stapka_DDV / 100) + M_ProdCenaBezDDV
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                            ' For 660 accounts the VAT columns are zeroed, but the prices in
                            ' columns 19 and 20 still include the VAT rate from column 15.
                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0

                            ' The money margin ignores the VAT rate. 660 and 663 rows with equal
                            ' cost and percentage therefore get the same column 17 and the same
                            ' shading.
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                            DG.Item(16, Row).Value = M_Marza_Pos
                            DG.Item(17, Row).Value = M_Marza_Den
                            DG.Item(18, Row).Value = M_ProdCenaBezDDV
                            DG.Item(19, Row).Value = M_Prod_CenaSODDV
                            DG.Item(20, Row).Value = M_Prod_IznosSoDDV
                            ' Zero is written rather than the cells being skipped, so any VAT
                            ' figures left in columns 21 and 22 by an earlier calculation are
                            ' cleared.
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

                        End Try
                End Select
            ' Same steps as setting 0.
            Case 1
                ' Setting 1 has its own early exit, so neither setting reaches Substring while
                ' Par_Pr1 is unset or empty.
                If Par_Pr1 = Nothing Then Exit Sub
                Select Case Par_Pr1.Substring(0, 3)
                    Case Is = "663"
                        Try
                            M_Stapka_DDV = DG.Item(15, Row).Value
                            M_kolicina = DG.Item(4, Row).Value
                            M_Edin_Cena_Bez_DDV = DG.Item(9, Row).Value

                            M_Marza_Pos = DG.Item(16, Row).Value
                            M_ProdCenaBezDDV = (M_Edin_Cena_Bez_DDV * M_Marza_Pos / 100) + M_Edin_Cena_Bez_DDV
                            M_Prod_CenaSODDV = (M_ProdCenaBezDDV * M_Stapka_DDV / 100) + M_ProdCenaBezDDV
                            ' Nothing in this arm depends on the value of the setting, so settings
                            ' 0 and 1 produce identical rows.
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina

                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                            DG.Item(16, Row).Value = M_Marza_Pos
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

                        End Try
                    ' The only lines that differ from the 663 branch are the two zero assignments
                    ' to the output VAT values.
                    Case Is = "660"

                        Try
                            M_Stapka_DDV = DG.Item(15, Row).Value
                            M_kolicina = DG.Item(4, Row).Value
                            M_Edin_Cena_Bez_DDV = DG.Item(9, Row).Value

                            M_Marza_Pos = DG.Item(16, Row).Value
                            M_ProdCenaBezDDV = (M_Edin_Cena_Bez_DDV * M_Marza_Pos / 100) + M_Edin_Cena_Bez_DDV
                            M_Prod_CenaSODDV = (M_ProdCenaBezDDV * M_Stapka_DDV / 100) + M_ProdCenaBezDDV
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0

                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                            DG.Item(16, Row).Value = M_Marza_Pos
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

                        End Try
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Recalculates one grid row with the sale price without VAT in column 18 as input. The margin
    ''' percentage and money margin are derived backwards from it, and the VAT and totals are
    ''' derived forwards.
    ''' </summary>
    Sub Matematika_DDVMK_18(ByVal Row As Integer)
        ' The gate is the same as in Matematika_DDVMK_16. Only settings 0 and 1 and prefixes 663
        ' and 660 compute anything, and every other combination leaves the row unchanged.
        Select Case My.Settings.Firma_EdbMK
            Case 0
                If Par_Pr1 = Nothing Then Exit Sub
                Select Case Par_Pr1.Substring(0, 3)
                    Case Is = "663"

                        Try
                            M_Stapka_DDV = DG.Item(15, Row).Value
                            M_kolicina = DG.Item(4, Row).Value
                            ' The cost from column 9 is used only for the margin here. Sale price,
                            ' VAT and totals depend on column 18 alone, so a new cost changes
                            ' columns 16 and 17 and the shading, but not columns 19 to 22.
                            M_Edin_Cena_Bez_DDV = DG.Item(9, Row).Value

                            ' Here the sale price is the input, so a manually entered price wins
                            ' over the stored margin percentage.
                            M_ProdCenaBezDDV = DG.Item(18, Row).Value
                            ' From an entered 108 at 18 % this gives 127.44 per unit. For quantity
                            ' 2, column 20 gets 254.88 and column 22 gets 38.88.
                            M_Prod_CenaSODDV = (M_ProdCenaBezDDV * M_Stapka_DDV / 100) + M_ProdCenaBezDDV
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina

                            ' With cost 90 and sale price 108 this is 18, and the percentage below
                            ' is (10800 - 9000) / 90 = 20. Feeding 20 back through
                            ' Matematika_DDVMK_16 rebuilds 108, so for a positive cost the two
                            ' methods undo each other.
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            ' When the unit cost is zero or negative the percentage cannot be
                            ' worked out, so column 16 gets 0, as the article lookup gives it. The
                            ' money margin in column 17 is still correct.
                            If M_Edin_Cena_Bez_DDV > 0 Then
                                ' This is (sale - cost) / cost * 100. For example, cost 100 and
                                ' sale price 90 give (9000 - 10000) / 100 = -10 %, and money
                                ' margin -10 turns the row salmon.
                                M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
                            Else
                                ' With column 16 at 0, a later call to Matematika_DDVMK_16 on this
                                ' row would set column 18 back to the cost. The price entered here
                                ' would then be lost.
                                M_Marza_Pos = 0
                            End If

                            DG.Item(16, Row).Value = M_Marza_Pos
                            DG.Item(17, Row).Value = M_Marza_Den
                            ' Column 18 is the input. It goes back as read, after conversion, so
                            ' it is stored in the same numeric form as the other outputs.
                            DG.Item(18, Row).Value = M_ProdCenaBezDDV
                            DG.Item(19, Row).Value = M_Prod_CenaSODDV
                            DG.Item(20, Row).Value = M_Prod_IznosSoDDV
                            DG.Item(21, Row).Value = M_DDVEdinCena_Izlez
                            DG.Item(22, Row).Value = M_DDV_Iznos_Izlez

                            ' The test uses the money margin. A row with zero cost and a positive
                            ' sale price therefore stays gray, even though column 16 shows 0.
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
                    ' This mirrors the 663 branch except for the two output VAT values. The margin
                    ' percentage and the shading come out the same.
                    Case Is = "660"

                        Try
                            M_Stapka_DDV = DG.Item(15, Row).Value
                            M_kolicina = DG.Item(4, Row).Value
                            M_Edin_Cena_Bez_DDV = DG.Item(9, Row).Value

                            M_ProdCenaBezDDV = DG.Item(18, Row).Value
                            M_Prod_CenaSODDV = (M_ProdCenaBezDDV * M_Stapka_DDV / 100) + M_ProdCenaBezDDV
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                            ' Zeroed for 660 accounts, as in Matematika_DDVMK_16.
                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0

                            ' The percentage comes from net prices only. It does not change with
                            ' the VAT rate or the account prefix.
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            If M_Edin_Cena_Bez_DDV > 0 Then
                                ' This line runs only for a positive cost, so the division never
                                ' has a zero divisor.
                                M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
                            Else
                                M_Marza_Pos = 0
                            End If

                            ' In Matematika_DDVMK_16 column 16 is the input, but here it is an
                            ' output. It shows the percentage implied by the entered price.
                            DG.Item(16, Row).Value = M_Marza_Pos
                            DG.Item(17, Row).Value = M_Marza_Den
                            DG.Item(18, Row).Value = M_ProdCenaBezDDV
                            DG.Item(19, Row).Value = M_Prod_CenaSODDV
                            DG.Item(20, Row).Value = M_Prod_IznosSoDDV
                            DG.Item(21, Row).Value = M_DDVEdinCena_Izlez
                            ' For a 660 account these two cells are set to 0, whatever an earlier
                            ' calculation left in them.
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

                        End Try
                End Select
            ' Same steps as setting 0.
            Case 1
                ' This arm repeats setting 0 line for line. Output VAT is still computed from
                ' column 15 whenever the prefix is 663.
                If Par_Pr1 = Nothing Then Exit Sub
                Select Case Par_Pr1.Substring(0, 3)
                    Case Is = "663"

                        Try
                            M_Stapka_DDV = DG.Item(15, Row).Value
                            M_kolicina = DG.Item(4, Row).Value
                            M_Edin_Cena_Bez_DDV = DG.Item(9, Row).Value

                            M_ProdCenaBezDDV = DG.Item(18, Row).Value
                            M_Prod_CenaSODDV = (M_ProdCenaBezDDV * M_Stapka_DDV / 100) + M_ProdCenaBezDDV
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                            ' For 663 this equals column 18 times the rate over 100, apart from
                            ' floating-point rounding.
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina

                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            If M_Edin_Cena_Bez_DDV > 0 Then
                                ' The derivation is the same as in setting 0. Cost 100 and sale
                                ' price 125 give (12500 - 10000) / 100 = 25 %.
                                M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
                            Else
                                M_Marza_Pos = 0
                            End If

                            DG.Item(16, Row).Value = M_Marza_Pos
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

                        End Try
                    ' As in the other 660 copies, output VAT is forced to 0 while column 19 still
                    ' adds the rate from column 15.
                    Case Is = "660"

                        Try
                            M_Stapka_DDV = DG.Item(15, Row).Value
                            M_kolicina = DG.Item(4, Row).Value
                            M_Edin_Cena_Bez_DDV = DG.Item(9, Row).Value

                            M_ProdCenaBezDDV = DG.Item(18, Row).Value
                            M_Prod_CenaSODDV = (M_ProdCenaBezDDV * M_Stapka_DDV / 100) + M_ProdCenaBezDDV
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0

                            ' The money margin, not column 16, drives the shading below, so it is
                            ' computed whether or not the percentage can be derived.
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            If M_Edin_Cena_Bez_DDV > 0 Then
                                M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
                            Else
                                M_Marza_Pos = 0
                            End If

                            ' All seven cells are written every time. A value typed into column 17
                            ' or into columns 19 to 22 is replaced by the computed one.
                            DG.Item(16, Row).Value = M_Marza_Pos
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
                                ' Both arms set the same seven cells, so after a successful run
                                ' columns 16 to 22 never show a mix of colours.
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

#End Region


End Class
