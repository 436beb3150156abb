' Recalculates the purchase rows of grid DG from the quantity, price, discount percentage, VAT
' rate and sale price in their cells. For each row whose column 1 is numeric it derives the
' discounted unit price, that price's share of txt_VkupTroshoci, the VAT, the margin and the sale
' amounts. It then writes them back into columns 4 to 24 and colors columns 17 to 22.
' Matematika_DDVMK_5 takes column 5, the price without VAT, as its input; Matematika_DDVMK_6 takes
' column 6, the price with VAT; the rest of the arithmetic is the same. Working values live in the
' non-local M_ variables, which after a run hold the last row processed.
Option Compare Text
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports Telerik.WinControls.Enumerations
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports MySql.Data.MySqlClient

Partial Public Class Mat_Vlezni_Priemnici_Stavki
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Recalculates every numeric row starting from the net price in column 5 and overwrites column
    ''' 6 with the price derived from it, so column 5 is the input and column 6 the output, the
    ''' reverse of Matematika_DDVMK_6. Both loops below are identical except for how the sale price
    ''' and margin are set.
    ''' </summary>
    Sub Matematika_DDVMK_5()
        Dim K_Red As Integer


        ' Only accounts starting with 660 compute a margin against an entered sale price. Every
        ' other account, and an account text shorter than three characters, takes the sale price
        ' from cost.
        If txt_PR1_konto.Text.StartsWith("660") Then
            ' Rows are visited by index from 0; a row whose column 1 is not numeric is left
            ' untouched, colors included.
            For K_Red = 0 To DG.Rows.Count - 1
                If IsNumeric(DG.Rows(K_Red).Cells(1).Value) Then

                    'citam podatoci
                    M_Stapka_DDV = CDbl(DG.Rows(K_Red).Cells(16).Value)
                    ' Column 5 is the unit price without VAT and the starting point of this
                    ' method; CDbl throws on non-numeric text in any of these cells, since only
                    ' column 1 was checked.
                    M_cena_bez_DDV = CDbl(DG.Rows(K_Red).Cells(5).Value)
                    ' KOLICINA
                    M_kolicina = CDbl(DG.Rows(K_Red).Cells(4).Value)

                    M_Rabatposto = (DG.Rows(K_Red).Cells(7).Value)
                    ' Column 19 is the entered sale price without VAT; it is read before the
                    ' branches below, which either keep it to measure the margin or replace it
                    ' with the cost-loaded price.
                    M_ProdCenaBezDDV = CDbl(DG.Rows(K_Red).Cells(19).Value)

                    ' Discount as an amount for the whole line: price 100, quantity 10 and 20%
                    ' give 100 * 10 * 20 / 100 = 200. A quantity of 0 makes the per-unit divisions
                    ' below divide by zero.
                    M_Rabatden = M_cena_bez_DDV * M_kolicina * M_Rabatposto / 100

                    ' When Par_DobDDVMK is 1, the price with VAT is the column 5 price unchanged;
                    ' otherwise the row's rate is added on top, so 100 at 18% gives 118.
                    If Par_DobDDVMK = 1 Then

                        'dobaveni so ddv
                        M_Cena_SO_DDV = M_cena_bez_DDV
                    Else
                        M_Cena_SO_DDV = M_cena_bez_DDV * (M_Stapka_DDV / 100 + 1)
                    End If


                    'Cena bez Rabat bez DDV (edinecna trosok)
                    M_Edin_Cena_Bez_DDV = (M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina

                    ' The expression reduces to E * R, where E is the discounted unit price, (1000
                    ' - 200) / 10 = 80 in the example above, and R is txt_VkupTroshoci divided by
                    ' Kthe_Iznosin(), or 0 when Kthe_Iznosin() returns 0, which avoids a division
                    ' by zero. The * 100 / 100 cancels out. With costs of 50 and Kthe_Iznosin() of
                    ' 1000, R = 0.05 and the unit cost share is 4, so each line carries costs in
                    ' proportion to its discounted price.
                    M_EdinTrosak = CDbl(((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina) * (If(Kthe_Iznosin() = 0, 0, Me.txt_VkupTroshoci.Value / Kthe_Iznosin()) * 100 / 100 + 1) - ((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina))
                    ' edinecna cena so ddv

                    M_Edin_Cena_So_DDV = M_Edin_Cena_Bez_DDV + M_EdinTrosak

                    'iznos bez trosok
                    M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina

                    ' iznos so trosok 
                    M_Iznos_So_DDV = M_Edin_Cena_So_DDV * M_kolicina

                    ' Under Par_DobDDVMK = 1 no input VAT is recorded, matching the unchanged
                    ' price in column 6; otherwise VAT per unit is taken on the discounted price,
                    ' not the cost-loaded one: 80 at 18% gives 14.4, and 144 for 10 units.
                    If Par_DobDDVMK = 1 Then
                        'ddv cena
                        M_DDV_Ed_Cena_Vlezen = 0.0
                    Else
                        'ddv cena
                        M_DDV_Ed_Cena_Vlezen = CDbl(((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina) * (M_Stapka_DDV / 100))
                    End If

                    ' iznos  ddv
                    M_DDV_Iznos_Vlezen = CDbl(M_DDV_Ed_Cena_Vlezen * M_kolicina)


                    ' With Prg_Odluka_Zadolzenie 0 the margin is measured against the entered sale
                    ' price; any other value discards that price and sells at the cost-loaded unit
                    ' price, leaving zero margin.
                    If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                        M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_So_DDV
                        ' Margin as a percentage of the cost-loaded price: a sale price of 100
                        ' against 84 gives 16 in money and 1600 / 84 ≈ 19.05 percent. A
                        ' cost-loaded price of 0 makes this divide by zero.
                        M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_So_DDV) / M_Edin_Cena_So_DDV
                        ' The sale price with VAT adds the row's rate regardless of Par_DobDDVMK:
                        ' 100 at 18% gives 118, and 1180 for 10 units.
                        M_Prod_CenaSODDV = (M_ProdCenaBezDDV * (M_Stapka_DDV / 100 + 1))
                        M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                    Else

                        M_Marza_Den = 0.0
                        M_Marza_Pos = 0.0
                        ' Column 19 is replaced, so the entered sale price is lost once this row
                        ' is written back.
                        M_ProdCenaBezDDV = M_Edin_Cena_So_DDV
                        M_Prod_CenaSODDV = (M_Edin_Cena_So_DDV * (M_Stapka_DDV / 100 + 1))
                        M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                    End If
                    ' Every value, the inputs included, is written back through NUmDec2 with 4;
                    ' column 6 is overwritten with the price derived from column 5, and column 19
                    ' with whichever sale price the branch above kept.
                    DG.Rows(K_Red).Cells(4).Value = NUmDec2(M_kolicina, 4)
                    DG.Rows(K_Red).Cells(5).Value = NUmDec2(M_cena_bez_DDV, 4)
                    DG.Rows(K_Red).Cells(6).Value = NUmDec2(M_Cena_SO_DDV, 4)
                    DG.Rows(K_Red).Cells(7).Value = NUmDec2(M_Rabatposto, 4)
                    DG.Rows(K_Red).Cells(8).Value = NUmDec2(M_Rabatden, 4)
                    DG.Rows(K_Red).Cells(9).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                    DG.Rows(K_Red).Cells(10).Value = NUmDec2(M_EdinTrosak, 4)
                    DG.Rows(K_Red).Cells(11).Value = NUmDec2(M_Edin_Cena_So_DDV, 4)
                    DG.Rows(K_Red).Cells(12).Value = NUmDec2(M_Iznos_BezDDV, 4)
                    DG.Rows(K_Red).Cells(13).Value = NUmDec2(M_Iznos_So_DDV, 4)
                    DG.Rows(K_Red).Cells(14).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                    DG.Rows(K_Red).Cells(15).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)
                    DG.Rows(K_Red).Cells(16).Value = NUmDec2(M_Stapka_DDV, 4)
                    DG.Rows(K_Red).Cells(17).Value = NUmDec2(M_Marza_Pos, 4)
                    DG.Rows(K_Red).Cells(18).Value = NUmDec2(M_Marza_Den, 4)
                    DG.Rows(K_Red).Cells(19).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                    DG.Rows(K_Red).Cells(20).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                    ' Column 21 has no variable of its own; it is the sale price without VAT times
                    ' the quantity.
                    DG.Rows(K_Red).Cells(21).Value = NUmDec2(M_ProdCenaBezDDV * M_kolicina, 4)
                    DG.Rows(K_Red).Cells(22).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                    ' Columns 23 and 24 are cleared to 0 on every recalculated row.
                    DG.Rows(K_Red).Cells(23).Value = 0
                    DG.Rows(K_Red).Cells(24).Value = 0

                    ' A negative money margin, meaning the sale price is below the cost-loaded
                    ' price, marks the six margin and sale columns; the else branch resets them,
                    ' so a row that becomes profitable loses the highlight on the next run.
                    If M_Marza_Den < 0 Then
                        DG.Rows(K_Red).Cells(17).Style.BackColor = Color.LightSalmon
                        DG.Rows(K_Red).Cells(18).Style.BackColor = Color.LightSalmon
                        DG.Rows(K_Red).Cells(19).Style.BackColor = Color.LightSalmon
                        DG.Rows(K_Red).Cells(20).Style.BackColor = Color.LightSalmon
                        DG.Rows(K_Red).Cells(21).Style.BackColor = Color.LightSalmon
                        DG.Rows(K_Red).Cells(22).Style.BackColor = Color.LightSalmon
                    Else
                        DG.Rows(K_Red).Cells(17).Style.BackColor = Color.LightGray
                        DG.Rows(K_Red).Cells(18).Style.BackColor = Color.LightGray
                        DG.Rows(K_Red).Cells(19).Style.BackColor = Color.LightGray
                        DG.Rows(K_Red).Cells(20).Style.BackColor = Color.LightGray
                        DG.Rows(K_Red).Cells(21).Style.BackColor = Color.LightGray
                        DG.Rows(K_Red).Cells(22).Style.BackColor = Color.LightGray
                    End If

                End If
            Next
        Else
            'ddv
            For K_Red = 0 To DG.Rows.Count - 1

                ' Non-numeric rows are skipped here as in the first loop.
                If IsNumeric(DG.Rows(K_Red).Cells(1).Value) Then
                    'citam podatoci
                    M_Stapka_DDV = CDbl(DG.Rows(K_Red).Cells(16).Value)
                    M_cena_bez_DDV = CDbl(DG.Rows(K_Red).Cells(5).Value)
                    ' KOLICINA
                    M_kolicina = CDbl(DG.Rows(K_Red).Cells(4).Value)

                    M_Rabatposto = (DG.Rows(K_Red).Cells(7).Value)
                    ' Column 19 is read but replaced below before any use, since this branch
                    ' always sells at the cost-loaded price.
                    M_ProdCenaBezDDV = CDbl(DG.Rows(K_Red).Cells(19).Value)

                    M_Rabatden = M_cena_bez_DDV * M_kolicina * M_Rabatposto / 100

                    If Par_DobDDVMK = 1 Then

                        'dobaveni so ddv
                        M_Cena_SO_DDV = M_cena_bez_DDV
                    Else
                        M_Cena_SO_DDV = M_cena_bez_DDV * (M_Stapka_DDV / 100 + 1)

                    End If


                    'Cena bez Rabat bez DDV (edinecna trosok)
                    M_Edin_Cena_Bez_DDV = (M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina

                    ' Same cost share as in the first loop: the discounted unit price times
                    ' txt_VkupTroshoci / Kthe_Iznosin(), or zero when Kthe_Iznosin() returns 0.
                    M_EdinTrosak = CDbl(((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina) * (If(Kthe_Iznosin() = 0, 0, Me.txt_VkupTroshoci.Value / Kthe_Iznosin()) * 100 / 100 + 1) - ((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina))
                    ' edinecna cena so ddv

                    M_Edin_Cena_So_DDV = M_Edin_Cena_Bez_DDV + M_EdinTrosak

                    'iznos bez trosok
                    M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina

                    ' iznos so trosok 
                    M_Iznos_So_DDV = M_Edin_Cena_So_DDV * M_kolicina

                    If Par_DobDDVMK = 1 Then
                        'ddv cena
                        M_DDV_Ed_Cena_Vlezen = 0.0
                    Else
                        'ddv cena
                        M_DDV_Ed_Cena_Vlezen = CDbl(((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina) * (M_Stapka_DDV / 100))

                    End If


                    ' iznos  ddv
                    M_DDV_Iznos_Vlezen = CDbl(M_DDV_Ed_Cena_Vlezen * M_kolicina)

                    ' This branch ignores Prg_Odluka_Zadolzenie: both margins are zero, and the
                    ' sale price without VAT becomes the cost-loaded unit price, for example 84,
                    ' giving 84 * 1.18 = 99.12 with VAT.
                    M_Marza_Den = 0.0
                    M_Marza_Pos = 0.0
                    M_ProdCenaBezDDV = M_Edin_Cena_So_DDV

                    M_Prod_CenaSODDV = (M_Edin_Cena_So_DDV * (M_Stapka_DDV / 100 + 1))

                    M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                    ' Written back the same way as in the first loop, so column 19 now holds the
                    ' cost-loaded price instead of what was entered.
                    DG.Rows(K_Red).Cells(4).Value = NUmDec2(M_kolicina, 4)
                    DG.Rows(K_Red).Cells(5).Value = NUmDec2(M_cena_bez_DDV, 4)
                    DG.Rows(K_Red).Cells(6).Value = NUmDec2(M_Cena_SO_DDV, 4)
                    DG.Rows(K_Red).Cells(7).Value = NUmDec2(M_Rabatposto, 4)
                    DG.Rows(K_Red).Cells(8).Value = NUmDec2(M_Rabatden, 4)
                    DG.Rows(K_Red).Cells(9).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                    DG.Rows(K_Red).Cells(10).Value = NUmDec2(M_EdinTrosak, 4)
                    DG.Rows(K_Red).Cells(11).Value = NUmDec2(M_Edin_Cena_So_DDV, 4)
                    DG.Rows(K_Red).Cells(12).Value = NUmDec2(M_Iznos_BezDDV, 4)
                    DG.Rows(K_Red).Cells(13).Value = NUmDec2(M_Iznos_So_DDV, 4)
                    DG.Rows(K_Red).Cells(14).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                    DG.Rows(K_Red).Cells(15).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)
                    DG.Rows(K_Red).Cells(16).Value = NUmDec2(M_Stapka_DDV, 4)
                    DG.Rows(K_Red).Cells(17).Value = NUmDec2(M_Marza_Pos, 4)
                    DG.Rows(K_Red).Cells(18).Value = NUmDec2(M_Marza_Den, 4)
                    DG.Rows(K_Red).Cells(19).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                    DG.Rows(K_Red).Cells(20).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                    DG.Rows(K_Red).Cells(21).Value = NUmDec2(M_ProdCenaBezDDV * M_kolicina, 4)
                    DG.Rows(K_Red).Cells(22).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                    DG.Rows(K_Red).Cells(23).Value = 0
                    DG.Rows(K_Red).Cells(24).Value = 0
                    ' M_Marza_Den was set to 0 above, so this test is never true here and the six
                    ' columns are always reset to LightGray.
                    If M_Marza_Den < 0 Then

                        DG.Rows(K_Red).Cells(17).Style.BackColor = Color.LightSalmon
                        DG.Rows(K_Red).Cells(18).Style.BackColor = Color.LightSalmon
                        DG.Rows(K_Red).Cells(19).Style.BackColor = Color.LightSalmon
                        DG.Rows(K_Red).Cells(20).Style.BackColor = Color.LightSalmon
                        DG.Rows(K_Red).Cells(21).Style.BackColor = Color.LightSalmon
                        DG.Rows(K_Red).Cells(22).Style.BackColor = Color.LightSalmon
                    Else
                        DG.Rows(K_Red).Cells(17).Style.BackColor = Color.LightGray
                        DG.Rows(K_Red).Cells(18).Style.BackColor = Color.LightGray
                        DG.Rows(K_Red).Cells(19).Style.BackColor = Color.LightGray
                        DG.Rows(K_Red).Cells(20).Style.BackColor = Color.LightGray
                        DG.Rows(K_Red).Cells(21).Style.BackColor = Color.LightGray
                        DG.Rows(K_Red).Cells(22).Style.BackColor = Color.LightGray

                    End If

                End If

            Next
        End If

    End Sub

    ''' <summary>
    ''' Same recalculation as Matematika_DDVMK_5, but starting from the price with VAT in column 6;
    ''' the net price is derived from it and written into column 5.
    ''' </summary>
    Sub Matematika_DDVMK_6()
        Dim K_Red As Integer


        ' The 660 prefix selects the margin calculation against the entered sale price.
        If txt_PR1_konto.Text.StartsWith("660") Then
            For K_Red = 0 To DG.Rows.Count - 1
                If IsNumeric(DG.Rows(K_Red).Cells(1).Value) Then

                    'citam podatoci
                    M_Stapka_DDV = CDbl(DG.Rows(K_Red).Cells(16).Value)
                    'Cena so ddv
                    M_Cena_SO_DDV = CDbl(DG.Rows(K_Red).Cells(6).Value)


                    ' With Par_DobDDVMK = 1 the net price equals column 6 unchanged; otherwise VAT
                    ' is removed by dividing by 1 plus the rate, so 118 at 18% gives 118 / 1.18 =
                    ' 100.
                    If Par_DobDDVMK = 1 Then

                        'dobaveni so ddv
                        M_cena_bez_DDV = M_Cena_SO_DDV
                    Else
                        M_cena_bez_DDV = (M_Cena_SO_DDV / (M_Stapka_DDV / 100 + 1))

                    End If
                    ' KOLICINA
                    M_kolicina = CDbl(DG.Rows(K_Red).Cells(4).Value)

                    ' The discount is applied after VAT is removed, so the discount amount below
                    ' is taken on the net price, just as in Matematika_DDVMK_5.
                    M_Rabatposto = (DG.Rows(K_Red).Cells(7).Value)
                    M_ProdCenaBezDDV = CDbl(DG.Rows(K_Red).Cells(19).Value)

                    M_Rabatden = M_cena_bez_DDV * M_kolicina * M_Rabatposto / 100

                    'Cena bez Rabat bez DDV (edinecna trosok)
                    M_Edin_Cena_Bez_DDV = (M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina

                    ' Cost share again: the discounted net unit price times txt_VkupTroshoci /
                    ' Kthe_Iznosin(), zero when Kthe_Iznosin() returns 0; with 80 and a ratio of
                    ' 0.05 it is 4.
                    M_EdinTrosak = CDbl(((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina) * (If(Kthe_Iznosin() = 0, 0, Me.txt_VkupTroshoci.Value / Kthe_Iznosin()) * 100 / 100 + 1) - ((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina))
                    ' edinecna cena so ddv

                    M_Edin_Cena_So_DDV = M_Edin_Cena_Bez_DDV + M_EdinTrosak

                    'iznos bez trosok
                    M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina

                    ' iznos so trosok 
                    M_Iznos_So_DDV = M_Edin_Cena_So_DDV * M_kolicina

                    ' Input VAT per unit applies the rate to the discounted net price, and is 0
                    ' when Par_DobDDVMK is 1.
                    If Par_DobDDVMK = 1 Then
                        'ddv cena
                        M_DDV_Ed_Cena_Vlezen = 0.0
                    Else
                        'ddv cena
                        M_DDV_Ed_Cena_Vlezen = CDbl(((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina) * (M_Stapka_DDV / 100))
                    End If

                    ' iznos  ddv
                    M_DDV_Iznos_Vlezen = CDbl(M_DDV_Ed_Cena_Vlezen * M_kolicina)


                    ' Same rule as in Matematika_DDVMK_5: 0 keeps the sale price from column 19
                    ' and computes the margin; any other value replaces it with the cost-loaded
                    ' price and zeroes both margins.
                    If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                        M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_So_DDV
                        M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_So_DDV) / M_Edin_Cena_So_DDV
                        M_Prod_CenaSODDV = (M_ProdCenaBezDDV * (M_Stapka_DDV / 100 + 1))
                        M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                    Else

                        M_Marza_Den = 0.0
                        M_Marza_Pos = 0.0
                        M_ProdCenaBezDDV = M_Edin_Cena_So_DDV
                        M_Prod_CenaSODDV = (M_Edin_Cena_So_DDV * (M_Stapka_DDV / 100 + 1))
                        M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                    End If

                    ' Column 5 receives the net price derived from column 6, and column 6 is
                    ' written back from the value read, so here column 6 is the input.
                    DG.Rows(K_Red).Cells(4).Value = NUmDec2(M_kolicina, 4)
                    DG.Rows(K_Red).Cells(5).Value = NUmDec2(M_cena_bez_DDV, 4)
                    DG.Rows(K_Red).Cells(6).Value = NUmDec2(M_Cena_SO_DDV, 4)
                    DG.Rows(K_Red).Cells(7).Value = NUmDec2(M_Rabatposto, 4)
                    DG.Rows(K_Red).Cells(8).Value = NUmDec2(M_Rabatden, 4)
                    DG.Rows(K_Red).Cells(9).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                    DG.Rows(K_Red).Cells(10).Value = NUmDec2(M_EdinTrosak, 4)
                    DG.Rows(K_Red).Cells(11).Value = NUmDec2(M_Edin_Cena_So_DDV, 4)
                    DG.Rows(K_Red).Cells(12).Value = NUmDec2(M_Iznos_BezDDV, 4)
                    DG.Rows(K_Red).Cells(13).Value = NUmDec2(M_Iznos_So_DDV, 4)
                    DG.Rows(K_Red).Cells(14).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                    DG.Rows(K_Red).Cells(15).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)
                    DG.Rows(K_Red).Cells(16).Value = NUmDec2(M_Stapka_DDV, 4)
                    DG.Rows(K_Red).Cells(17).Value = NUmDec2(M_Marza_Pos, 4)
                    DG.Rows(K_Red).Cells(18).Value = NUmDec2(M_Marza_Den, 4)
                    DG.Rows(K_Red).Cells(19).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                    DG.Rows(K_Red).Cells(20).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                    DG.Rows(K_Red).Cells(21).Value = NUmDec2(M_ProdCenaBezDDV * M_kolicina, 4)
                    DG.Rows(K_Red).Cells(22).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                    DG.Rows(K_Red).Cells(23).Value = 0
                    DG.Rows(K_Red).Cells(24).Value = 0


                    ' Highlighting uses the money margin, so only a sale price below the
                    ' cost-loaded price under Prg_Odluka_Zadolzenie 0 turns these columns
                    ' LightSalmon.
                    If M_Marza_Den < 0 Then

                        DG.Rows(K_Red).Cells(17).Style.BackColor = Color.LightSalmon
                        DG.Rows(K_Red).Cells(18).Style.BackColor = Color.LightSalmon
                        DG.Rows(K_Red).Cells(19).Style.BackColor = Color.LightSalmon
                        DG.Rows(K_Red).Cells(20).Style.BackColor = Color.LightSalmon
                        DG.Rows(K_Red).Cells(21).Style.BackColor = Color.LightSalmon
                        DG.Rows(K_Red).Cells(22).Style.BackColor = Color.LightSalmon
                    Else
                        DG.Rows(K_Red).Cells(17).Style.BackColor = Color.LightGray
                        DG.Rows(K_Red).Cells(18).Style.BackColor = Color.LightGray
                        DG.Rows(K_Red).Cells(19).Style.BackColor = Color.LightGray
                        DG.Rows(K_Red).Cells(20).Style.BackColor = Color.LightGray
                        DG.Rows(K_Red).Cells(21).Style.BackColor = Color.LightGray
                        DG.Rows(K_Red).Cells(22).Style.BackColor = Color.LightGray
                    End If

                End If


            Next
        Else
            'ddv
            For K_Red = 0 To DG.Rows.Count - 1

                ' Non-660 accounts repeat the column 6 derivation above but always price at cost.
                If IsNumeric(DG.Rows(K_Red).Cells(1).Value) Then
                    'citam podatoci
                    M_Stapka_DDV = CDbl(DG.Rows(K_Red).Cells(16).Value)
                    'Cena so ddv
                    M_Cena_SO_DDV = CDbl(DG.Rows(K_Red).Cells(6).Value)

                    ' Same VAT removal as in the first loop; the net price is derived before
                    ' quantity and discount are read, since neither affects it.
                    If Par_DobDDVMK = 1 Then

                        'dobaveni so ddv
                        M_cena_bez_DDV = M_Cena_SO_DDV
                    Else
                        M_cena_bez_DDV = (M_Cena_SO_DDV / (M_Stapka_DDV / 100 + 1))

                    End If
                    ' KOLICINA
                    M_kolicina = CDbl(DG.Rows(K_Red).Cells(4).Value)

                    M_Rabatposto = (DG.Rows(K_Red).Cells(7).Value)
                    ' Read here, then overwritten below before any use.
                    M_ProdCenaBezDDV = CDbl(DG.Rows(K_Red).Cells(19).Value)

                    M_Rabatden = M_cena_bez_DDV * M_kolicina * M_Rabatposto / 100

                    'Cena bez Rabat bez DDV (edinecna trosok)
                    M_Edin_Cena_Bez_DDV = (M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina

                    ' Unit cost share, computed the same way as in the other three loops.
                    M_EdinTrosak = CDbl(((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina) * (If(Kthe_Iznosin() = 0, 0, Me.txt_VkupTroshoci.Value / Kthe_Iznosin()) * 100 / 100 + 1) - ((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina))
                    ' edinecna cena so ddv

                    M_Edin_Cena_So_DDV = M_Edin_Cena_Bez_DDV + M_EdinTrosak

                    'iznos bez trosok
                    M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina

                    ' iznos so trosok 
                    M_Iznos_So_DDV = M_Edin_Cena_So_DDV * M_kolicina

                    If Par_DobDDVMK = 1 Then
                        'ddv cena
                        M_DDV_Ed_Cena_Vlezen = 0.0
                    Else
                        'ddv cena
                        M_DDV_Ed_Cena_Vlezen = CDbl(((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina) * (M_Stapka_DDV / 100))

                    End If

                    ' iznos  ddv
                    M_DDV_Iznos_Vlezen = CDbl(M_DDV_Ed_Cena_Vlezen * M_kolicina)

                    M_Marza_Den = 0.0
                    M_Marza_Pos = 0.0
                    ' The sale price without VAT becomes the cost-loaded unit price, and VAT is
                    ' added on top at the row's rate.
                    M_ProdCenaBezDDV = M_Edin_Cena_So_DDV
                    M_Prod_CenaSODDV = (M_Edin_Cena_So_DDV * (M_Stapka_DDV / 100 + 1))
                    M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina


                    ' Write-back identical to the first loop of this method; column 19 loses the
                    ' entered sale price.
                    DG.Rows(K_Red).Cells(4).Value = NUmDec2(M_kolicina, 4)
                    DG.Rows(K_Red).Cells(5).Value = NUmDec2(M_cena_bez_DDV, 4)
                    DG.Rows(K_Red).Cells(6).Value = NUmDec2(M_Cena_SO_DDV, 4)
                    DG.Rows(K_Red).Cells(7).Value = NUmDec2(M_Rabatposto, 4)
                    DG.Rows(K_Red).Cells(8).Value = NUmDec2(M_Rabatden, 4)
                    DG.Rows(K_Red).Cells(9).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                    DG.Rows(K_Red).Cells(10).Value = NUmDec2(M_EdinTrosak, 4)
                    DG.Rows(K_Red).Cells(11).Value = NUmDec2(M_Edin_Cena_So_DDV, 4)
                    DG.Rows(K_Red).Cells(12).Value = NUmDec2(M_Iznos_BezDDV, 4)
                    DG.Rows(K_Red).Cells(13).Value = NUmDec2(M_Iznos_So_DDV, 4)
                    DG.Rows(K_Red).Cells(14).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                    DG.Rows(K_Red).Cells(15).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)
                    DG.Rows(K_Red).Cells(16).Value = NUmDec2(M_Stapka_DDV, 4)
                    DG.Rows(K_Red).Cells(17).Value = NUmDec2(M_Marza_Pos, 4)
                    DG.Rows(K_Red).Cells(18).Value = NUmDec2(M_Marza_Den, 4)
                    DG.Rows(K_Red).Cells(19).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                    DG.Rows(K_Red).Cells(20).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                    DG.Rows(K_Red).Cells(21).Value = NUmDec2(M_ProdCenaBezDDV * M_kolicina, 4)
                    DG.Rows(K_Red).Cells(22).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                    DG.Rows(K_Red).Cells(23).Value = 0
                    DG.Rows(K_Red).Cells(24).Value = 0


                    ' Margins are zero in this branch, so the LightSalmon path is never taken and
                    ' the columns are set to LightGray.
                    If M_Marza_Den < 0 Then

                        DG.Rows(K_Red).Cells(17).Style.BackColor = Color.LightSalmon
                        DG.Rows(K_Red).Cells(18).Style.BackColor = Color.LightSalmon
                        DG.Rows(K_Red).Cells(19).Style.BackColor = Color.LightSalmon
                        DG.Rows(K_Red).Cells(20).Style.BackColor = Color.LightSalmon
                        DG.Rows(K_Red).Cells(21).Style.BackColor = Color.LightSalmon
                        DG.Rows(K_Red).Cells(22).Style.BackColor = Color.LightSalmon
                    Else
                        DG.Rows(K_Red).Cells(17).Style.BackColor = Color.LightGray
                        DG.Rows(K_Red).Cells(18).Style.BackColor = Color.LightGray
                        DG.Rows(K_Red).Cells(19).Style.BackColor = Color.LightGray
                        DG.Rows(K_Red).Cells(20).Style.BackColor = Color.LightGray
                        DG.Rows(K_Red).Cells(21).Style.BackColor = Color.LightGray
                        DG.Rows(K_Red).Cells(22).Style.BackColor = Color.LightGray
                    End If

                End If

            Next
        End If

    End Sub


End Class
