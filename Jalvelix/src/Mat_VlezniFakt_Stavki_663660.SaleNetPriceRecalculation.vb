' Recalculates the selling side of one invoice grid row from the purchase price, VAT rate,
' quantity and net selling price already in it. The results go back into columns 16 to 22, and
' those cells are shaded by whether the money margin is negative. The branch is chosen first by
' My.Settings.Firma_EdbMK and then by the first three characters of Pr1. Every intermediate value
' passes through M_ members that are not declared in this method, so they keep the last row's
' figures after a call. Any failure while reading or converting a cell is swallowed by the empty
' Catch blocks.
Option Compare Text
Partial Public Class Mat_VlezniFakt_Stavki_663660
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Row indexes into DG. Columns 4, 9, 15 and 18 are inputs. Column 18 is also an output and is
    ''' written back in NUmDec2 form. Settings values 0 and 1 run identical formulas, and any other
    ''' value changes nothing.
    ''' </summary>
    Sub Matematika_DDVMK_18(ByVal Row As Integer)
        Select Case My.Settings.Firma_EdbMK
            Case 0
                ' For a String, "= Nothing" is true both for Nothing and for "", so an empty Pr1
                ' also leaves the row untouched. A non-empty Pr1 shorter than three characters
                ' makes Substring throw, and that throw is outside the Try blocks, so it reaches
                ' the caller.
                If Pr1 = Nothing Then Exit Sub

                Dim Prva19 As String = Pr1.Substring(0, 3)
                ' Only the prefixes "663" and "660" are handled. Any other prefix leaves every
                ' cell and colour as it was.
                Select Case Prva19
                    Case "663"

                        Try
                            ' The cell values are converted implicitly into the M_ members. A
                            ' blank or non-numeric cell throws before any cell is written, so the
                            ' row keeps its old display.
                            M_Stapka_DDV = DG.Item(15, Row).Value
                            M_kolicina = DG.Item(4, Row).Value
                            M_Edin_Cena_Bez_DDV = DG.Item(9, Row).Value
                            M_ProdCenaBezDDV = DG.Item(18, Row).Value

                            ' The gross price is the net price plus the rate as a percentage of
                            ' it. Example: net 100 at rate 18 gives 100*18/100+100 = 118, and
                            ' quantity 3 gives a line total of 354.
                            M_Prod_CenaSODDV = (M_ProdCenaBezDDV * M_Stapka_DDV / 100) + M_ProdCenaBezDDV
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                            ' The per-unit VAT is gross minus net, and the line VAT is that times
                            ' quantity. With the numbers above, that is 118-100 = 18 per unit and
                            ' 54 for the line.
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina

                            ' This is the money margin per unit, net selling price minus purchase
                            ' price. For example, 100 - 80 = 20. Its sign alone decides the row
                            ' colouring below.
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                            ' The percentage is taken on the purchase price. A zero or negative
                            ' purchase price skips this, so col 16 receives 0.
                            M_Marza_Pos = 0
                            If M_Edin_Cena_Bez_DDV > 0 Then
                                ' Example: selling 100 and purchase 80 give (10000-8000)/80 = 25.
                                M_Marza_Pos = ((M_ProdCenaBezDDV * 100) - (M_Edin_Cena_Bez_DDV * 100)) / M_Edin_Cena_Bez_DDV
                            End If
                            ' All seven outputs pass through NUmDec2 with 4 before being stored.
                            ' The Marza_Pos and Marza_Den values are computed from the unconverted
                            ' figures, not from what lands in the cells.
                            DG.Item(16, Row).Value = NUmDec2(M_Marza_Pos, 4) 'Marza Pos
                            DG.Item(17, Row).Value = NUmDec2(M_Marza_Den, 4)
                            DG.Item(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 4) 'Prod cena bez DDV
                            DG.Item(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            DG.Item(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 4) 'prod iznos so DDV
                            DG.Item(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            DG.Item(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4) 'Prod DDV iznos

                            ' A margin of exactly zero counts as non-negative and is shaded gray.
                            ' Both arms set all seven cells, so a row whose margin turns positive
                            ' again loses the salmon colour.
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

                    ' Under "660" the gross price and line total still add VAT at the row's rate,
                    ' but both VAT columns are forced to zero. Example: net 100, rate 18 and
                    ' quantity 3 store 118 and 354 in columns 19 and 20, and 0 in columns 21 and
                    ' 22.
                    Case "660"

                        Try
                            M_Stapka_DDV = DG.Item(15, Row).Value
                            M_kolicina = DG.Item(4, Row).Value
                            M_Edin_Cena_Bez_DDV = DG.Item(9, Row).Value
                            M_ProdCenaBezDDV = DG.Item(18, Row).Value

                            M_Prod_CenaSODDV = (M_ProdCenaBezDDV * M_Stapka_DDV / 100) + M_ProdCenaBezDDV
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                            ' Columns 21 and 22 therefore no longer equal column 19 minus column
                            ' 18. Any code summing VAT from those columns gets nothing for "660"
                            ' rows.
                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0

                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                            M_Marza_Pos = 0
                            ' As in the "663" branch, a purchase price of zero or less leaves the
                            ' percentage at 0 rather than dividing by it.
                            If M_Edin_Cena_Bez_DDV > 0 Then
                                M_Marza_Pos = ((M_ProdCenaBezDDV * 100) - (M_Edin_Cena_Bez_DDV * 100)) / M_Edin_Cena_Bez_DDV
                            End If
                            DG.Item(16, Row).Value = NUmDec2(M_Marza_Pos, 4) 'Marza Pos
                            DG.Item(17, Row).Value = NUmDec2(M_Marza_Den, 4)
                            DG.Item(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 4) 'Prod cena bez DDV
                            DG.Item(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            DG.Item(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 4) 'prod iznos so DDV
                            DG.Item(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            DG.Item(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4) 'Prod DDV iznos

                            ' The colouring rule matches the "663" branch: salmon across columns
                            ' 16 to 22 for a loss, gray otherwise.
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

            ' This block repeats the setting-0 calculations line for line. The only difference is
            ' the early exit after salmon shading, and nothing follows that shading anyway.
            Case 1
                If Pr1 = Nothing Then Exit Sub

                Dim Prva19 As String = Pr1.Substring(0, 3)
                Select Case Prva19
                    Case "663"

                        Try
                            ' The same four input columns are read here, and a failed conversion
                            ' is swallowed the same way.
                            M_Stapka_DDV = DG.Item(15, Row).Value
                            M_kolicina = DG.Item(4, Row).Value
                            M_Edin_Cena_Bez_DDV = DG.Item(9, Row).Value
                            M_ProdCenaBezDDV = DG.Item(18, Row).Value

                            M_Prod_CenaSODDV = (M_ProdCenaBezDDV * M_Stapka_DDV / 100) + M_ProdCenaBezDDV
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                            ' The VAT is derived from the difference between gross and net, so it
                            ' follows any change to the rate formula above.
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina

                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                            M_Marza_Pos = 0
                            If M_Edin_Cena_Bez_DDV > 0 Then
                                ' The percentage is still based on the purchase price, giving 25
                                ' for selling 100 against purchase 80.
                                M_Marza_Pos = ((M_ProdCenaBezDDV * 100) - (M_Edin_Cena_Bez_DDV * 100)) / M_Edin_Cena_Bez_DDV
                            End If
                            DG.Item(16, Row).Value = NUmDec2(M_Marza_Pos, 4) 'Marza Pos
                            DG.Item(17, Row).Value = NUmDec2(M_Marza_Den, 4)
                            DG.Item(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 4) 'Prod cena bez DDV
                            DG.Item(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            DG.Item(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 4) 'prod iznos so DDV
                            DG.Item(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            DG.Item(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4) 'Prod DDV iznos

                            If M_Marza_Den < 0 Then
                                DG.Item(16, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(17, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(18, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(19, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(20, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(21, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(22, Row).Style.BackColor = Color.LightSalmon
                                ' Leaving here skips only the end of the Try and the Select, so
                                ' the cells end up exactly as under setting 0.
                                Exit Sub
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

                    ' The "660" handling under setting 1 computes gross price and totals with VAT
                    ' but stores zero VAT, like its setting-0 twin.
                    Case "660"

                        Try
                            M_Stapka_DDV = DG.Item(15, Row).Value
                            M_kolicina = DG.Item(4, Row).Value
                            M_Edin_Cena_Bez_DDV = DG.Item(9, Row).Value
                            M_ProdCenaBezDDV = DG.Item(18, Row).Value

                            M_Prod_CenaSODDV = (M_ProdCenaBezDDV * M_Stapka_DDV / 100) + M_ProdCenaBezDDV
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                            ' These zeros overwrite whatever a previous call left in the M_ VAT
                            ' members.
                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0

                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                            M_Marza_Pos = 0
                            If M_Edin_Cena_Bez_DDV > 0 Then
                                M_Marza_Pos = ((M_ProdCenaBezDDV * 100) - (M_Edin_Cena_Bez_DDV * 100)) / M_Edin_Cena_Bez_DDV
                            End If
                            DG.Item(16, Row).Value = NUmDec2(M_Marza_Pos, 4) 'Marza Pos
                            DG.Item(17, Row).Value = NUmDec2(M_Marza_Den, 4)
                            DG.Item(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 4) 'Prod cena bez DDV
                            DG.Item(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            DG.Item(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 4) 'prod iznos so DDV
                            DG.Item(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            DG.Item(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4) 'Prod DDV iznos

                            ' A negative money margin colours the seven output cells salmon, and
                            ' the early exit then ends the call.
                            If M_Marza_Den < 0 Then
                                DG.Item(16, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(17, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(18, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(19, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(20, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(21, Row).Style.BackColor = Color.LightSalmon
                                DG.Item(22, Row).Style.BackColor = Color.LightSalmon
                                ' The effect is the same as falling through, since no step follows
                                ' the colouring.
                                Exit Sub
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
End Class
