' Recomputes one row of DG from quantity, net price, money discount, VAT rate and, where used,
' selling prices, then writes the results back and shades columns 16 to 22 by the sign of the
' money margin. The path depends on My.Settings.Firma_EdbMK, on whether Par_Pr1 starts with "663",
' on My.Settings.Prg_Odluka_Zadolzenie outside that type, and under setting 1 on Opt_DobDDV. It
' shares the form-level M_ fields with Matematika_4_5_7_PLT_MeTroshak. Because it rebuilds each
' row from columns 5 and 8, running it after that method drops the cost share from columns 9 to
' 14, 16 and 17, while column 37 keeps it.
Option Compare Text

Partial Public Class MatEX_PLT_Stavki
    Inherits System.Windows.Forms.Form

    'MK DDV

    ''' <summary>
    ''' Recalculates one line of the grid at index Row, reading quantity, price, discount, rate and
    ''' selling prices and writing the derived values into columns 4 to 22. DG is indexed by column
    ''' first, then row.
    ''' </summary>
    Public Sub Matematika_DDVMK_8(Row As Integer)
        ' Only company settings 0 and 1 recalculate the row; any other value leaves it untouched.
        Select Case My.Settings.Firma_EdbMK
            ' Setting 0 converts cell values to Double implicitly, so a DBNull or non-numeric text
            ' cell throws at its read and is swallowed by the empty Catch.
            Case 0
                ' An empty or Nothing Par_Pr1 skips the row entirely. A non-empty value must have
                ' at least three characters, because the Substring call below sits outside the Try
                ' and a shorter value throws to the caller.
                If Par_Pr1 <> vbNullString Then
                    ' Only the "663" document type takes both selling prices from columns 30 and
                    ' 31 and derives output VAT from them.
                    If Par_Pr1.Substring(0, 3) = "663" Then
                        ' Any exception ends the recalculation at that statement with no message.
                        ' Cells already written keep their new values and the rest keep their old
                        ' ones.
                        Try
                            ' All reads come before any write to the grid, so a failed conversion
                            ' here leaves every cell of the row as it was; only the M_ fields
                            ' already assigned change.
                            M_Stapka_DDV = DG(15, Row).Value
                            M_cena_bez_DDV = DG(5, Row).Value
                            M_kolicina = DG(4, Row).Value
                            M_Rabatden = DG(8, Row).Value
                            ' Columns 30 and 31 hold the entered selling prices. This branch
                            ' always reads them, while the non-"663" branch reads them only when
                            ' Prg_Odluka_Zadolzenie is 0.
                            M_ProdCenaBezDDV = DG(30, Row).Value
                            M_Prod_CenaSODDV = DG(31, Row).Value
                            ' The percent discount is always written back as 0, so only the money
                            ' discount in column 8 affects the result.
                            M_Rabatposto = 0
                            ' This is the list price with VAT before the discount; the discounted
                            ' unit prices are computed below.
                            M_Cena_SO_DDV = M_cena_bez_DDV * (M_Stapka_DDV / 100 + 1)

                            ' The discount is a money amount per unit, taken off before VAT. Price
                            ' 100, discount 10, rate 18 gives net 90 and gross 106.2. For 5 units
                            ' that is 450 and 531, with input VAT 16.2 per unit and 81 in total.
                            M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                            ' VAT is applied after the discount, so at a rate of 18 a money
                            ' discount of 10 lowers the gross unit price by 11.8.
                            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100 + 1)
                            ' Totals use the unit values computed above, not the values written
                            ' back to the grid.
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                            M_Iznos_So_DDV = M_Iznos_BezDDV * (M_Stapka_DDV / 100 + 1)

                            ' Input VAT per unit equals the discounted gross unit price minus the
                            ' discounted net unit price, so columns 13 and 14 agree with columns
                            ' 10 minus 9 and 12 minus 11.
                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                            ' Only a gross selling total is kept; no net selling total is
                            ' computed. A selling gross price of 141.6 for 5 units gives 708.
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' In the "663" branch output VAT is the difference of the two entered
                            ' selling prices, not a product of the rate. Changing column 15
                            ' therefore does not change columns 21 and 22.
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            ' Selling net 120 and gross 141.6 give output VAT of 21.6 per unit and
                            ' 108 for 5 units.
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina

                            ' The money margin is per unit and is not multiplied by quantity: 120
                            ' - 90 gives 30 whatever the quantity.
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            ' Margin percent is markup on the net purchase price, not on the
                            ' selling price. With net 90 and selling net 120 it gives (12000 -
                            ' 9000) / 90 = 33.33. A zero net price stores the net sale price instead,
                            ' as the other calculations do.
                            If M_Edin_Cena_Bez_DDV = 0 Then
                                M_Marza_Pos = M_ProdCenaBezDDV
                            Else
                                ' A negative net price, from a discount larger than the price,
                                ' makes the divisor negative. Price 50, discount 60 and selling
                                ' net 20 give (2000 - (-1000)) / -10 = -300.
                                M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
                            End If

                            ' The input columns 4, 5 and 8 are written back through NUmDec2 as
                            ' well as the results. Column 15 and columns 30 and 31 are not written
                            ' back.
                            DG(4, Row).Value = NUmDec2(M_kolicina, 4)
                            ' Every write in this method passes 4 as the second argument of
                            ' NUmDec2, where the cost-share method passes 3.
                            DG(5, Row).Value = NUmDec2(M_cena_bez_DDV, 4)
                            ' Column 6 holds the undiscounted gross list price; the discounted
                            ' gross unit price goes to column 10.
                            DG(6, Row).Value = NUmDec2(M_Cena_SO_DDV, 4)
                            DG(7, Row).Value = NUmDec2(M_Rabatposto, 4)
                            DG(8, Row).Value = NUmDec2(M_Rabatden, 4)
                            DG(9, Row).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                            DG(10, Row).Value = NUmDec2(M_edin_cena_So_DDV, 4)
                            DG(11, Row).Value = NUmDec2(M_Iznos_BezDDV, 4)
                            DG(12, Row).Value = NUmDec2(M_Iznos_So_DDV, 4)
                            DG(13, Row).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                            DG(14, Row).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)
                            DG(16, Row).Value = NUmDec2(M_Marza_Pos, 4)
                            DG(17, Row).Value = NUmDec2(M_Marza_Den, 4)
                            ' Columns 18 and 19 show the selling prices. In this branch they are
                            ' copies of columns 30 and 31.
                            DG(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                            DG(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            DG(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                            ' Only the "663" branches put non-zero output VAT into columns 21 and
                            ' 22.
                            DG(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            DG(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)
                            ' Columns 16 to 22 are set back to gray explicitly, so a row whose
                            ' margin turns non-negative loses the earlier shading.
                            If M_Marza_Den < 0 Then
                                ' The test uses the computed M_Marza_Den, not the value written to
                                ' column 17. A margin of exactly zero counts as non-negative, so a
                                ' break-even row stays gray.
                                DG(16, Row).Style.BackColor = Color.LightSalmon
                                DG(17, Row).Style.BackColor = Color.LightSalmon
                                DG(18, Row).Style.BackColor = Color.LightSalmon
                                DG(19, Row).Style.BackColor = Color.LightSalmon
                                DG(20, Row).Style.BackColor = Color.LightSalmon
                                DG(21, Row).Style.BackColor = Color.LightSalmon
                                DG(22, Row).Style.BackColor = Color.LightSalmon
                            Else
                                ' Gray is reapplied on every recalculation, so the shading always
                                ' matches the latest margin.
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

                    Else
                        ' In this branch columns 30 and 31 are not read when Prg_Odluka_Zadolzenie
                        ' is non-zero, so a non-numeric value there cannot stop the recalculation.
                        Try
                            M_Stapka_DDV = DG(15, Row).Value
                            M_cena_bez_DDV = DG(5, Row).Value
                            M_kolicina = DG(4, Row).Value
                            M_Rabatden = DG(8, Row).Value

                            M_Rabatposto = 0
                            M_Cena_SO_DDV = M_cena_bez_DDV * (M_Stapka_DDV / 100 + 1)

                            ' A discount larger than the price is not checked and gives a negative
                            ' net price and negative totals.
                            M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100 + 1)
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                            M_Iznos_So_DDV = M_Iznos_BezDDV * (M_Stapka_DDV / 100 + 1)

                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                            ' When this setting is not 0, the selling prices copy the purchase net
                            ' and gross prices. This must stay after those prices are computed,
                            ' and it makes the margin exactly zero.
                            If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                                ' A conversion failure here happens after the purchase values are
                                ' computed but still before any write, so the grid row stays
                                ' unchanged.
                                M_ProdCenaBezDDV = DG(30, Row).Value
                                M_Prod_CenaSODDV = DG(31, Row).Value
                            Else
                                ' Copying both purchase prices makes the money margin and the
                                ' percent both 0, since a zero net price stores the copied net
                                ' price, which is also 0. These rows are therefore never shaded.
                                M_ProdCenaBezDDV = M_Edin_Cena_Bez_DDV
                                M_Prod_CenaSODDV = M_edin_cena_So_DDV
                            End If

                            ' With the copy rule this gross selling total equals the purchase
                            ' gross total in column 12. With entered prices, 141.6 * 5 gives 708.
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' Outside the "663" document type no output VAT is recorded, whatever
                            ' selling prices were entered.
                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0

                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            If M_Edin_Cena_Bez_DDV = 0 Then
                                M_Marza_Pos = M_ProdCenaBezDDV
                            Else
                                ' Same markup formula as the "663" branch. Selling net 100 against
                                ' a net price of 80 gives (10000 - 8000) / 80 = 25.
                                M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
                            End If

                            ' The column layout matches the "663" branch. Columns 21 and 22 are
                            ' written as 0 here, so output VAT left by an earlier "663"
                            ' recalculation is cleared.
                            DG(4, Row).Value = NUmDec2(M_kolicina, 4)
                            DG(5, Row).Value = NUmDec2(M_cena_bez_DDV, 4)
                            DG(6, Row).Value = NUmDec2(M_Cena_SO_DDV, 4)
                            DG(7, Row).Value = NUmDec2(M_Rabatposto, 4)
                            DG(8, Row).Value = NUmDec2(M_Rabatden, 4)
                            DG(9, Row).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                            DG(10, Row).Value = NUmDec2(M_edin_cena_So_DDV, 4)
                            DG(11, Row).Value = NUmDec2(M_Iznos_BezDDV, 4)
                            DG(12, Row).Value = NUmDec2(M_Iznos_So_DDV, 4)
                            DG(13, Row).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                            DG(14, Row).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)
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
                    End If
                End If
            ' Setting 1 repeats both document-type branches and adds the Opt_DobDDV switch, which
            ' decides whether purchase prices carry VAT.
            Case 1
                ' Same Par_Pr1 rules as under setting 0, including the three-character requirement
                ' for Substring.
                If Par_Pr1 <> vbNullString Then
                    If Par_Pr1.Substring(0, 3) = "663" Then
                        Try
                            ' Company setting 1 reads its inputs through NotNUmber with 0 as the
                            ' second argument, while setting 0 assigns the cell values directly.
                            M_Stapka_DDV = NotNUmber(DG(15, Row).Value, 0)
                            M_cena_bez_DDV = NotNUmber(DG(5, Row).Value, 0)
                            M_kolicina = NotNUmber(DG(4, Row).Value, 0)
                            M_Rabatden = NotNUmber(DG(8, Row).Value, 0)
                            ' Unlike the non-"663" branch below, this one also reads the selling
                            ' prices through NotNUmber.
                            M_ProdCenaBezDDV = NotNUmber(DG(30, Row).Value, 0)
                            M_Prod_CenaSODDV = NotNUmber(DG(31, Row).Value, 0)
                            M_Rabatposto = 0
                            ' With Opt_DobDDV at 0 the rate is ignored: every with-VAT value
                            ' equals its net value and input VAT is 0. Any other value applies the
                            ' rate from column 15.
                            If Opt_DobDDV.Value = 0 Then
                                M_Cena_SO_DDV = M_cena_bez_DDV
                            Else
                                M_Cena_SO_DDV = M_cena_bez_DDV * (M_Stapka_DDV / 100 + 1)
                            End If

                            ' The discount comes off the net price whatever Opt_DobDDV holds. With
                            ' VAT off, price 100, discount 10 and 5 units give 90 per unit and 450
                            ' in total, for both net and gross.
                            M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                            ' The same Opt_DobDDV test repeats for each with-VAT value, so all of
                            ' them follow one choice.
                            If Opt_DobDDV.Value = 0 Then
                                M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV
                            Else
                                M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100 + 1)
                            End If
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                            If Opt_DobDDV.Value = 0 Then
                                M_Iznos_So_DDV = M_Iznos_BezDDV
                            Else
                                M_Iznos_So_DDV = M_Iznos_BezDDV * (M_Stapka_DDV / 100 + 1)
                            End If
                            If Opt_DobDDV.Value = 0 Then
                                ' Input VAT is set to 0 rather than computed, so with VAT off
                                ' column 13, and through the next line column 14, become 0.
                                M_DDV_Ed_Cena_Vlezen = 0
                            Else
                                M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            End If
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' Output VAT ignores Opt_DobDDV. With VAT off, selling prices 120 and
                            ' 141.6 still give 21.6 per unit, while input VAT stays 0.
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                            ' Money margin compares net selling price with net purchase price
                            ' after discount. It drives the shading below.
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            If M_Edin_Cena_Bez_DDV = 0 Then
                                M_Marza_Pos = M_ProdCenaBezDDV
                            Else
                                M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
                            End If

                            ' Same columns and NUmDec2 arguments as under setting 0, so the grid
                            ' layout does not depend on the company setting.
                            DG(4, Row).Value = NUmDec2(M_kolicina, 4)
                            DG(5, Row).Value = NUmDec2(M_cena_bez_DDV, 4)
                            DG(6, Row).Value = NUmDec2(M_Cena_SO_DDV, 4)
                            DG(7, Row).Value = NUmDec2(M_Rabatposto, 4)
                            DG(8, Row).Value = NUmDec2(M_Rabatden, 4)
                            DG(9, Row).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                            DG(10, Row).Value = NUmDec2(M_edin_cena_So_DDV, 4)
                            DG(11, Row).Value = NUmDec2(M_Iznos_BezDDV, 4)
                            DG(12, Row).Value = NUmDec2(M_Iznos_So_DDV, 4)
                            DG(13, Row).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                            DG(14, Row).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)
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

                    Else
                        ' Outside "663", setting 1 follows setting 0's selling price rule but
                        ' keeps the Opt_DobDDV switch for purchase VAT.
                        Try
                            M_Stapka_DDV = NotNUmber(DG(15, Row).Value, 0)
                            M_cena_bez_DDV = NotNUmber(DG(5, Row).Value, 0)
                            M_kolicina = NotNUmber(DG(4, Row).Value, 0)
                            M_Rabatden = NotNUmber(DG(8, Row).Value, 0)

                            M_Rabatposto = 0
                            If Opt_DobDDV.Value = 0 Then
                                M_Cena_SO_DDV = M_cena_bez_DDV
                            Else
                                M_Cena_SO_DDV = M_cena_bez_DDV * (M_Stapka_DDV / 100 + 1)
                            End If

                            M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                            If Opt_DobDDV.Value = 0 Then
                                M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV
                            Else
                                M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100 + 1)
                            End If
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                            If Opt_DobDDV.Value = 0 Then
                                M_Iznos_So_DDV = M_Iznos_BezDDV
                            Else
                                M_Iznos_So_DDV = M_Iznos_BezDDV * (M_Stapka_DDV / 100 + 1)
                            End If
                            If Opt_DobDDV.Value = 0 Then
                                M_DDV_Ed_Cena_Vlezen = 0
                            Else
                                M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            End If
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                            ' Same selling price rule as for setting 0. Here columns 30 and 31 are
                            ' read without NotNUmber, unlike the cells above.
                            If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                                ' A conversion failure here reaches the empty Catch before any
                                ' write, leaving the grid row unchanged.
                                M_ProdCenaBezDDV = DG(30, Row).Value
                                M_Prod_CenaSODDV = DG(31, Row).Value
                            Else
                                ' With Opt_DobDDV at 0 the copied gross price equals the net
                                ' price, so column 19 shows the net figure too.
                                M_ProdCenaBezDDV = M_Edin_Cena_Bez_DDV
                                M_Prod_CenaSODDV = M_edin_cena_So_DDV
                            End If

                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' Output VAT is cleared here even when Opt_DobDDV applies the rate to
                            ' purchase prices.
                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0

                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            If M_Edin_Cena_Bez_DDV = 0 Then
                                M_Marza_Pos = M_ProdCenaBezDDV
                            Else
                                M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
                            End If

                            DG(4, Row).Value = NUmDec2(M_kolicina, 4)
                            DG(5, Row).Value = NUmDec2(M_cena_bez_DDV, 4)
                            DG(6, Row).Value = NUmDec2(M_Cena_SO_DDV, 4)
                            DG(7, Row).Value = NUmDec2(M_Rabatposto, 4)
                            DG(8, Row).Value = NUmDec2(M_Rabatden, 4)
                            DG(9, Row).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                            DG(10, Row).Value = NUmDec2(M_edin_cena_So_DDV, 4)
                            DG(11, Row).Value = NUmDec2(M_Iznos_BezDDV, 4)
                            DG(12, Row).Value = NUmDec2(M_Iznos_So_DDV, 4)
                            DG(13, Row).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                            DG(14, Row).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)
                            DG(16, Row).Value = NUmDec2(M_Marza_Pos, 4)
                            DG(17, Row).Value = NUmDec2(M_Marza_Den, 4)
                            DG(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                            DG(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            DG(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                            DG(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            DG(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)
                            ' The shading still tests only the money margin. Opt_DobDDV does not
                            ' affect it, because both sides of the margin are net prices.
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
                    End If
                End If
        End Select
    End Sub
End Class
