' Recalculates the selling side of one row from its purchase figures. A VAT rate, a quantity, a
' unit price without VAT and a margin percentage are read from DG, and the method derives the
' selling price without and with VAT, the row total, the output VAT and the margin amount. These
' are written back into columns 16 to 22, which are then shaded by the sign of the margin. Besides
' the row index passed in, the outcome depends on My.Settings.Firma_EdbMK and the first three
' characters of Pr1. The intermediate figures go into M_ members rather than locals, so after a
' call they keep the values computed for that row. Option Compare Text makes the string
' comparisons in this file, including the Select Case on the Pr1 prefix, use text comparison.
Option Compare Text

Partial Public Class Mat_VlezniFakt_Stavki_663660
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Row is the second index for every read and write on DG; only columns 4, 9, 15 and 16 are
    ''' read and only 16 to 22 are written. When the setting is neither 0 nor 1, or the Pr1 prefix
    ''' is neither "663" nor "660", the method returns without touching anything.
    ''' </summary>
    Public Sub Matematika_DDVMK_16(ByVal Row As Integer)
        ' Setting values 0 and 1 run identical code, so a change to the formulas or colours has to
        ' be made in both branches to keep them in step.
        Select Case My.Settings.Firma_EdbMK
            Case 0
                ' With Pr1 set to Nothing the row is left unchanged. Otherwise Pr1 must be at
                ' least three characters long, because the Substring call below sits outside any
                ' Try and would throw to the caller.
                If Pr1 = Nothing Then
                    Exit Sub
                Else
                    ' The prefix chooses the VAT handling. "663" computes output VAT from the
                    ' rate, while "660" still adds the rate into the selling price but records
                    ' zero output VAT.
                    Select Case Pr1.Substring(0, 3)
                        Case "663"
                            ' Any exception in this block, such as a value that cannot convert to
                            ' a number, is swallowed silently. Because all four reads happen
                            ' before any write, a failed conversion leaves columns 16 to 22
                            ' exactly as they were.
                            Try
                                M_Stapka_DDV = DG(15, Row).Value
                                M_kolicina = DG(4, Row).Value
                                M_Edin_Cena_Bez_DDV = DG(9, Row).Value
                                M_Marza_Pos = DG(16, Row).Value
                                ' Markup is applied to the cost without VAT: cost 100 with margin
                                ' 20 gives 100*20/100+100 = 120. A negative margin percentage
                                ' gives a price below cost.
                                M_ProdCenaBezDDV = (M_Edin_Cena_Bez_DDV * M_Marza_Pos / 100) + M_Edin_Cena_Bez_DDV
                                ' VAT is added on top of the marked-up price: 120 at rate 18 gives
                                ' 120*18/100+120 = 141.6, and with quantity 5 the row total on the
                                ' next line is 708.
                                M_Prod_CenaSODDV = (M_ProdCenaBezDDV * M_Stapka_DDV / 100) + M_ProdCenaBezDDV
                                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                                ' Output VAT per unit is the gap between the two selling prices,
                                ' 141.6 - 120 = 21.6 in the example, and 21.6 * 5 = 108 for the
                                ' row.
                                M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                                M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina

                                ' The margin amount per unit is the selling price without VAT
                                ' minus cost, 120 - 100 = 20 in the example. Its sign alone drives
                                ' the shading below.
                                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                                ' Column 16 is both an input and an output: the margin percentage
                                ' read above is written back through NUmDec2 with 4, alongside the
                                ' six derived values.
                                DG(16, Row).Value = NUmDec2(M_Marza_Pos, 4)
                                DG(17, Row).Value = NUmDec2(M_Marza_Den, 4)
                                DG(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                                DG(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                                DG(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                                DG(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                                DG(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)
                                ' A negative margin amount marks columns 16 to 22 in LightSalmon,
                                ' and zero or positive restores LightGray, so re-running after an
                                ' edit clears an earlier warning. For example, cost 100 with
                                ' margin -10 gives a selling price of 90 and a margin amount of
                                ' -10, so the row turns salmon.
                                If M_Marza_Den < 0 Then
                                    DG(16, Row).Style.BackColor = Color.LightSalmon
                                    DG(17, Row).Style.BackColor = Color.LightSalmon
                                    DG(18, Row).Style.BackColor = Color.LightSalmon
                                    DG(19, Row).Style.BackColor = Color.LightSalmon
                                    DG(20, Row).Style.BackColor = Color.LightSalmon
                                    DG(21, Row).Style.BackColor = Color.LightSalmon
                                    DG(22, Row).Style.BackColor = Color.LightSalmon
                                Else
                                    DG(16, Row).Style.BackColor = Color.LightGray
                                    DG(17, Row).Style.BackColor = Color.LightGray
                                    DG(18, Row).Style.BackColor = Color.LightGray
                                    DG(19, Row).Style.BackColor = Color.LightGray
                                    DG(20, Row).Style.BackColor = Color.LightGray
                                    DG(21, Row).Style.BackColor = Color.LightGray
                                    DG(22, Row).Style.BackColor = Color.LightGray
                                End If
                            Catch ex As Exception

                            End Try

                        ' Same steps as "663" except for the two output VAT figures.
                        Case "660"
                            Try
                                M_Stapka_DDV = DG(15, Row).Value
                                M_kolicina = DG(4, Row).Value
                                M_Edin_Cena_Bez_DDV = DG(9, Row).Value
                                M_Marza_Pos = DG(16, Row).Value
                                M_ProdCenaBezDDV = (M_Edin_Cena_Bez_DDV * M_Marza_Pos / 100) + M_Edin_Cena_Bez_DDV
                                M_Prod_CenaSODDV = (M_ProdCenaBezDDV * M_Stapka_DDV / 100) + M_ProdCenaBezDDV
                                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                                ' Both output VAT figures are forced to zero while columns 19 and
                                ' 20 still include the rate. With the example figures, column 20
                                ' shows 708 but columns 21 and 22 show 0.
                                M_DDVEdinCena_Izlez = 0
                                M_DDV_Iznos_Izlez = 0

                                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                                DG(16, Row).Value = NUmDec2(M_Marza_Pos, 4)
                                DG(17, Row).Value = NUmDec2(M_Marza_Den, 4)
                                DG(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                                DG(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                                DG(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                                DG(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                                DG(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)

                                If M_Marza_Den < 0 Then
                                    DG(16, Row).Style.BackColor = Color.LightSalmon
                                    DG(17, Row).Style.BackColor = Color.LightSalmon
                                    DG(18, Row).Style.BackColor = Color.LightSalmon
                                    DG(19, Row).Style.BackColor = Color.LightSalmon
                                    DG(20, Row).Style.BackColor = Color.LightSalmon
                                    DG(21, Row).Style.BackColor = Color.LightSalmon
                                    DG(22, Row).Style.BackColor = Color.LightSalmon
                                Else
                                    DG(16, Row).Style.BackColor = Color.LightGray
                                    DG(17, Row).Style.BackColor = Color.LightGray
                                    DG(18, Row).Style.BackColor = Color.LightGray
                                    DG(19, Row).Style.BackColor = Color.LightGray
                                    DG(20, Row).Style.BackColor = Color.LightGray
                                    DG(21, Row).Style.BackColor = Color.LightGray
                                    DG(22, Row).Style.BackColor = Color.LightGray
                                End If
                            Catch ex As Exception

                            End Try

                    End Select

                End If

            ' Mirrors the setting 0 branch line for line; the settings value changes no
            ' calculation here.
            Case 1
                If Pr1 = Nothing Then
                    Exit Sub
                Else
                    ' The same Pr1 precondition applies: a value shorter than three characters
                    ' throws here, outside the Try.
                    Select Case Pr1.Substring(0, 3)
                        Case "663"
                            Try
                                M_Stapka_DDV = DG(15, Row).Value
                                M_kolicina = DG(4, Row).Value
                                M_Edin_Cena_Bez_DDV = DG(9, Row).Value
                                M_Marza_Pos = DG(16, Row).Value
                                M_ProdCenaBezDDV = (M_Edin_Cena_Bez_DDV * M_Marza_Pos / 100) + M_Edin_Cena_Bez_DDV
                                M_Prod_CenaSODDV = (M_ProdCenaBezDDV * M_Stapka_DDV / 100) + M_ProdCenaBezDDV
                                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                                M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                                M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina

                                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                                DG(16, Row).Value = NUmDec2(M_Marza_Pos, 4)
                                DG(17, Row).Value = NUmDec2(M_Marza_Den, 4)
                                DG(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                                DG(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                                DG(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                                DG(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                                DG(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)
                                If M_Marza_Den < 0 Then
                                    DG(16, Row).Style.BackColor = Color.LightSalmon
                                    DG(17, Row).Style.BackColor = Color.LightSalmon
                                    DG(18, Row).Style.BackColor = Color.LightSalmon
                                    DG(19, Row).Style.BackColor = Color.LightSalmon
                                    DG(20, Row).Style.BackColor = Color.LightSalmon
                                    DG(21, Row).Style.BackColor = Color.LightSalmon
                                    DG(22, Row).Style.BackColor = Color.LightSalmon
                                Else
                                    DG(16, Row).Style.BackColor = Color.LightGray
                                    DG(17, Row).Style.BackColor = Color.LightGray
                                    DG(18, Row).Style.BackColor = Color.LightGray
                                    DG(19, Row).Style.BackColor = Color.LightGray
                                    DG(20, Row).Style.BackColor = Color.LightGray
                                    DG(21, Row).Style.BackColor = Color.LightGray
                                    DG(22, Row).Style.BackColor = Color.LightGray
                                End If
                            Catch ex As Exception

                            End Try

                        ' As in the first branch, "660" keeps the VAT in the selling price but
                        ' zeros the output VAT columns.
                        Case "660"
                            Try
                                M_Stapka_DDV = DG(15, Row).Value
                                M_kolicina = DG(4, Row).Value
                                M_Edin_Cena_Bez_DDV = DG(9, Row).Value
                                M_Marza_Pos = DG(16, Row).Value
                                M_ProdCenaBezDDV = (M_Edin_Cena_Bez_DDV * M_Marza_Pos / 100) + M_Edin_Cena_Bez_DDV
                                M_Prod_CenaSODDV = (M_ProdCenaBezDDV * M_Stapka_DDV / 100) + M_ProdCenaBezDDV
                                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                                ' These zeros reach columns 21 and 22 below, while the
                                ' VAT-inclusive price and total keep the rate.
                                M_DDVEdinCena_Izlez = 0
                                M_DDV_Iznos_Izlez = 0

                                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                                DG(16, Row).Value = NUmDec2(M_Marza_Pos, 4)
                                DG(17, Row).Value = NUmDec2(M_Marza_Den, 4)
                                DG(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                                DG(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                                DG(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                                DG(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                                DG(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)
                                ' Shading follows the same sign rule as the other three blocks,
                                ' covering all seven written columns.
                                If M_Marza_Den < 0 Then
                                    DG(16, Row).Style.BackColor = Color.LightSalmon
                                    DG(17, Row).Style.BackColor = Color.LightSalmon
                                    DG(18, Row).Style.BackColor = Color.LightSalmon
                                    DG(19, Row).Style.BackColor = Color.LightSalmon
                                    DG(20, Row).Style.BackColor = Color.LightSalmon
                                    DG(21, Row).Style.BackColor = Color.LightSalmon
                                    DG(22, Row).Style.BackColor = Color.LightSalmon
                                Else
                                    DG(16, Row).Style.BackColor = Color.LightGray
                                    DG(17, Row).Style.BackColor = Color.LightGray
                                    DG(18, Row).Style.BackColor = Color.LightGray
                                    DG(19, Row).Style.BackColor = Color.LightGray
                                    DG(20, Row).Style.BackColor = Color.LightGray
                                    DG(21, Row).Style.BackColor = Color.LightGray
                                    DG(22, Row).Style.BackColor = Color.LightGray
                                End If
                            Catch ex As Exception

                            End Try

                    End Select

                End If

        End Select
    End Sub

End Class
