' Recalculates one row of a goods-return item grid from its gross amount. The VAT rate, quantity,
' discount percent, margin percent and gross amount are read from fixed grid columns, a chain of
' price, discount, VAT and selling-price values is derived from them, and the results are written
' back into the same row. The work runs only when the company setting is 0 or 1 and the first
' three characters of Par_Pr1 are "663" or "660"; both setting values run identical steps, and
' "660" differs from "663" only in zeroing output VAT. Intermediate values live in shared M_
' fields, and each step reads what the previous one stored, so the order of the assignments
' matters. Option Compare Text makes the string matches below case-insensitive.
Option Compare Text

Partial Public Class MatEX_Povratnica_PLT_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Row is the grid row index. Columns 4 (quantity), 7 (discount percent), 12 (gross amount), 15
    ''' (VAT rate) and 16 (margin percent) are inputs, and columns 5 to 14 and 17 to 22 receive the
    ''' results. Nothing is returned: the caller sees the outcome only in the grid cells and in the
    ''' M_ fields, which keep this row's values after the call.
    ''' </summary>
    Public Sub Matematika_DDVMK_12(ByVal Row As Integer)
        ' A setting value other than 0 or 1 matches no Case, so the row is left untouched.
        Select Case My.Settings.Firma_EdbMK
            Case 0
                ' In Visual Basic, comparing a String to Nothing with = is also true for an empty
                ' string, so in both cases the method leaves before Substring is reached.
                If Par_Pr1 = Nothing Then Exit Sub
                ' Only the first three characters select the branch; any other prefix matches no
                ' Case and the row is not recalculated.
                Select Case Par_Pr1.Substring(0, 3)
                    ' Full VAT branch: input VAT on the purchase price and output VAT on the
                    ' selling price are both calculated.
                    Case "663"
                        ' Any exception from reading, converting or dividing is caught and
                        ' discarded with no message. All calculations come before the first write,
                        ' so a failure there leaves the row as it was; a failure during the writes
                        ' leaves the earlier cells already updated.
                        Try
                            'stavki OSNOVNI PODATOCI
                            M_Stapka_DDV = DG.Item(15, Row).Value
                            M_kolicina = DG.Item(4, Row).Value
                            M_Rabatposto = DG.Item(7, Row).Value
                            M_Marza_Pos = DG.Item(16, Row).Value
                            ' The next line backs the net unit price out of the gross line amount
                            ' by dividing by quantity and then by 1 plus the rate; for example,
                            ' gross 1180, quantity 10 and rate 18 give 1180 / 10 / 1.18 = 100.
                            M_Iznos_So_DDV = DG.Item(12, Row).Value

                            'PRESMETKI STAVKA
                            M_cena_bez_DDV = M_Iznos_So_DDV / M_kolicina / ((M_Stapka_DDV / 100) + 1)
                            ' Re-applying the rate restores the gross unit price before discount,
                            ' 100 * 1.18 = 118.
                            M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            ' The discount is taken from the net price, not the gross one: 10
                            ' percent of 100 is 10.
                            M_Rabatden = (M_cena_bez_DDV * M_Rabatposto) / 100
                            ' Net unit price after discount, 100 - 10 = 90; every later value
                            ' builds on this rather than on the pre-discount price.
                            M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            ' The line net total uses the discounted price, 90 * 10 = 900, while
                            ' column 12 is not recomputed from it and keeps the gross amount that
                            ' was entered.
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina

                            ' Input VAT on the discounted price, per unit and then per line: 90 *
                            ' 0.18 = 16.2, times 10 gives 162.
                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                            ' Selling price without VAT marks up the discounted net price by the
                            ' margin percent from column 16; with 20 percent, 90 * 20 / 100 + 90 =
                            ' 108.
                            M_ProdCenaBezDDV = (((M_Edin_Cena_Bez_DDV * M_Marza_Pos) / 100) + M_Edin_Cena_Bez_DDV)
                            ' Adds VAT to the selling price, 108 * 18 / 100 + 108 = 127.44, and
                            ' the next line multiplies it by quantity for a line total of 1274.4.
                            M_Prod_CenaSODDV = ((M_ProdCenaBezDDV * M_Stapka_DDV) / 100) + M_ProdCenaBezDDV
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' Output VAT is the difference between the selling price with and
                            ' without VAT: 127.44 - 108 = 19.44 per unit, and 194.4 per line.
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                            ' Margin amount per unit is selling net minus discounted net, 108 - 90
                            ' = 18; its sign decides the row colouring below.
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                            'prikaz stavki
                            DG.Item(4, Row).Value = M_kolicina
                            ' Columns 4, 7 and 12 are written back with the values just read from
                            ' them, so they change only by numeric conversion; columns 15 and 16
                            ' are not written at all.
                            DG.Item(5, Row).Value = M_cena_bez_DDV
                            DG.Item(6, Row).Value = M_Cena_SO_DDV
                            DG.Item(7, Row).Value = M_Rabatposto
                            DG.Item(8, Row).Value = M_Rabatden
                            DG.Item(9, Row).Value = M_Edin_Cena_Bez_DDV
                            DG.Item(10, Row).Value = M_edin_cena_So_DDV
                            DG.Item(11, Row).Value = M_Iznos_BezDDV
                            DG.Item(12, Row).Value = M_Iznos_So_DDV
                            DG.Item(13, Row).Value = M_DDV_Ed_Cena_Vlezen
                            DG.Item(14, Row).Value = M_DDV_Iznos_Vlezen
                            ' Column 17 holds the margin amount; columns 13 and 14 hold input VAT
                            ' and columns 21 and 22 hold output VAT.
                            DG.Item(17, Row).Value = M_Marza_Den
                            DG.Item(18, Row).Value = M_ProdCenaBezDDV
                            DG.Item(19, Row).Value = M_Prod_CenaSODDV
                            DG.Item(20, Row).Value = M_Prod_IznosSoDDV
                            DG.Item(21, Row).Value = M_DDVEdinCena_Izlez
                            DG.Item(22, Row).Value = M_DDV_Iznos_Izlez
                            ' A negative margin amount paints columns 16 to 22 LightSalmon; with a
                            ' positive net unit price, this happens only when the margin percent
                            ' is negative. Otherwise the columns are set to LightGray, so a
                            ' corrected row loses the warning colour on its next recalculation.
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
                    ' Branch without output VAT: the steps match the "663" branch, except that
                    ' output VAT per unit and per line are forced to zero.
                    Case "660"
                        Try

                            'stavki OSNOVNI PODATOCI
                            M_Stapka_DDV = DG.Item(15, Row).Value
                            M_kolicina = DG.Item(4, Row).Value
                            M_Rabatposto = DG.Item(7, Row).Value
                            M_Marza_Pos = DG.Item(16, Row).Value
                            M_Iznos_So_DDV = DG.Item(12, Row).Value

                            'PRESMETKI STAVKA
                            M_cena_bez_DDV = M_Iznos_So_DDV / M_kolicina / ((M_Stapka_DDV / 100) + 1)
                            M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            M_Rabatden = (M_cena_bez_DDV * M_Rabatposto) / 100
                            M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina

                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                            M_ProdCenaBezDDV = (((M_Edin_Cena_Bez_DDV * M_Marza_Pos) / 100) + M_Edin_Cena_Bez_DDV)
                            ' The selling price with VAT still adds the rate here, so columns 19
                            ' and 20 include VAT (127.44 in the example) even though columns 21
                            ' and 22 are written as zero.
                            M_Prod_CenaSODDV = ((M_ProdCenaBezDDV * M_Stapka_DDV) / 100) + M_ProdCenaBezDDV
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' Zeroed instead of derived from the two selling prices; for the
                            ' example row, columns 21 and 22 show 0 rather than 19.44 and 194.4.
                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0
                            ' The margin does not depend on the zeroed output VAT and stays 18 in
                            ' the example.
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                            'prikaz stavki
                            DG.Item(4, Row).Value = M_kolicina
                            DG.Item(5, Row).Value = M_cena_bez_DDV
                            DG.Item(6, Row).Value = M_Cena_SO_DDV
                            DG.Item(7, Row).Value = M_Rabatposto
                            DG.Item(8, Row).Value = M_Rabatden
                            DG.Item(9, Row).Value = M_Edin_Cena_Bez_DDV
                            DG.Item(10, Row).Value = M_edin_cena_So_DDV
                            DG.Item(11, Row).Value = M_Iznos_BezDDV
                            DG.Item(12, Row).Value = M_Iznos_So_DDV
                            DG.Item(13, Row).Value = M_DDV_Ed_Cena_Vlezen
                            DG.Item(14, Row).Value = M_DDV_Iznos_Vlezen
                            DG.Item(17, Row).Value = M_Marza_Den
                            DG.Item(18, Row).Value = M_ProdCenaBezDDV
                            DG.Item(19, Row).Value = M_Prod_CenaSODDV
                            DG.Item(20, Row).Value = M_Prod_IznosSoDDV
                            DG.Item(21, Row).Value = M_DDVEdinCena_Izlez
                            DG.Item(22, Row).Value = M_DDV_Iznos_Izlez
                            ' Same colouring rule as in the "663" branch; columns 21 and 22 are
                            ' recoloured even though they hold zero here.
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
            ' Setting value 1 runs the same steps as value 0 for both prefixes, so a change to the
            ' calculation has to be made in all four branches to keep them consistent.
            Case 1
                ' Same early exit on a missing or empty Par_Pr1 as under setting 0.
                If Par_Pr1 = Nothing Then Exit Sub
                Select Case Par_Pr1.Substring(0, 3)
                    ' Full VAT branch, identical to the "663" branch under setting 0.
                    Case "663"
                        Try

                            'stavki OSNOVNI PODATOCI
                            M_Stapka_DDV = DG.Item(15, Row).Value
                            M_kolicina = DG.Item(4, Row).Value
                            M_Rabatposto = DG.Item(7, Row).Value
                            M_Marza_Pos = DG.Item(16, Row).Value
                            M_Iznos_So_DDV = DG.Item(12, Row).Value

                            'PRESMETKI STAVKA
                            M_cena_bez_DDV = M_Iznos_So_DDV / M_kolicina / ((M_Stapka_DDV / 100) + 1)
                            M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            M_Rabatden = (M_cena_bez_DDV * M_Rabatposto) / 100
                            M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina

                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                            M_ProdCenaBezDDV = (((M_Edin_Cena_Bez_DDV * M_Marza_Pos) / 100) + M_Edin_Cena_Bez_DDV)
                            M_Prod_CenaSODDV = ((M_ProdCenaBezDDV * M_Stapka_DDV) / 100) + M_ProdCenaBezDDV
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' Output VAT per unit is the difference of the two selling prices, as
                            ' under setting 0.
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                            'prikaz stavki
                            DG.Item(4, Row).Value = M_kolicina
                            DG.Item(5, Row).Value = M_cena_bez_DDV
                            DG.Item(6, Row).Value = M_Cena_SO_DDV
                            DG.Item(7, Row).Value = M_Rabatposto
                            DG.Item(8, Row).Value = M_Rabatden
                            DG.Item(9, Row).Value = M_Edin_Cena_Bez_DDV
                            DG.Item(10, Row).Value = M_edin_cena_So_DDV
                            DG.Item(11, Row).Value = M_Iznos_BezDDV
                            DG.Item(12, Row).Value = M_Iznos_So_DDV
                            DG.Item(13, Row).Value = M_DDV_Ed_Cena_Vlezen
                            DG.Item(14, Row).Value = M_DDV_Iznos_Vlezen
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
                    ' Branch without output VAT, identical to the "660" branch under setting 0.
                    Case "660"
                        Try

                            'stavki OSNOVNI PODATOCI
                            M_Stapka_DDV = DG.Item(15, Row).Value
                            M_kolicina = DG.Item(4, Row).Value
                            M_Rabatposto = DG.Item(7, Row).Value
                            M_Marza_Pos = DG.Item(16, Row).Value
                            M_Iznos_So_DDV = DG.Item(12, Row).Value

                            'PRESMETKI STAVKA
                            M_cena_bez_DDV = M_Iznos_So_DDV / M_kolicina / ((M_Stapka_DDV / 100) + 1)
                            M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            M_Rabatden = (M_cena_bez_DDV * M_Rabatposto) / 100
                            M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina

                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                            M_ProdCenaBezDDV = (((M_Edin_Cena_Bez_DDV * M_Marza_Pos) / 100) + M_Edin_Cena_Bez_DDV)
                            M_Prod_CenaSODDV = ((M_ProdCenaBezDDV * M_Stapka_DDV) / 100) + M_ProdCenaBezDDV
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' Output VAT is forced to zero here as well, while the selling price
                            ' with VAT above still includes the rate.
                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                            'prikaz stavki
                            DG.Item(4, Row).Value = M_kolicina
                            DG.Item(5, Row).Value = M_cena_bez_DDV
                            DG.Item(6, Row).Value = M_Cena_SO_DDV
                            DG.Item(7, Row).Value = M_Rabatposto
                            DG.Item(8, Row).Value = M_Rabatden
                            DG.Item(9, Row).Value = M_Edin_Cena_Bez_DDV
                            DG.Item(10, Row).Value = M_edin_cena_So_DDV
                            DG.Item(11, Row).Value = M_Iznos_BezDDV
                            DG.Item(12, Row).Value = M_Iznos_So_DDV
                            DG.Item(13, Row).Value = M_DDV_Ed_Cena_Vlezen
                            DG.Item(14, Row).Value = M_DDV_Iznos_Vlezen
                            DG.Item(17, Row).Value = M_Marza_Den
                            DG.Item(18, Row).Value = M_ProdCenaBezDDV
                            DG.Item(19, Row).Value = M_Prod_CenaSODDV
                            DG.Item(20, Row).Value = M_Prod_IznosSoDDV
                            DG.Item(21, Row).Value = M_DDVEdinCena_Izlez
                            DG.Item(22, Row).Value = M_DDV_Iznos_Izlez
                            ' Same LightSalmon/LightGray rule over columns 16 to 22, driven by the
                            ' sign of the margin amount.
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
End Class
