' Recalculates the sale-side price, margin and output-VAT columns of one row in the DG grid,
' totals the grid into per-rate bases, VAT sums and purchase, discount and margin totals, and
' works out the next document number from the database. Matematika_DDVMK_19 reads a row's rate,
' quantity, unit cost and gross price and writes cells 16 to 22. mat_Shumat_Gjithsej later reads
' cells 17 and 22 back from every row, so rows must be recalculated first or the totals use stale
' values. The M_ values are class-level, so they keep the last row's figures between calls.
' Krijo_BrojDok is independent of the grid and queries the mat_findok table.
Option Compare Text
Partial Public Class Mat_VlezniFakt_Stavki_663660
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Derives everything from the gross sale price in cell 19. Example with rate 18, quantity 2,
    ''' unit cost 80 and gross 118: net is 118 / 1.18 = 100, total gross is 236, unit VAT is 18, the
    ''' VAT amount is 36, the money margin is 20 and the margin percent is (10000 - 8000) / 80 = 25.
    ''' </summary>
    Public Sub Matematika_DDVMK_19(ByVal Row As Integer)
        ' Settings 0 and 1 run identical code. Any other value leaves the row untouched.
        Select Case My.Settings.Firma_EdbMK
            Case 0

                ' Pr1 must hold at least three characters. The Substring call below sits outside
                ' any Try, so a shorter value throws to the caller.
                If Pr1 = Nothing Then Exit Sub

                ' The first three characters pick the branch. "663" computes output VAT, "660"
                ' zeroes it, and any other prefix changes nothing.
                Dim Magacin = Pr1.Substring(0, 3)
                Select Case Magacin
                    Case "663"


                        Try

                            ' Cells are assigned to the M_ fields by implicit conversion. An empty
                            ' or non-numeric cell throws, and the empty Catch then skips all
                            ' writes for this row.
                            M_Stapka_DDV = DG.Rows(Row).Cells(15).Value
                            M_kolicina = DG.Rows(Row).Cells(4).Value
                            M_Edin_Cena_Bez_DDV = DG.Rows(Row).Cells(9).Value

                            ' Cell 19 is both input and output. The net price on the next line is
                            ' gross / (rate/100 + 1), so a rate of 0 gives net equal to gross.
                            M_Prod_CenaSODDV = DG.Rows(Row).Cells(19).Value
                            'izlez

                            M_ProdCenaBezDDV = M_Prod_CenaSODDV / ((M_Stapka_DDV / 100) + 1)
                            ' Total gross for the line is unit gross times quantity, for example
                            ' 118 × 2 = 236.
                            M_Prod_IznosSoDDV = (M_Prod_CenaSODDV * M_kolicina)
                            ' Unit VAT is whatever remains after the rate is divided out of the
                            ' gross price, for example 118 - 100 = 18. It is multiplied by
                            ' quantity on the next line.
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina

                            ' Money margin per unit compares the net sale price with the unit cost
                            ' without VAT from cell 9. A negative result means the row sells below
                            ' cost.
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                            ' The percent stays 0 when the cost is zero or negative, which avoids
                            ' dividing by zero and leaves no stale value from an earlier row.
                            M_Marza_Pos = 0
                            If M_Edin_Cena_Bez_DDV > 0 Then
                                ' Margin percent is markup over cost: (100 × net - 100 × cost) /
                                ' cost, for example (10000 - 8000) / 80 = 25.
                                M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
                            End If


                            'end izlez

                            DG.Rows(Row).Cells(16).Value = NUmDec2(M_Marza_Pos, 4)
                            ' All seven outputs pass through NUmDec2 with 4 before being stored.
                            ' Cell 17 is the per-unit margin that the totals routine later
                            ' multiplies by quantity.
                            DG.Rows(Row).Cells(17).Value = NUmDec2(M_Marza_Den, 4)
                            DG.Rows(Row).Cells(18).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                            ' Writing cell 19 back stores the rounded form of the gross price that
                            ' was just read, so later reads see the rounded figure.
                            DG.Rows(Row).Cells(19).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            DG.Rows(Row).Cells(20).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                            DG.Rows(Row).Cells(21).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            DG.Rows(Row).Cells(22).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)

                            ' A negative money margin tints all seven output cells LightSalmon.
                            ' Otherwise they are set back to LightGray, so a corrected row loses
                            ' the warning.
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

                    ' The "660" branch still divides the rate out of the gross price, so margins
                    ' use a tax-excluded price. Cells 21 and 22 get 0, though. With rate 18 and
                    ' gross 118, net is 100 and both VAT cells are 0.
                    Case "660"


                        Try

                            M_Stapka_DDV = DG.Rows(Row).Cells(15).Value
                            M_kolicina = DG.Rows(Row).Cells(4).Value
                            M_Edin_Cena_Bez_DDV = DG.Rows(Row).Cells(9).Value

                            M_Prod_CenaSODDV = DG.Rows(Row).Cells(19).Value
                            'izlez


                            M_ProdCenaBezDDV = M_Prod_CenaSODDV / ((M_Stapka_DDV / 100) + 1)
                            M_Prod_IznosSoDDV = (M_Prod_CenaSODDV * M_kolicina)
                            ' Zero unit VAT and zero VAT amount mean these rows add nothing to the
                            ' 18, 10 or 5 output-VAT totals later.
                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0

                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                            M_Marza_Pos = 0
                            If M_Edin_Cena_Bez_DDV > 0 Then
                                M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
                            End If


                            'end izlez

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
                    ' Other prefixes leave the row's cells and colours as they were.
                    Case Else

                End Select

            ' This branch repeats the setting-0 logic step for step. A change to one branch has to
            ' be mirrored in the other to keep them consistent.
            Case 1
                If Pr1 = Nothing Then Exit Sub

                Dim Magacin = Pr1.Substring(0, 3)
                Select Case Magacin
                    Case "663"


                        Try

                            M_Stapka_DDV = DG.Rows(Row).Cells(15).Value
                            M_kolicina = DG.Rows(Row).Cells(4).Value
                            M_Edin_Cena_Bez_DDV = DG.Rows(Row).Cells(9).Value

                            ' Cell 19 again serves as both source and destination, as in the
                            ' setting-0 "663" branch.
                            M_Prod_CenaSODDV = DG.Rows(Row).Cells(19).Value
                            'izlez

                            M_ProdCenaBezDDV = M_Prod_CenaSODDV / ((M_Stapka_DDV / 100) + 1)
                            M_Prod_IznosSoDDV = (M_Prod_CenaSODDV * M_kolicina)
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina

                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            M_Marza_Pos = 0
                            If M_Edin_Cena_Bez_DDV > 0 Then
                                M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
                            End If

                            'end izlez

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
                    Case "660"


                        Try

                            M_Stapka_DDV = DG.Rows(Row).Cells(15).Value
                            M_kolicina = DG.Rows(Row).Cells(4).Value
                            M_Edin_Cena_Bez_DDV = DG.Rows(Row).Cells(9).Value

                            ' Same "660" rule as above: the rate is divided out of the price, but
                            ' the VAT cells are forced to 0.
                            M_Prod_CenaSODDV = DG.Rows(Row).Cells(19).Value
                            'izlez

                            M_ProdCenaBezDDV = M_Prod_CenaSODDV / ((M_Stapka_DDV / 100) + 1)
                            M_Prod_IznosSoDDV = (M_Prod_CenaSODDV * M_kolicina)
                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0

                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV


                            M_Marza_Pos = 0
                            If M_Edin_Cena_Bez_DDV > 0 Then
                                M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
                            End If


                            'end izlez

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
                    ' Unmatched prefixes write nothing.
                    Case Else

                End Select
        End Select

    End Sub
    ''' <summary>
    ''' Makes three passes over every grid row, then rounds the sums with rumb into the summary
    ''' controls. It finally flags any input-VAT total that differs from the value the user entered.
    ''' </summary>
    Public Sub mat_Shumat_Gjithsej()
        Try
            Dim Vred_Bez_DDV_Promet18 As Double = 0
            Dim Vred_Bez_DDV_Promet10 As Double = 0
            Dim Vred_Bez_DDV_Promet5 As Double = 0
            Dim Vred_Bez_DDV_Promet0 As Double = 0
            Dim Iznos_Osnova0 As Double = 0
            Dim Iznos_Osnova5 As Double = 0
            Dim Iznos_Osnova10 As Double = 0
            Dim Iznos_Osnova18 As Double = 0
            Dim Vred_Bez_DDV As Double = 0
            Dim Vred_Nabaven As Double = 0
            Dim Rabat As Double = 0
            Dim Marza As Double = 0
            Dim vkup_ddv5 As Double = 0
            Dim vkup_ddv10 As Double = 0
            Dim vkup_ddv18 As Double = 0
            Dim vkupno_stavki As Double = 0


            Dim vDDV5 As Double
            Dim vDDV10 As Double
            Dim vDDV18 As Double

            If DG.Rows.Count > 0 Then
                For i = 0 To DG.Rows.Count - 1
                    ' Sums cell 11 into a base per rate. Only the rates 18, 5, 0 and 10 are
                    ' counted, and the flag columns 23 and 24 are not checked here, so flagged
                    ' rows still enter the bases.
                    If DG.Rows(i).Cells(15).Value = 18 Then
                        Vred_Bez_DDV_Promet18 = Vred_Bez_DDV_Promet18 + DG.Rows(i).Cells(11).Value

                    ElseIf DG.Rows(i).Cells(15).Value = 5 Then
                        Vred_Bez_DDV_Promet5 = Vred_Bez_DDV_Promet5 + DG.Rows(i).Cells(11).Value

                    ElseIf DG.Rows(i).Cells(15).Value = 0 Then
                        Vred_Bez_DDV_Promet0 = Vred_Bez_DDV_Promet0 + DG.Rows(i).Cells(11).Value

                    ElseIf DG.Rows(i).Cells(15).Value = 10 Then
                        Vred_Bez_DDV_Promet10 = Vred_Bez_DDV_Promet10 + DG.Rows(i).Cells(11).Value

                    End If
                Next

            End If

            If DG.Rows.Count > 0 Then
                For i = 0 To DG.Rows.Count - 1
                    ' Only rows whose cells 23 and 24 are both False feed the purchase, discount,
                    ' margin, output-VAT and grand totals.
                    If DG.Rows(i).Cells(23).Value = False Then
                        If DG.Rows(i).Cells(24).Value = False Then
                            ' Value accumulates quantity × cell 5. The net purchase value is
                            ' recomputed on every row as running value minus running discount, so
                            ' it ends as the total value less the total discount. Example: 2 × 50
                            ' + 1 × 30 with discounts 10 and 0 gives 130 - 10 = 120.
                            Vred_Bez_DDV = Vred_Bez_DDV + (DG.Rows(i).Cells(5).Value * DG.Rows(i).Cells(4).Value)
                            Rabat = Rabat + DG.Rows(i).Cells(8).Value
                            Vred_Nabaven = Vred_Bez_DDV - Rabat
                            ' Margin uses the per-unit money margin that Matematika_DDVMK_19
                            ' stored in cell 17, times quantity. A row never recalculated
                            ' contributes whatever cell 17 holds.
                            Marza = Marza + (DG.Rows(i).Cells(17).Value * DG.Rows(i).Cells(4).Value)


                            ' Output VAT from cell 22 is grouped only for rates 18, 10 and 5.
                            ' Rate-0 and other rows add nothing here.
                            If DG.Rows(i).Cells(15).Value = 18 Then
                                vkup_ddv18 = vkup_ddv18 + DG.Rows(i).Cells(22).Value

                            ElseIf DG.Rows(i).Cells(15).Value = 10 Then
                                vkup_ddv10 = vkup_ddv10 + DG.Rows(i).Cells(22).Value

                            ElseIf DG.Rows(i).Cells(15).Value = 5 Then

                                vkup_ddv5 = vkup_ddv5 + DG.Rows(i).Cells(22).Value

                            End If

                            ' The grand total is rebuilt from the running sums after each included
                            ' row, so after the loop it is net purchase + margin + all output VAT.
                            ' Example: 120 + 40 + 36 = 196. It stays 0 when no row passes both
                            ' flags.
                            vkupno_stavki = Vred_Nabaven + Marza + vkup_ddv5 + vkup_ddv18 + vkup_ddv10
                        End If

                    End If
                Next
            End If

            ' Input VAT from cell 14 is summed per rate over all rows with no flag filtering. Rate
            ' 0 has no input-VAT bucket.
            vDDV5 = 0
            vDDV10 = 0
            vDDV18 = 0
            If DG.Rows.Count > 0 Then
                For i = 0 To DG.Rows.Count - 1

                    If DG.Rows(i).Cells(15).Value = 18 Then
                        vDDV18 = vDDV18 + DG.Rows(i).Cells(14).Value
                    End If
                    If DG.Rows(i).Cells(15).Value = 5 Then
                        vDDV5 = vDDV5 + DG.Rows(i).Cells(14).Value
                    End If
                    If DG.Rows(i).Cells(15).Value = 10 Then
                        vDDV10 = vDDV10 + DG.Rows(i).Cells(14).Value
                    End If

                Next
            End If

            ' Every total goes through rumb before reaching its control, so the comparisons below
            ' use the rounded values.
            t_vlddv18.Value = rumb(vDDV18)
            t_vlDDV10.Value = rumb(vDDV10)
            t_vlDDV5.Value = rumb(vDDV5)
            V_Marza.Value = rumb(Marza)
            V_Nab_Vred.Value = rumb(Vred_Nabaven)
            V_Rabat.Value = rumb(Rabat)
            V_Vkalk18.Value = rumb(vkup_ddv18)
            V_Vkalk10.Value = rumb(vkup_ddv10)
            V_Vkalk5.Value = rumb(vkup_ddv5)
            V_Vkupno.Value = rumb(vkupno_stavki)
            V_Vred_BezDDV.Value = rumb(Vred_Bez_DDV)
            vkup_Osn18.Value = rumb(Vred_Bez_DDV_Promet18)
            Vkup_Osn10.Value = rumb(Vred_Bez_DDV_Promet10)
            Vkup_Osn0.Value = rumb(Vred_Bez_DDV_Promet0)
            Vkup_Osn5.Value = rumb(Vred_Bez_DDV_Promet5)


            ' The entered input VAT is compared with the computed value by exact equality. Any
            ' difference turns the field LightCoral, and a match resets it to White.
            If txt_Vlezen_5.Value <> t_vlDDV5.Value Then
                t_vlDDV5.Appearance.BackColor = Color.LightCoral
            Else
                t_vlDDV5.Appearance.BackColor = Color.White
            End If

            If txt_Vlezen_18.Value <> t_vlddv18.Value Then
                t_vlddv18.Appearance.BackColor = Color.LightCoral
            Else
                t_vlddv18.Appearance.BackColor = Color.White
            End If

            If txt_Vlezen_10.Value <> t_vlDDV10.Value Then
                t_vlDDV10.Appearance.BackColor = Color.LightCoral
            Else
                t_vlDDV10.Appearance.BackColor = Color.White
            End If


        Catch ex As Exception
            ' Any exception stops the remaining writes and shows the full exception text. Controls
            ' that were already assigned keep their new values.
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the next document number for the given document type and place: the highest stored
    ''' number plus 1, or 1 when none exist. Both values are bound as query parameters.
    ''' </summary>
    Public Function Krijo_BrojDok(ByVal tipdok As String, ByVal Prmesto As String) As Integer


        Dim sSelect = " SELECT mat_findok.Mat_FinDok_TipDok, mat_findok.Mat_FinDok_BrDok FROM mat_findok " & _
                    " WHERE mat_findok.Mat_FinDok_TipDok = @tipdok AND mat_findok.Mat_FinDok_KontoPr1 = @prmesto" & _
                    " ORDER BY mat_findok.Mat_FinDok_BrDok DESC"
        Dim MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim Tabela As New DataSet
        Try
            ' A new connection is opened on each call. It is closed on the success path once Fill
            ' has run.
            Dim MySQLConn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            MySQLConn.Open()
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand(sSelect, MySQLConn)
            cmd.Parameters.AddWithValue("@tipdok", tipdok)
            cmd.Parameters.AddWithValue("@prmesto", Prmesto)

            Tabela.Clear()

            MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter(cmd)
            ' Fill creates the table named "TABELA". It is the dataset's only table, which the
            ' check below reads as Tables(0).
            MySqlDataAdapter1.Fill(Tabela, "TABELA")
            MySQLConn.Close()

        Catch ex As Exception
            ' The message box does not return early. Execution continues to the row check below.
            MsgBox(ex.ToString)
        End Try

        ' The query sorts the numbers in descending order, so row 0 holds the largest, and Item(1)
        ' is its number column. Existing numbers 7, 12 and 3 give 12 + 1 = 13.
        If Tabela.Tables(0).Rows.Count > 0 Then
            Return CInt(Tabela.Tables(0).Rows(0).Item(1)) + 1 ' broj na faktura
        Else
            Return 1
        End If

    End Function

End Class
