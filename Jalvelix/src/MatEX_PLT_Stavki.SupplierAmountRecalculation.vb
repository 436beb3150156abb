Option Compare Text

Partial Public Class MatEX_PLT_Stavki

    ''' <summary>
    ''' Recalculates the grid row at index Row from three inputs: quantity (cell 4), discount
    ''' percent (cell 7) and the supplier line amount before the discount (cell 12). The VAT rate
    ''' comes from cell 15. Everything else in cells 5 to 22, and cell 12 less the discount, is
    ''' derived and overwritten. If Firma_EdbMK is neither 0 nor 1, nothing happens.
    ''' </summary>
    Public Overloads Sub Matematika_DDVMK_12(ByVal Row As Integer)
        Select Case My.Settings.Firma_EdbMK
            Case 0
                ' Without Par_Pr1 the row is not recalculated at all.
                If Par_Pr1 = Nothing Then
                    Exit Sub
                Else
                    ' Lines whose Par_Pr1 starts with 663 take selling prices from cells 30 and 31
                    ' and compute output VAT. All other lines go to the regular branch. Par_Pr1
                    ' needs at least three characters, because this Substring call sits outside
                    ' the Try.
                    If Par_Pr1.Substring(0, 3) = "663" Then
                        'Ova e pro slucaj kad ima promet sostanka
                        Try
                            ' Any exception from here on is swallowed by the empty Catch. Cells
                            ' written before the failure keep their new values, and later cells
                            ' keep their old ones.
                            M_Stapka_DDV = NotNUmber(DG.Rows(Row).Cells(15).Value, 0)
                            M_kolicina = NotNUmber(DG.Rows(Row).Cells(4).Value, 0)
                            M_Rabatposto = NotNUmber(DG.Rows(Row).Cells(7).Value, 0)
                            M_ProdCenaBezDDV = NotNUmber(DG.Rows(Row).Cells(30).Value, 0)
                            M_Prod_CenaSODDV = NotNUmber(DG.Rows(Row).Cells(31).Value, 0)
                            M_Iznos_So_DDV = NotNUmber(DG.Rows(Row).Cells(12).Value, 0)
                            ' The unit price is worked back from the line amount, so cell 12
                            ' drives the row and cells 5 and 6 follow it. Example: amount 1180,
                            ' quantity 10, rate 18 gives 1180 / 10 / 1.18 = 100 net and 118 gross.
                            ' With quantity 0 the Double division gives Infinity or NaN instead of
                            ' throwing, so the Catch does not stop it.
                            M_cena_bez_DDV = M_Iznos_So_DDV / M_kolicina / (M_Stapka_DDV / 100 + 1)
                            M_Cena_SO_DDV = M_cena_bez_DDV * (M_Stapka_DDV / 100 + 1)
                            ' The discount is taken off the net price, not the gross. Example: 5
                            ' percent of 100 is 5, so the net unit price is 95, the gross is
                            ' 112.1, the line net is 950, the line amount 1121 and the input VAT
                            ' is 17.1 per unit and 171 per line.
                            M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                            M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100 + 1)
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                            M_Iznos_So_DDV = M_edin_cena_So_DDV * M_kolicina
                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' Output VAT is the gap between the two selling prices read from cells
                            ' 30 and 31, not a product of the rate in cell 15. If those cells
                            ' disagree with the rate, the output VAT follows the cells.
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            ' The margin percent is measured against the discounted purchase
                            ' price, not the selling price. Example: selling at 120 net after
                            ' buying at 95 gives 25, which is 26.3158 percent. A 100 percent
                            ' discount makes the divisor 0 and the result Infinity or NaN.
                            M_Marza_Pos = ((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV)

                            ' The inputs in cells 4 and 7 are written back rounded to four
                            ' places, cell 12 less the discount. A second recalculation of the
                            ' same row then starts from the rounded values. Cell 15 is not
                            ' written. Cells 30 and 31 are only copied into 18 and 19.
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

                            ' Cells 16 to 22 turn salmon when the money margin is negative. The
                            ' else branch must reset them to gray, because a row recalculated
                            ' after a correction would otherwise keep its old colour.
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

                        'Ova e redovna promet
                        'Marza
                        Try
                            M_Stapka_DDV = NotNUmber(DG.Rows(Row).Cells(15).Value, 0)
                            M_kolicina = NotNUmber(DG.Rows(Row).Cells(4).Value, 0)
                            M_Rabatposto = NotNUmber(DG.Rows(Row).Cells(7).Value, 0)
                            M_Iznos_So_DDV = NotNUmber(DG.Rows(Row).Cells(12).Value, 0)
                            M_cena_bez_DDV = M_Iznos_So_DDV / M_kolicina / (M_Stapka_DDV / 100 + 1)
                            M_Cena_SO_DDV = M_cena_bez_DDV * (M_Stapka_DDV / 100 + 1)
                            M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                            M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100 + 1)
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                            M_Iznos_So_DDV = M_edin_cena_So_DDV * M_kolicina
                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina


                            ' With setting 0, the selling prices are read from cells 30 and 31
                            ' without NotNUmber. A value that will not convert to Double throws
                            ' here, before any cell is written, so the Catch leaves the whole row
                            ' unchanged.
                            If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                                M_ProdCenaBezDDV = DG.Rows(Row).Cells(30).Value
                                M_Prod_CenaSODDV = DG.Rows(Row).Cells(31).Value
                            Else
                                ' Otherwise the selling price equals the discounted purchase
                                ' price, so the money margin and the margin percent both come out
                                ' as 0.
                                M_ProdCenaBezDDV = M_Edin_Cena_Bez_DDV
                                M_Prod_CenaSODDV = M_edin_cena_So_DDV
                            End If

                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' Regular lines carry no output VAT, so cells 21 and 22 always receive
                            ' 0 in this branch.
                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            M_Marza_Pos = ((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV)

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

                        End Try

                    End If
                End If
            ' This case repeats case 0, except that Opt_DobDDV decides whether the supplier amount
            ' includes VAT.
            Case 1
                If Par_Pr1 = Nothing Then
                    Exit Sub
                Else
                    If Par_Pr1.Substring(0, 3) = "663" Then
                        'Ova e pro slucaj kad ima promet sostanka
                        Try
                            M_Stapka_DDV = NotNUmber(DG.Rows(Row).Cells(15).Value, 0)
                            M_kolicina = NotNUmber(DG.Rows(Row).Cells(4).Value, 0)
                            M_Rabatposto = NotNUmber(DG.Rows(Row).Cells(7).Value, 0)
                            M_ProdCenaBezDDV = NotNUmber(DG.Rows(Row).Cells(30).Value, 0)
                            M_Prod_CenaSODDV = NotNUmber(DG.Rows(Row).Cells(31).Value, 0)
                            M_Iznos_So_DDV = NotNUmber(DG.Rows(Row).Cells(12).Value, 0)
                            ' When Opt_DobDDV is 0, the supplier amount is taken as having no VAT.
                            ' The gross prices then equal the net prices and the input VAT is 0.
                            ' Any other option value divides the VAT out as in case 0. Example:
                            ' amount 1000 and quantity 10 give 100 net and 100 gross.
                            If Opt_DobDDV.Value = 0 Then
                                M_cena_bez_DDV = M_Iznos_So_DDV / M_kolicina
                            Else
                                M_cena_bez_DDV = M_Iznos_So_DDV / M_kolicina / (M_Stapka_DDV / 100 + 1)
                            End If
                            If Opt_DobDDV.Value = 0 Then
                                ' The same option check is repeated before every VAT-dependent
                                ' step. All four checks must agree, or the gross and VAT cells
                                ' will contradict each other.
                                M_Cena_SO_DDV = M_cena_bez_DDV
                            Else
                                M_Cena_SO_DDV = M_cena_bez_DDV * (M_Stapka_DDV / 100 + 1)
                            End If

                            M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                            M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                            If Opt_DobDDV.Value = 0 Then
                                M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV
                            Else
                                M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100 + 1)
                            End If
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                            M_Iznos_So_DDV = M_edin_cena_So_DDV * M_kolicina
                            If Opt_DobDDV.Value = 0 Then
                                ' With no supplier VAT, cells 13 and 14 are 0, but the selling
                                ' side still uses cells 30 and 31 unchanged.
                                M_DDV_Ed_Cena_Vlezen = 0
                            Else
                                M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            End If
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            M_Marza_Pos = ((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV)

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

                        End Try

                    Else

                        'Ova e redovna promet
                        'Marza
                        Try
                            M_Stapka_DDV = NotNUmber(DG.Rows(Row).Cells(15).Value, 0)
                            M_kolicina = NotNUmber(DG.Rows(Row).Cells(4).Value, 0)
                            M_Rabatposto = NotNUmber(DG.Rows(Row).Cells(7).Value, 0)
                            M_Iznos_So_DDV = NotNUmber(DG.Rows(Row).Cells(12).Value, 0)
                            ' This is the same option switch as in the 663 branch. Example: with
                            ' option 1, amount 1180, quantity 10 and rate 18 give 100 net and 118
                            ' gross.
                            If Opt_DobDDV.Value = 0 Then
                                M_cena_bez_DDV = M_Iznos_So_DDV / M_kolicina
                            Else
                                M_cena_bez_DDV = M_Iznos_So_DDV / M_kolicina / (M_Stapka_DDV / 100 + 1)
                            End If
                            If Opt_DobDDV.Value = 0 Then
                                M_Cena_SO_DDV = M_cena_bez_DDV
                            Else
                                M_Cena_SO_DDV = M_cena_bez_DDV * (M_Stapka_DDV / 100 + 1)
                            End If


                            M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                            M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                            If Opt_DobDDV.Value = 0 Then
                                M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV
                            Else
                                M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100 + 1)
                            End If
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                            M_Iznos_So_DDV = M_edin_cena_So_DDV * M_kolicina
                            If Opt_DobDDV.Value = 0 Then
                                M_DDV_Ed_Cena_Vlezen = 0
                            Else
                                M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            End If
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                            ' The same rule applies as in case 0: an unconvertible value in cell
                            ' 30 or 31 aborts the row before any write.
                            If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                                M_ProdCenaBezDDV = DG.Rows(Row).Cells(30).Value
                                M_Prod_CenaSODDV = DG.Rows(Row).Cells(31).Value
                            Else
                                M_ProdCenaBezDDV = M_Edin_Cena_Bez_DDV
                                M_Prod_CenaSODDV = M_edin_cena_So_DDV
                            End If

                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' Output VAT stays 0 here, even when Opt_DobDDV includes VAT on the
                            ' purchase side.
                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            M_Marza_Pos = ((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV)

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

                        End Try
                    End If
                End If
        End Select

    End Sub


End Class
