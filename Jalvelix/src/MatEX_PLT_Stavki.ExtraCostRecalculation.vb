' Recalculates the pricing columns of one DG row after an edit: list price, discount, unit cost,
' input and output VAT, line amounts, selling prices and margin. Each result is written back
' through NUmDec2 with 3, and columns 16 to 22 are shaded LightSalmon when the money margin is
' negative and LightGray otherwise. Option Compare Text makes every string comparison here ignore
' letter case, including the "BUTIK" check and the item-code match. In BUTIK mode the edited row's
' prices are also pushed to every row that has the same numeric code in column 32. Otherwise the
' first three characters of Par_Pr1 pick case 663, 660 or 633, each of which adds the extra cost
' in column 37 to the unit cost. The M_ values carry data between the read, compute and write
' steps, and each path assigns them before it uses them.
Option Compare Text
Partial Public Class MatEX_PLT_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Row is the second index passed to DG.Item. Each path reads its inputs from that row and
    ''' derives the figures in a fixed order: discount, unit cost, gross unit price, amounts, VAT,
    ''' selling figures, then margin. Then it writes them back. The order matters because each
    ''' figure feeds the next: the margin needs the discounted unit cost, and the amounts need the
    ''' unit prices. Nothing is returned. Results live in DG's cells and in the M_ values, which
    ''' afterwards hold the last row computed.
    ''' </summary>
    Sub Matematika_DDVMK_37(ByVal Row As Integer)
        ' A BUTIK program takes its own path and returns at the end of it, so the Par_Pr1 cases
        ' below are never reached. Under Option Compare Text this match ignores letter case.
        If My.Settings.Prg_llojProgrami = "BUTIK" Then
            ' The item code from column 32 of the edited row, kept so the loop below can find the
            ' other rows of the same item.
            Dim M_Sifra As String = NotNull(DG.Item(32, Row).Value, "")
            ' VAT applies only when Firma_EdbMK is 1. Any other value sets the rate to 0, so every
            ' input VAT figure becomes 0 and each gross price equals its net price.
            If My.Settings.Firma_EdbMK = 1 Then M_Stapka_DDV = NotNUmber(DG.Item(15, Row).Value, 0) Else M_Stapka_DDV = 0
            ' On this path M_Troshok is read only so it can be written back to column 37. Unlike
            ' cases 663, 660 and 633, this path never adds it to the unit cost.
            M_cena_bez_DDV = NotNUmber(DG.Item(5, Row).Value, 0) : M_kolicina = NotNUmber(DG.Item(4, Row).Value, 0) : M_Troshok = NotNUmber(DG.Item(37, Row).Value, 0)
            ' Selling prices come from columns 30 and 31 through NUmDec2 with 4. These values, not
            ' the raw cells, feed the margin and the output VAT.
            M_Rabatposto = NotNUmber(DG.Item(7, Row).Value, 0) : M_ProdCenaBezDDV = NUmDec2(NotNUmber(DG.Item(30, Row).Value, 0), 4)
            M_Prod_CenaSODDV = NUmDec2(NotNUmber(DG.Item(31, Row).Value, 0), 4) : M_ProdCenaBezDDV = NUmDec2(NotNUmber(DG.Item(30, Row).Value, 0), 4)
            M_Prod_CenaSODDV = NUmDec2(NotNUmber(DG.Item(31, Row).Value, 0), 4)
            ' The discount is a percentage of the column 5 price, so a zero in column 7 gives no
            ' discount.
            M_Rabatden = (M_cena_bez_DDV * M_Rabatposto) / 100
            ' Gross list price for column 6. Example: 100 at 18% gives 100 * 1.18 = 118. With a
            ' rate of 0 it stays 100.
            M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
            ' The discount amount is taken off each unit. Example: price 100, discount 10% gives
            ' Rabatden 10 and a unit price of 90.
            M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
            ' VAT is charged on the discounted net unit price. Example: 90 at 18% gives 106.2.
            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * ((M_Stapka_DDV / 100) + 1)
            ' Line amounts are unit price times quantity. Example: 90 and 106.2 at quantity 3 give
            ' 270 and 318.6. A quantity of 0 makes every amount 0.
            M_Iznos_BezDDV = (M_Edin_Cena_Bez_DDV * M_kolicina)
            M_Iznos_So_DDV = M_edin_cena_So_DDV * M_kolicina
            ' Input VAT per unit and per line, taken from the discounted net price. Example: 90 at
            ' 18% gives 16.2 per unit and 48.6 for 3 units.
            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
            ' The output figures depend only on the selling prices. VAT per unit is the gross
            ' selling price minus the net one. Example: 118 and 100 give 18 per unit, or 54 for 3
            ' units.
            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
            ' Money margin per unit. A negative value triggers the LightSalmon shading below.
            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
            ' Margin as a percentage of the net unit cost. Example: selling 120 and cost 97.5 give
            ' 22.5 * 100 / 97.5 = 23.077. A zero unit cost stores the selling price instead.
            If M_Edin_Cena_Bez_DDV <> 0 Then M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV Else M_Marza_Pos = M_ProdCenaBezDDV

            ' Inputs such as quantity, price and discount are written back too, so their cells
            ' take the same NUmDec2 form as the results.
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
            DG.Item(37, Row).Value = NUmDec2(M_Troshok, 3)

            ' Both branches set the colour, so a row that moves from a loss back to a profit loses
            ' its LightSalmon shading. Only columns 16 to 22, the margin and selling columns, are
            ' shaded.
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
            ' Every row whose column 32 is numeric and equals the edited row's code is recomputed,
            ' the edited row included. Each such row uses its own quantity and extra cost but the
            ' edited row's price, discount, VAT rate and selling prices, so one edit spreads to
            ' all rows of that item. The match compares text, so "7" and "07" count as different
            ' codes.
            For k As Integer = 0 To DG.Rows.Count - 1
                If IsNumeric(DG.Item(32, k).Value) Then
                    If NotNull(DG.Item(32, k).Value, "") = M_Sifra Then
                        ' Only the quantity and extra cost come from row k. Every other input
                        ' keeps the value read from the edited row.
                        M_kolicina = NotNUmber(DG.Item(4, k).Value, 0)
                        M_Troshok = NotNUmber(DG.Item(37, k).Value, 0)
                        ' Recomputed on each pass even though its inputs do not change between
                        ' rows, so the result equals the edited row's.
                        M_Rabatden = (M_cena_bez_DDV * M_Rabatposto) / 100
                        M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                        ' The discount amount is taken off each unit, so unit prices are the same
                        ' for every row of the same item.
                        M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                        M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * ((M_Stapka_DDV / 100) + 1)
                        M_Iznos_BezDDV = (M_Edin_Cena_Bez_DDV * M_kolicina)
                        M_Iznos_So_DDV = M_edin_cena_So_DDV * M_kolicina
                        M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                        M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                        ' Selling amounts use row k's quantity with the edited row's selling
                        ' prices. Example: a gross selling price of 118 at quantity 5 gives 590.
                        M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                        M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                        M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                        M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                        If M_Edin_Cena_Bez_DDV <> 0 Then M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV Else M_Marza_Pos = M_ProdCenaBezDDV

                        ' Columns 5, 7, 18 and 19 of row k are overwritten with the edited row's
                        ' price, discount and selling prices. This is how the change reaches the
                        ' stored inputs of the other rows of the item.
                        DG.Item(4, k).Value = NUmDec2(M_kolicina, 3)
                        DG.Item(5, k).Value = NUmDec2(M_cena_bez_DDV, 3)
                        DG.Item(6, k).Value = NUmDec2(M_Cena_SO_DDV, 3)
                        DG.Item(7, k).Value = NUmDec2(M_Rabatposto, 3)
                        DG.Item(8, k).Value = NUmDec2(M_Rabatden, 3)
                        DG.Item(9, k).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 3)
                        DG.Item(10, k).Value = NUmDec2(M_edin_cena_So_DDV, 3)
                        DG.Item(11, k).Value = NUmDec2(M_Iznos_BezDDV, 3)
                        DG.Item(12, k).Value = NUmDec2(M_Iznos_So_DDV, 3)
                        DG.Item(13, k).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 3)
                        DG.Item(14, k).Value = NUmDec2(M_DDV_Iznos_Vlezen, 3)

                        DG.Item(16, k).Value = NUmDec2(M_Marza_Pos, 3)
                        DG.Item(17, k).Value = NUmDec2(M_Marza_Den, 3)

                        DG.Item(18, k).Value = NUmDec2(M_ProdCenaBezDDV, 3)
                        DG.Item(19, k).Value = NUmDec2(M_Prod_CenaSODDV, 3)
                        DG.Item(20, k).Value = NUmDec2(M_Prod_IznosSoDDV, 3)
                        DG.Item(21, k).Value = NUmDec2(M_DDVEdinCena_Izlez, 3)
                        DG.Item(22, k).Value = NUmDec2(M_DDV_Iznos_Izlez, 3)
                        DG.Item(37, k).Value = NUmDec2(M_Troshok, 3)

                        ' Each matching row is shaded from its own margin. Because the prices are
                        ' shared, its money margin equals the edited row's.
                        If M_Marza_Den < 0 Then
                            DG.Item(16, k).Style.BackColor = Color.LightSalmon
                            DG.Item(17, k).Style.BackColor = Color.LightSalmon
                            DG.Item(18, k).Style.BackColor = Color.LightSalmon
                            DG.Item(19, k).Style.BackColor = Color.LightSalmon
                            DG.Item(20, k).Style.BackColor = Color.LightSalmon
                            DG.Item(21, k).Style.BackColor = Color.LightSalmon
                            DG.Item(22, k).Style.BackColor = Color.LightSalmon
                        Else
                            DG.Item(16, k).Style.BackColor = Color.LightGray
                            DG.Item(17, k).Style.BackColor = Color.LightGray
                            DG.Item(18, k).Style.BackColor = Color.LightGray
                            DG.Item(19, k).Style.BackColor = Color.LightGray
                            DG.Item(20, k).Style.BackColor = Color.LightGray
                            DG.Item(21, k).Style.BackColor = Color.LightGray
                            DG.Item(22, k).Style.BackColor = Color.LightGray
                        End If

                    End If
                End If
            Next
            ' Ends the BUTIK path so that no Par_Pr1 case runs on top of it.
            Exit Sub
        End If
        ' In Visual Basic, comparing a String with = Nothing is also true when it is empty, so
        ' both leave the row unchanged. A value shorter than three characters makes Substring
        ' throw outside any Try, so that exception reaches the caller.
        If Par_Pr1 = Nothing Then Exit Sub
        ' Only the first three characters choose the case. A prefix that matches none of 663, 660
        ' or 633 leaves the row unchanged.
        Select Case Par_Pr1.Substring(0, 3)
            ' Case 663 takes its selling prices from columns 30 and 31 and computes output VAT
            ' from them. Cases 660 and 633 differ at that step.
            Case "663"
                ' Any exception in this case is reported with its message. Columns written before
                ' the failure keep their new values.
                Try
                    ' Here the rate always comes from column 15. Firma_EdbMK plays no part outside
                    ' the BUTIK path.
                    M_Stapka_DDV = NotNUmber(DG.Item(15, Row).Value, 0) : M_Troshok = NotNUmber(DG.Item(37, Row).Value, 0)

                    ' When Opt_DobDDV.Value is 0, the starting price is read from column 6 and
                    ' every VAT step below is skipped, so gross equals net and input VAT is 0.
                    ' Otherwise column 5 is the net price and VAT is added to it.
                    If Opt_DobDDV.Value = 0 Then
                        M_cena_bez_DDV = NotNUmber(DG.Item(6, Row).Value, 0)
                    Else
                        M_cena_bez_DDV = NotNUmber(DG.Item(5, Row).Value, 0)
                    End If

                    M_kolicina = NotNUmber(DG.Item(4, Row).Value, 0)
                    ' Selling prices are used exactly as read, without the NUmDec2 with 4 that the
                    ' BUTIK path applies.
                    M_Rabatposto = NotNUmber(DG.Item(7, Row).Value, 0) : M_ProdCenaBezDDV = NotNUmber(DG.Item(30, Row).Value, 0)
                    M_Prod_CenaSODDV = NotNUmber(DG.Item(31, Row).Value, 0)
                    M_Rabatden = (M_cena_bez_DDV * M_Rabatposto) / 100

                    If Opt_DobDDV.Value = 0 Then
                        M_Cena_SO_DDV = M_cena_bez_DDV
                    Else
                        M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                    End If

                    ' The extra cost per unit is added after the discount, so it is never
                    ' discounted. Example: price 100, a 10% discount and extra cost 5 give 100 -
                    ' 10 + 5 = 95.
                    M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden + M_Troshok

                    If Opt_DobDDV.Value = 0 Then
                        M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV
                    Else
                        ' Continuing the example at 18%: 95 * 18 / 100 + 95 = 112.1.
                        M_edin_cena_So_DDV = (M_Edin_Cena_Bez_DDV * M_Stapka_DDV / 100) + M_Edin_Cena_Bez_DDV
                    End If

                    ' At quantity 2 the net line amount is 190.
                    M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina

                    If Opt_DobDDV.Value = 0 Then
                        M_Iznos_So_DDV = M_Iznos_BezDDV
                    Else
                        ' VAT is applied to the line total, which matches gross unit price times
                        ' quantity: 190 * 18 / 100 + 190 = 224.2, the same as 112.1 * 2.
                        M_Iznos_So_DDV = (M_Iznos_BezDDV * M_Stapka_DDV / 100) + M_Iznos_BezDDV
                    End If

                    If Opt_DobDDV.Value = 0 Then
                        M_DDV_Ed_Cena_Vlezen = 0
                    Else
                        ' In the example, input VAT is 17.1 per unit and 34.2 for the line.
                        M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                    End If

                    M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                    ' Output VAT per unit is column 31 minus column 30 and does not depend on
                    ' Opt_DobDDV.
                    M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                    M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                    M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                    ' The margin is measured against the unit cost including the extra cost.
                    ' Example: selling at 120 against 95 gives 25 per unit, and 2500 / 95 gives
                    ' 26.316%.
                    M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                    If M_Edin_Cena_Bez_DDV <> 0 Then M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV Else M_Marza_Pos = M_ProdCenaBezDDV


                    ' When Opt_DobDDV.Value is 0, column 5 receives the value read from column 6,
                    ' and column 6 gets that same value back, so both cells end up equal.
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
                    DG.Item(37, Row).Value = NUmDec2(M_Troshok, 3)


                    ' Shading follows the money margin, so a selling price below the cost
                    ' including extra cost turns columns 16 to 22 LightSalmon.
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
                    ' Only case 663 shows the failure to the user. Cases 660 and 633 leave their
                    ' Catch empty.
                    MsgBox(ex.Message)
                End Try

            ' Case 660 computes the cost exactly as 663 does. Its selling prices depend on
            ' Prg_Odluka_Zadolzenie, and its output VAT is always 0.
            Case "660"
                ' The Catch for this Try is empty. A failure ends the update without any message
                ' and keeps whatever columns were already written.
                Try
                    M_Stapka_DDV = NotNUmber(DG.Item(15, Row).Value, 0) : M_Troshok = NotNUmber(DG.Item(37, Row).Value, 0)

                    ' Same choice of starting column and VAT handling as in case 663.
                    If Opt_DobDDV.Value = 0 Then
                        M_cena_bez_DDV = NotNUmber(DG.Item(6, Row).Value, 0)
                    Else
                        M_cena_bez_DDV = NotNUmber(DG.Item(5, Row).Value, 0)
                    End If

                    M_kolicina = NotNUmber(DG.Item(4, Row).Value, 0) : M_Rabatposto = NotNUmber(DG.Item(7, Row).Value, 0)
                    ' The discount is a percentage of the starting price, as in 663. Example: 100
                    ' at 10% gives 10.
                    M_Rabatden = (M_cena_bez_DDV * M_Rabatposto) / 100

                    If Opt_DobDDV.Value = 0 Then
                        M_Cena_SO_DDV = M_cena_bez_DDV
                    Else
                        M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                    End If

                    M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden + M_Troshok

                    If Opt_DobDDV.Value = 0 Then
                        ' As in case 663, the gross unit price is built from column 9, so it
                        ' follows the discount and extra cost.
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

                    ' With Prg_Odluka_Zadolzenie not 0, the selling prices are set equal to the
                    ' cost. The margin is then 0 and the row is never highlighted. Like the
                    ' other reads, columns 30 and 31 are passed through NotNUmber here.
                    If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                        M_ProdCenaBezDDV = NotNUmber(DG.Item(30, Row).Value, 0) : M_Prod_CenaSODDV = NotNUmber(DG.Item(31, Row).Value, 0)
                    Else
                        M_ProdCenaBezDDV = M_Edin_Cena_Bez_DDV : M_Prod_CenaSODDV = M_edin_cena_So_DDV
                    End If

                    ' Gross selling amount. When the selling prices follow the cost, it matches
                    ' the gross line amount in column 12.
                    M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                    ' Output VAT is set to 0 here whatever columns 30 and 31 hold, so columns 21
                    ' and 22 always show 0 in this case.
                    M_DDVEdinCena_Izlez = 0
                    M_DDV_Iznos_Izlez = 0

                    M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                    ' A zero unit cost takes the Else branch and stores the net selling price as
                    ' the percentage. With Prg_Odluka_Zadolzenie not 0, that value is also 0.
                    If M_Edin_Cena_Bez_DDV <> 0 Then M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV Else M_Marza_Pos = M_ProdCenaBezDDV

                    ' Same write-back as 663, including columns 5 and 6 becoming equal when
                    ' Opt_DobDDV.Value is 0.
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
                    DG.Item(37, Row).Value = NUmDec2(M_Troshok, 3)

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

            ' Case 633 repeats case 660 step for step: the same selling-price rule, zero output
            ' VAT and an empty Catch. A change to a formula in one of them needs the same change
            ' in the other to keep the two prefixes consistent.
            Case "633"
                ' As in 660, a failure here is swallowed, and cells already written keep their new
                ' values.
                Try
                    M_Stapka_DDV = NotNUmber(DG.Item(15, Row).Value, 0) : M_Troshok = NotNUmber(DG.Item(37, Row).Value, 0)

                    If Opt_DobDDV.Value = 0 Then
                        M_cena_bez_DDV = NotNUmber(DG.Item(6, Row).Value, 0)
                    Else
                        M_cena_bez_DDV = NotNUmber(DG.Item(5, Row).Value, 0)
                    End If

                    ' Quantity, discount percentage and discount amount on one line. The amount
                    ' uses the starting price chosen just above.
                    M_kolicina = NotNUmber(DG.Item(4, Row).Value, 0) : M_Rabatposto = NotNUmber(DG.Item(7, Row).Value, 0) : M_Rabatden = (M_cena_bez_DDV * M_Rabatposto) / 100

                    If Opt_DobDDV.Value = 0 Then
                        M_Cena_SO_DDV = M_cena_bez_DDV
                    Else
                        M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                    End If

                    ' The extra cost enters the unit cost here too. Example with Opt_DobDDV.Value
                    ' 0: a column 6 price of 118 with no discount and extra cost 2 gives 120,
                    ' which is also the gross unit price.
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

                    ' Prg_Odluka_Zadolzenie chooses between the stored selling prices and the
                    ' cost, as in 660.
                    If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                        M_ProdCenaBezDDV = NotNUmber(DG.Item(30, Row).Value, 0) : M_Prod_CenaSODDV = NotNUmber(DG.Item(31, Row).Value, 0)
                    Else
                        M_ProdCenaBezDDV = M_Edin_Cena_Bez_DDV : M_Prod_CenaSODDV = M_edin_cena_So_DDV
                    End If


                    M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                    ' Output VAT columns are always 0 in this case.
                    M_DDVEdinCena_Izlez = 0
                    M_DDV_Iznos_Izlez = 0

                    M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                    If M_Edin_Cena_Bez_DDV <> 0 Then M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV Else M_Marza_Pos = M_ProdCenaBezDDV

                    ' Same write-back as in the other cases. Column 15 is read but never written,
                    ' here or on any other path.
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
                    DG.Item(37, Row).Value = NUmDec2(M_Troshok, 3)

                    ' A margin below zero shades columns 16 to 22 LightSalmon, and any other
                    ' margin resets them to LightGray.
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
    End Sub
End Class
