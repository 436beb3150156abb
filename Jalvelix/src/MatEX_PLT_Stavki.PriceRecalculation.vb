' Recalculates the pricing columns of one row in the DG grid and writes the results back. It works
' from that row's quantity, price, discount, VAT rate and selling prices, then colours the
' selling-price block by the sign of the margin. Option Compare Text makes string comparisons in
' the file case-insensitive, including the group-key match and the Select Case on the account
' prefix. Under the BUTIK program setting, the edited row's prices are copied to every row that
' shares its column-32 key, and each of those rows keeps only its own quantity. Otherwise the
' first three characters of Par_Pr1 choose one of three formulas, which add an extra cost from
' column 37 and can switch VAT off through Opt_DobDDV. Intermediate results pass through
' class-level M_ fields, so after the call those fields hold the values of the last row computed.
Option Compare Text

Imports System.Data.SqlClient
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.html
Imports MySql.Data.MySqlClient
Imports Telerik.Reporting.Processing
Imports Telerik.WinControls
Imports Infragistics.Win.UltraWinGrid

Partial Public Class MatEX_PLT_Stavki
    Inherits Form

    ''' <summary>
    ''' Reads the inputs of row `row` into the shared M_ fields, derives the unit, total, VAT and
    ''' margin values, and writes them back. Column 15 (VAT rate) and columns 30 and 31 (selling
    ''' prices) are read but never written. `row` must be a valid index into DG.Rows; in the BUTIK
    ''' path that read happens outside any Try.
    ''' </summary>
    Public Sub Matematika_5_PLT(row As Integer)

        ' Program-type switch: BUTIK uses a formula with no extra cost and propagates the result
        ' to sibling rows; every other type goes by the account prefix in Par_Pr1 and changes only
        ' the given row.
        If My.Settings.Prg_llojProgrami = "BUTIK" Then
            ' The group key is captured before any cell is rewritten, so the sibling loop below
            ' compares against the edited row's original column-32 value.
            Dim pomTipArtikl As String = NotNull(DG.Rows(row).Cells(32).Value, "")

            ' The VAT rate is taken from column 15 only when Firma_EdbMK is 1. With a rate of 0,
            ' every with-VAT value equals its net counterpart and input VAT comes out as 0.
            If My.Settings.Firma_EdbMK = 1 Then
                M_Stapka_DDV = DG.Rows(row).Cells(15).Value
            Else
                M_Stapka_DDV = 0
            End If


            ' Unlike the account branches, these three cells are read directly, without NotNUmber
            ' and outside any Try.
            M_cena_bez_DDV = DG.Rows(row).Cells(5).Value
            M_kolicina = DG.Rows(row).Cells(4).Value
            M_Rabatposto = DG.Rows(row).Cells(7).Value


            'ProdCenaBezDDV
            M_ProdCenaBezDDV = NUmDec2(DG.Rows(row).Cells(30).Value, 3)
            M_Prod_CenaSODDV = NUmDec2(DG.Rows(row).Cells(31).Value, 3)


            ' The selling prices pass through NUmDec2 with 3 places before they feed the
            ' output-VAT and margin steps, so those steps use the processed values.
            M_ProdCenaBezDDV = NUmDec2(DG.Rows(row).Cells(30).Value, 3)
            M_Prod_CenaSODDV = NUmDec2(DG.Rows(row).Cells(31).Value, 3)


            ' Discount amount per unit from the percentage. Example: price 100 at 10% gives 10.
            M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
            ' List price with VAT. Example: 100 at a rate of 18 gives 118.
            M_Cena_SO_DDV = M_cena_bez_DDV * (M_Stapka_DDV / 100 + 1)
            ' The discount is a per-unit amount subtracted from the unit price. Example: price 100,
            ' discount 10% gives 90 per unit at any quantity.
            M_Edin_Cena_Bez_DDV = NUmDec2(M_cena_bez_DDV - M_Rabatden, 3)
            ' The same net discount amount is taken off the gross list price. Example: 118 - 10
            ' gives 108 in column 10, next to 90 in column 9.
            M_edin_cena_So_DDV = NUmDec2(M_Cena_SO_DDV - M_Rabatden, 3)

            ' Totals multiply the processed unit values by quantity. Example: quantity 3 gives 270
            ' net and 324 with VAT.
            M_Iznos_BezDDV = NUmDec2((M_Edin_Cena_Bez_DDV * M_kolicina), 3)
            M_Iznos_So_DDV = NUmDec2(M_edin_cena_So_DDV * M_kolicina, 3)

            ' Input VAT is computed from the discounted net unit price. Example: 90 at 18 gives
            ' 16.2 per unit and 48.6 for quantity 3.
            M_DDV_Ed_Cena_Vlezen = NUmDec2(M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100), 3)
            M_DDV_Iznos_Vlezen = NUmDec2(M_DDV_Ed_Cena_Vlezen * M_kolicina, 3)

            ' The selling total uses the with-VAT selling price from column 31, not the purchase
            ' side.
            M_Prod_IznosSoDDV = NUmDec2(M_Prod_CenaSODDV * M_kolicina, 3)

            ' Output VAT per unit is the difference between the two selling prices, not the rate
            ' applied again. Example: 141.6 - 120 gives 21.6.
            M_DDVEdinCena_Izlez = NUmDec2(M_Prod_CenaSODDV - M_ProdCenaBezDDV, 3)
            M_DDV_Iznos_Izlez = NUmDec2(M_DDVEdinCena_Izlez * M_kolicina, 3)


            ' Margin amount per unit is the net selling price minus the discounted net unit cost.
            ' Example: 120 - 90 gives 30.
            M_Marza_Den = NUmDec2(M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV, 3)

            ' Margin percentage is 100 × (selling − cost) / cost. Example: (12000 - 9000) / 90
            ' gives 33.333. In floating-point arithmetic a zero cost makes the quotient infinite,
            ' or NaN when the selling price is also zero; in both cases the percentage column
            ' shows the net selling price instead.
            If Double.IsInfinity((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) Then
                M_Marza_Pos = M_ProdCenaBezDDV

            ElseIf Double.IsNaN((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) Then
                M_Marza_Pos = M_ProdCenaBezDDV


            Else

                M_Marza_Pos = ((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV)
            End If


            ' Every derived value is written back through NUmDec2 with 3 places. Columns 18 and 19
            ' mirror the selling prices read from columns 30 and 31.
            DG.Rows(row).Cells(4).Value = NUmDec2(M_kolicina, 3)
            DG.Rows(row).Cells(5).Value = NUmDec2(M_cena_bez_DDV, 3)
            DG.Rows(row).Cells(6).Value = NUmDec2(M_Cena_SO_DDV, 3)
            DG.Rows(row).Cells(7).Value = NUmDec2(M_Rabatposto, 3)
            DG.Rows(row).Cells(8).Value = NUmDec2(M_Rabatden, 3)
            DG.Rows(row).Cells(9).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 3)
            DG.Rows(row).Cells(10).Value = NUmDec2(M_edin_cena_So_DDV, 3)
            DG.Rows(row).Cells(11).Value = NUmDec2(M_Iznos_BezDDV, 3)
            DG.Rows(row).Cells(12).Value = NUmDec2(M_Iznos_So_DDV, 3)
            DG.Rows(row).Cells(13).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 3)
            DG.Rows(row).Cells(14).Value = NUmDec2(M_DDV_Iznos_Vlezen, 3)
            DG.Rows(row).Cells(16).Value = NUmDec2(M_Marza_Pos, 3)
            DG.Rows(row).Cells(17).Value = NUmDec2(M_Marza_Den, 3)
            DG.Rows(row).Cells(18).Value = NUmDec2(M_ProdCenaBezDDV, 3)
            DG.Rows(row).Cells(19).Value = NUmDec2(M_Prod_CenaSODDV, 3)
            DG.Rows(row).Cells(20).Value = NUmDec2(M_Prod_IznosSoDDV, 3)
            DG.Rows(row).Cells(21).Value = NUmDec2(M_DDVEdinCena_Izlez, 3)
            DG.Rows(row).Cells(22).Value = NUmDec2(M_DDV_Iznos_Izlez, 3)


            ' A negative margin marks columns 16–22 salmon, and a zero margin counts as gray. The
            ' colour is set on every call, so a row whose margin turns positive again goes back to
            ' gray.
            If M_Marza_Den < 0 Then
                DG.Rows(row).Cells(16).Style.BackColor = Color.LightSalmon
                DG.Rows(row).Cells(17).Style.BackColor = Color.LightSalmon
                DG.Rows(row).Cells(18).Style.BackColor = Color.LightSalmon
                DG.Rows(row).Cells(19).Style.BackColor = Color.LightSalmon
                DG.Rows(row).Cells(20).Style.BackColor = Color.LightSalmon
                DG.Rows(row).Cells(21).Style.BackColor = Color.LightSalmon
                DG.Rows(row).Cells(22).Style.BackColor = Color.LightSalmon
            Else
                DG.Rows(row).Cells(16).Style.BackColor = Color.LightGray
                DG.Rows(row).Cells(17).Style.BackColor = Color.LightGray
                DG.Rows(row).Cells(18).Style.BackColor = Color.LightGray
                DG.Rows(row).Cells(19).Style.BackColor = Color.LightGray
                DG.Rows(row).Cells(20).Style.BackColor = Color.LightGray
                DG.Rows(row).Cells(21).Style.BackColor = Color.LightGray
                DG.Rows(row).Cells(22).Style.BackColor = Color.LightGray
            End If

            ' Walks the whole grid, including the edited row itself, and recalculates each row
            ' whose column 32 matches the captured key. Sibling rows take on the edited row's
            ' price, discount, VAT rate and selling prices.
            For r = 0 To DG.Rows.Count - 1

                ' Rows with a non-numeric or empty key are skipped. A row that is numeric but
                ' differs from the key as text is also left alone, so if the edited row's key is
                ' empty or non-numeric, nothing is propagated.
                If IsNumeric(DG.Rows(r).Cells(32).Value) Then

                    ' Keys are compared as text rather than as numbers, so "5" and "05" do not
                    ' match even though both pass IsNumeric.
                    If NotNull(DG.Rows(r).Cells(32).Value, "") = pomTipArtikl Then


                        ' Only the quantity comes from the sibling row. Price, discount, VAT rate
                        ' and selling prices are still the edited row's values and overwrite the
                        ' sibling's columns 5–8 and 18–19.
                        M_kolicina = DG.Rows(r).Cells(4).Value
                        M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                        M_Cena_SO_DDV = M_cena_bez_DDV * (M_Stapka_DDV / 100 + 1)
                        ' Same per-unit discount rule as above: the discount is subtracted from
                        ' the unit price.
                        M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                        M_edin_cena_So_DDV = M_Cena_SO_DDV - M_Rabatden

                        ' Intermediates in this loop are not passed through NUmDec2 as they are in
                        ' the first pass; only the written values are. When the edited row matches
                        ' its own key, it is rewritten from these values.
                        M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                        M_Iznos_So_DDV = M_edin_cena_So_DDV * M_kolicina
                        M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                        M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                        M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                        M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                        M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina

                        ' Same margin amount and percentage rules as the first pass, including the
                        ' fallback to the net selling price when the quotient is infinite or NaN.
                        M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                        If Double.IsInfinity((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) Then
                            M_Marza_Pos = M_ProdCenaBezDDV

                        ElseIf Double.IsNaN((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) Then
                            M_Marza_Pos = M_ProdCenaBezDDV

                        Else

                            M_Marza_Pos = ((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV)
                        End If

                        ' Writes the same set of columns as the first pass, this time for row r.
                        DG.Rows(r).Cells(4).Value = NUmDec2(M_kolicina, 3)
                        DG.Rows(r).Cells(5).Value = NUmDec2(M_cena_bez_DDV, 3)
                        DG.Rows(r).Cells(6).Value = NUmDec2(M_Cena_SO_DDV, 3)
                        DG.Rows(r).Cells(7).Value = NUmDec2(M_Rabatposto, 3)
                        DG.Rows(r).Cells(8).Value = NUmDec2(M_Rabatden, 3)
                        DG.Rows(r).Cells(9).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 3)
                        DG.Rows(r).Cells(10).Value = NUmDec2(M_edin_cena_So_DDV, 3)
                        DG.Rows(r).Cells(11).Value = NUmDec2(M_Iznos_BezDDV, 3)
                        DG.Rows(r).Cells(12).Value = NUmDec2(M_Iznos_So_DDV, 3)
                        DG.Rows(r).Cells(13).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 3)
                        DG.Rows(r).Cells(14).Value = NUmDec2(M_DDV_Iznos_Vlezen, 3)
                        DG.Rows(r).Cells(16).Value = NUmDec2(M_Marza_Pos, 3)
                        DG.Rows(r).Cells(17).Value = NUmDec2(M_Marza_Den, 3)
                        DG.Rows(r).Cells(18).Value = NUmDec2(M_ProdCenaBezDDV, 3)
                        DG.Rows(r).Cells(19).Value = NUmDec2(M_Prod_CenaSODDV, 3)
                        DG.Rows(r).Cells(20).Value = NUmDec2(M_Prod_IznosSoDDV, 3)
                        DG.Rows(r).Cells(21).Value = NUmDec2(M_DDVEdinCena_Izlez, 3)
                        DG.Rows(r).Cells(22).Value = NUmDec2(M_DDV_Iznos_Izlez, 3)


                        ' Each matched row gets its own colour from its own margin sign.
                        If M_Marza_Den < 0 Then
                            DG.Rows(r).Cells(16).Style.BackColor = Color.LightSalmon
                            DG.Rows(r).Cells(17).Style.BackColor = Color.LightSalmon
                            DG.Rows(r).Cells(18).Style.BackColor = Color.LightSalmon
                            DG.Rows(r).Cells(19).Style.BackColor = Color.LightSalmon
                            DG.Rows(r).Cells(20).Style.BackColor = Color.LightSalmon
                            DG.Rows(r).Cells(21).Style.BackColor = Color.LightSalmon
                            DG.Rows(r).Cells(22).Style.BackColor = Color.LightSalmon
                        Else

                            DG.Rows(r).Cells(16).Style.BackColor = Color.LightGray
                            DG.Rows(r).Cells(17).Style.BackColor = Color.LightGray
                            DG.Rows(r).Cells(18).Style.BackColor = Color.LightGray
                            DG.Rows(r).Cells(19).Style.BackColor = Color.LightGray
                            DG.Rows(r).Cells(20).Style.BackColor = Color.LightGray
                            DG.Rows(r).Cells(21).Style.BackColor = Color.LightGray
                            DG.Rows(r).Cells(22).Style.BackColor = Color.LightGray
                        End If

                    End If

                End If

            Next
        Else

            ' For a String, `<> Nothing` is a string comparison in which Nothing equals "", so
            ' both an unset and an empty Par_Pr1 skip all recalculation. Par_Pr1 needs at least
            ' three characters for the Substring call, and a prefix other than the three listed
            ' leaves the row unchanged.
            If Par_Pr1 <> Nothing Then
                Select Case Par_Pr1.Substring(0, 3)
                    ' The 663 formula always takes the net price from column 5 and adds the
                    ' column-37 extra cost to the unit cost after the discount.
                    Case "663"
                        '--------------------------Uvoz stranska------------------------
                        Try
                            ' Any exception in this branch is shown in a message box. Cells
                            ' written before the failure keep their new values and the colouring
                            ' step does not run.
                            M_Stapka_DDV = DG.Rows(row).Cells(15).Value
                            ' Columns 37, 4, 7 and 5 are read through NotNUmber with a default of
                            ' 0, while the column-15 VAT rate is read directly.
                            M_Troshok = NotNUmber(DG.Rows(row).Cells(37).Value, 0)

                            M_kolicina = NotNUmber(DG.Rows(row).Cells(4).Value, 0)
                            M_Rabatposto = NotNUmber(DG.Rows(row).Cells(7).Value, 0)
                            M_cena_bez_DDV = NotNUmber(DG.Rows(row).Cells(5).Value, 0)

                            M_Cena_SO_DDV = M_cena_bez_DDV * (M_Stapka_DDV / 100 + 1)

                            M_ProdCenaBezDDV = NotNUmber(DG.Rows(row).Cells(30).Value, 0)
                            M_Prod_CenaSODDV = NotNUmber(DG.Rows(row).Cells(31).Value, 0)

                            M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100

                            ' When Opt_DobDDV.Value is 0, no VAT is added: every with-VAT column
                            ' equals its net column and input VAT is 0. Any other value applies
                            ' the column-15 rate. The same switch recurs below for the unit price,
                            ' the total and the input VAT.
                            If Opt_DobDDV.Value = 0 Then
                                M_Cena_SO_DDV = M_cena_bez_DDV
                            Else
                                M_Cena_SO_DDV = M_cena_bez_DDV * (M_Stapka_DDV / 100 + 1)
                            End If
                            ' Unit cost is the price minus the discount plus the extra cost.
                            ' Example: 100 with 10% off and extra cost 5 gives 95.
                            M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden + M_Troshok

                            If Opt_DobDDV.Value = 0 Then
                                M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV
                            Else
                                ' VAT is added on the unit cost including the extra cost. Example:
                                ' 95 at 18 gives 112.1 in column 10.
                                M_edin_cena_So_DDV = (M_Edin_Cena_Bez_DDV * M_Stapka_DDV / 100) + M_Edin_Cena_Bez_DDV
                            End If

                            ' Net total for quantity 2 in the example: 190.
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina

                            If Opt_DobDDV.Value = 0 Then
                                M_Iznos_So_DDV = M_Iznos_BezDDV
                            Else
                                ' With-VAT total built from the net total. Example: 190 at 18
                                ' gives 224.2.
                                M_Iznos_So_DDV = (M_Iznos_BezDDV * M_Stapka_DDV / 100) + M_Iznos_BezDDV
                            End If

                            If Opt_DobDDV.Value = 0 Then
                                M_DDV_Ed_Cena_Vlezen = 0
                            Else
                                ' Input VAT per unit in the example is 17.1, so the total for
                                ' quantity 2 is 34.2.
                                M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            End If

                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                            ' The selling side comes from columns 30 and 31 as in the BUTIK path,
                            ' but here through NotNUmber and without NUmDec2 at read time.
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina

                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                            ' Same margin-percentage fallback: when the unit cost is zero, the net
                            ' selling price is shown instead of a percentage.
                            If Double.IsInfinity((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) Then
                                M_Marza_Pos = M_ProdCenaBezDDV

                            ElseIf Double.IsNaN((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) Then
                                M_Marza_Pos = M_ProdCenaBezDDV

                            Else

                                M_Marza_Pos = ((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV)
                            End If

                            ' Same write-back as the BUTIK path, plus column 37, so the extra cost
                            ' read through NotNUmber is written back in its processed form.
                            DG.Rows(row).Cells(4).Value = NUmDec2(M_kolicina, 3)
                            DG.Rows(row).Cells(5).Value = NUmDec2(M_cena_bez_DDV, 3)
                            DG.Rows(row).Cells(6).Value = NUmDec2(M_Cena_SO_DDV, 3)
                            DG.Rows(row).Cells(7).Value = NUmDec2(M_Rabatposto, 3)
                            DG.Rows(row).Cells(8).Value = NUmDec2(M_Rabatden, 3)
                            DG.Rows(row).Cells(9).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 3)
                            DG.Rows(row).Cells(10).Value = NUmDec2(M_edin_cena_So_DDV, 3)
                            DG.Rows(row).Cells(11).Value = NUmDec2(M_Iznos_BezDDV, 3)
                            DG.Rows(row).Cells(12).Value = NUmDec2(M_Iznos_So_DDV, 3)
                            DG.Rows(row).Cells(13).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 3)
                            DG.Rows(row).Cells(14).Value = NUmDec2(M_DDV_Iznos_Vlezen, 3)
                            DG.Rows(row).Cells(16).Value = NUmDec2(M_Marza_Pos, 3)
                            DG.Rows(row).Cells(17).Value = NUmDec2(M_Marza_Den, 3)
                            DG.Rows(row).Cells(18).Value = NUmDec2(M_ProdCenaBezDDV, 3)
                            DG.Rows(row).Cells(19).Value = NUmDec2(M_Prod_CenaSODDV, 3)
                            DG.Rows(row).Cells(20).Value = NUmDec2(M_Prod_IznosSoDDV, 3)
                            DG.Rows(row).Cells(21).Value = NUmDec2(M_DDVEdinCena_Izlez, 3)
                            DG.Rows(row).Cells(22).Value = NUmDec2(M_DDV_Iznos_Izlez, 3)
                            DG.Rows(row).Cells(37).Value = NUmDec2(M_Troshok, 3)
                            ' Colours the selling block by the margin sign, as in the BUTIK path.
                            If M_Marza_Den < 0 Then
                                DG.Rows(row).Cells(16).Style.BackColor = Color.LightSalmon
                                DG.Rows(row).Cells(17).Style.BackColor = Color.LightSalmon
                                DG.Rows(row).Cells(18).Style.BackColor = Color.LightSalmon
                                DG.Rows(row).Cells(19).Style.BackColor = Color.LightSalmon
                                DG.Rows(row).Cells(20).Style.BackColor = Color.LightSalmon
                                DG.Rows(row).Cells(21).Style.BackColor = Color.LightSalmon
                                DG.Rows(row).Cells(22).Style.BackColor = Color.LightSalmon
                            Else

                                DG.Rows(row).Cells(16).Style.BackColor = Color.LightGray
                                DG.Rows(row).Cells(17).Style.BackColor = Color.LightGray
                                DG.Rows(row).Cells(18).Style.BackColor = Color.LightGray
                                DG.Rows(row).Cells(19).Style.BackColor = Color.LightGray
                                DG.Rows(row).Cells(20).Style.BackColor = Color.LightGray
                                DG.Rows(row).Cells(21).Style.BackColor = Color.LightGray
                                DG.Rows(row).Cells(22).Style.BackColor = Color.LightGray
                            End If
                        Catch ex As Exception
                            MessageBox.Show(ex.Message)
                        End Try
                    ' The 660 formula differs from 663 in its price source, its optional
                    ' selling-price override and its zero output VAT.
                    Case "660"
                        '-------------------Nabavki vo zemjata nema DDV------------------------
                        Try
                            ' Failures here are shown the same way as in the 663 branch,
                            ' leaving the row partly updated.
                            M_Stapka_DDV = DG.Rows(row).Cells(15).Value

                            ' When Opt_DobDDV.Value is 0, the gross column 6 is read as the net
                            ' price and later written into column 5, so both columns end up equal.
                            ' Example: 118 in column 6 leaves 118 in columns 5 and 6.
                            If Opt_DobDDV.Value = 0 Then
                                M_cena_bez_DDV = NotNUmber(DG.Rows(row).Cells(6).Value, 0)
                            Else
                                M_cena_bez_DDV = NotNUmber(DG.Rows(row).Cells(5).Value, 0)
                            End If
                            ' Extra cost, quantity and discount are read through NotNUmber with a
                            ' default of 0, as in the 663 branch.
                            M_Troshok = NotNUmber(DG.Rows(row).Cells(37).Value, 0)

                            M_kolicina = NotNUmber(DG.Rows(row).Cells(4).Value, 0)
                            M_Rabatposto = NotNUmber(DG.Rows(row).Cells(7).Value, 0)
                            M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100

                            If Opt_DobDDV.Value = 0 Then
                                M_Cena_SO_DDV = M_cena_bez_DDV
                            Else
                                M_Cena_SO_DDV = M_cena_bez_DDV * (M_Stapka_DDV / 100 + 1)
                            End If
                            ' Unit cost is the price minus the discount plus the extra cost, the
                            ' same as in 663.
                            M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden + M_Troshok

                            ' The unit price with VAT is built from the unit cost, so discount and
                            ' extra cost change column 10 as they change column 9. Example: price
                            ' 100, discount 10%, VAT 18 gives 90 in column 9 and 106.2 in column 10.
                            If Opt_DobDDV.Value = 0 Then
                                M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV
                            Else
                                M_edin_cena_So_DDV = (M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)) + M_Edin_Cena_Bez_DDV
                            End If

                            ' The net total is the unit cost times quantity. The with-VAT total
                            ' follows the Opt_DobDDV switch.
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                            If Opt_DobDDV.Value = 0 Then
                                M_Iznos_So_DDV = M_Iznos_BezDDV
                            Else
                                M_Iznos_So_DDV = M_Iznos_BezDDV * (M_Stapka_DDV / 100) + M_Iznos_BezDDV
                            End If

                            ' Input VAT is 0 when Opt_DobDDV.Value is 0; otherwise it is the rate
                            ' applied to the unit cost.
                            If Opt_DobDDV.Value = 0 Then
                                M_DDV_Ed_Cena_Vlezen = 0
                            Else
                                M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            End If

                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                            ' When Prg_Odluka_Zadolzenie is 0, the selling prices are read
                            ' directly from columns 30 and 31, without NotNUmber. Any other value
                            ' sets them to the purchase unit values, which makes the margin amount
                            ' 0 and the percentage 0 (a zero cost also ends at 0 through the
                            ' fallback).
                            If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                                M_ProdCenaBezDDV = DG.Rows(row).Cells(30).Value
                                M_Prod_CenaSODDV = DG.Rows(row).Cells(31).Value
                            Else
                                M_ProdCenaBezDDV = M_Edin_Cena_Bez_DDV
                                M_Prod_CenaSODDV = M_edin_cena_So_DDV

                            End If
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' Output VAT is forced to 0 even when columns 30 and 31 differ, while
                            ' column 20 still uses the with-VAT selling price.
                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0

                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                            ' Same margin-percentage fallback as the other branches.
                            If Double.IsInfinity((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) Then
                                M_Marza_Pos = M_ProdCenaBezDDV

                            ElseIf Double.IsNaN((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) Then
                                M_Marza_Pos = M_ProdCenaBezDDV

                            Else

                                M_Marza_Pos = ((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV)
                            End If

                            ' Writes the same columns as the 663 branch, including column 37.
                            DG.Rows(row).Cells(4).Value = NUmDec2(M_kolicina, 3)
                            DG.Rows(row).Cells(5).Value = NUmDec2(M_cena_bez_DDV, 3)
                            DG.Rows(row).Cells(6).Value = NUmDec2(M_Cena_SO_DDV, 3)
                            DG.Rows(row).Cells(7).Value = NUmDec2(M_Rabatposto, 3)
                            DG.Rows(row).Cells(8).Value = NUmDec2(M_Rabatden, 3)
                            DG.Rows(row).Cells(9).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 3)
                            DG.Rows(row).Cells(10).Value = NUmDec2(M_edin_cena_So_DDV, 3)
                            DG.Rows(row).Cells(11).Value = NUmDec2(M_Iznos_BezDDV, 3)
                            DG.Rows(row).Cells(12).Value = NUmDec2(M_Iznos_So_DDV, 3)
                            DG.Rows(row).Cells(13).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 3)
                            DG.Rows(row).Cells(14).Value = NUmDec2(M_DDV_Iznos_Vlezen, 3)
                            DG.Rows(row).Cells(16).Value = NUmDec2(M_Marza_Pos, 3)
                            ' In this branch the margin amount is passed to NUmDec2 with 4 places,
                            ' where every other column uses 3.
                            DG.Rows(row).Cells(17).Value = NUmDec2(M_Marza_Den, 4)
                            DG.Rows(row).Cells(18).Value = NUmDec2(M_ProdCenaBezDDV, 3)
                            DG.Rows(row).Cells(19).Value = NUmDec2(M_Prod_CenaSODDV, 3)
                            DG.Rows(row).Cells(20).Value = NUmDec2(M_Prod_IznosSoDDV, 3)
                            DG.Rows(row).Cells(21).Value = NUmDec2(M_DDVEdinCena_Izlez, 3)
                            DG.Rows(row).Cells(22).Value = NUmDec2(M_DDV_Iznos_Izlez, 3)
                            DG.Rows(row).Cells(37).Value = NUmDec2(M_Troshok, 3)
                            ' Colouring follows the margin sign, as in the other branches.
                            If M_Marza_Den < 0 Then
                                DG.Rows(row).Cells(16).Style.BackColor = Color.LightSalmon
                                DG.Rows(row).Cells(17).Style.BackColor = Color.LightSalmon
                                DG.Rows(row).Cells(18).Style.BackColor = Color.LightSalmon
                                DG.Rows(row).Cells(19).Style.BackColor = Color.LightSalmon
                                DG.Rows(row).Cells(20).Style.BackColor = Color.LightSalmon
                                DG.Rows(row).Cells(21).Style.BackColor = Color.LightSalmon
                                DG.Rows(row).Cells(22).Style.BackColor = Color.LightSalmon
                            Else

                                DG.Rows(row).Cells(16).Style.BackColor = Color.LightGray
                                DG.Rows(row).Cells(17).Style.BackColor = Color.LightGray
                                DG.Rows(row).Cells(18).Style.BackColor = Color.LightGray
                                DG.Rows(row).Cells(19).Style.BackColor = Color.LightGray
                                DG.Rows(row).Cells(20).Style.BackColor = Color.LightGray
                                DG.Rows(row).Cells(21).Style.BackColor = Color.LightGray
                                DG.Rows(row).Cells(22).Style.BackColor = Color.LightGray
                            End If
                        Catch ex As Exception
                            MessageBox.Show(ex.Message)
                        End Try

                    ' The 633 formula matches 660 except that the unit price with VAT is built
                    ' from the list price rather than the unit cost.
                    Case "633"
                        '-----------------------------Nabavki DDV - vo zemjata------------------------
                        Try
                            ' Failures here are shown the same way as in the 663 branch,
                            ' leaving the row partly updated.
                            M_Stapka_DDV = DG.Rows(row).Cells(15).Value


                            ' As in 660, column 6 becomes the price source when Opt_DobDDV.Value
                            ' is 0 and is then copied into column 5.
                            If Opt_DobDDV.Value = 0 Then
                                M_cena_bez_DDV = NotNUmber(DG.Rows(row).Cells(6).Value, 0)
                            Else
                                M_cena_bez_DDV = NotNUmber(DG.Rows(row).Cells(5).Value, 0)
                            End If
                            M_Troshok = NotNUmber(DG.Rows(row).Cells(37).Value, 0)
                            M_kolicina = NotNUmber(DG.Rows(row).Cells(4).Value, 0)

                            M_Rabatposto = NotNUmber(DG.Rows(row).Cells(7).Value, 0)
                            ' Discount amount from the chosen price column. Example: 100 at 10%
                            ' gives 10.
                            M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100

                            If Opt_DobDDV.Value = 0 Then
                                M_Cena_SO_DDV = M_cena_bez_DDV
                            Else
                                M_Cena_SO_DDV = M_cena_bez_DDV * (M_Stapka_DDV / 100 + 1)
                            End If
                            ' Unit cost is the price minus the discount plus the extra cost.
                            ' Example: 100 with 10% off and extra cost 5 gives 95 in column 9.
                            M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden + M_Troshok

                            If Opt_DobDDV.Value = 0 Then
                                ' The unit price with VAT starts from the undiscounted price, so
                                ' the discount and extra cost do not reach column 10. Example: 100
                                ' at 18 gives 118 in column 10, next to 95 in column 9.
                                M_edin_cena_So_DDV = M_cena_bez_DDV
                            Else
                                M_edin_cena_So_DDV = (M_cena_bez_DDV * (M_Stapka_DDV / 100)) + M_cena_bez_DDV
                            End If

                            ' Totals use the unit cost. Example: quantity 2 gives 190 in column 11
                            ' and 224.2 in column 12, which is not column 10 times quantity (236).
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina

                            If Opt_DobDDV.Value = 0 Then
                                M_Iznos_So_DDV = M_Iznos_BezDDV
                            Else
                                M_Iznos_So_DDV = (M_Iznos_BezDDV * (M_Stapka_DDV / 100)) + M_Iznos_BezDDV
                            End If

                            If Opt_DobDDV.Value = 0 Then
                                M_DDV_Ed_Cena_Vlezen = 0
                            Else
                                ' Input VAT uses the discounted unit cost plus the extra cost.
                                ' Example: 95 at 18 gives 17.1 per unit.
                                M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            End If

                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                            ' The same setting choice as in 660. With a non-zero setting in the
                            ' example, the selling prices become 95 net and 118 with VAT.
                            If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                                M_ProdCenaBezDDV = DG.Rows(row).Cells(30).Value
                                M_Prod_CenaSODDV = DG.Rows(row).Cells(31).Value
                            Else
                                M_ProdCenaBezDDV = M_Edin_Cena_Bez_DDV
                                M_Prod_CenaSODDV = M_edin_cena_So_DDV

                            End If
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' Output VAT is forced to 0 here as well, whatever the two selling
                            ' prices are.
                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0

                            ' The margin amount is net selling minus unit cost, so it is 0
                            ' whenever the selling prices are taken from the unit values.
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                            ' Same infinity and NaN fallback to the net selling price as in the
                            ' other branches.
                            If Double.IsInfinity((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) Then
                                M_Marza_Pos = M_ProdCenaBezDDV

                            ElseIf Double.IsNaN((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV) Then
                                M_Marza_Pos = M_ProdCenaBezDDV

                            Else

                                M_Marza_Pos = ((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV)
                            End If

                            ' Write-back mirrors 660, except that here the margin amount goes
                            ' through NUmDec2 with 3 places.
                            DG.Rows(row).Cells(4).Value = NUmDec2(M_kolicina, 3)
                            DG.Rows(row).Cells(5).Value = NUmDec2(M_cena_bez_DDV, 3)
                            DG.Rows(row).Cells(6).Value = NUmDec2(M_Cena_SO_DDV, 3)
                            DG.Rows(row).Cells(7).Value = NUmDec2(M_Rabatposto, 3)
                            DG.Rows(row).Cells(8).Value = NUmDec2(M_Rabatden, 3)
                            DG.Rows(row).Cells(9).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 3)
                            DG.Rows(row).Cells(10).Value = NUmDec2(M_edin_cena_So_DDV, 3)
                            DG.Rows(row).Cells(11).Value = NUmDec2(M_Iznos_BezDDV, 3)
                            DG.Rows(row).Cells(12).Value = NUmDec2(M_Iznos_So_DDV, 3)
                            DG.Rows(row).Cells(13).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 3)
                            DG.Rows(row).Cells(14).Value = NUmDec2(M_DDV_Iznos_Vlezen, 3)
                            DG.Rows(row).Cells(16).Value = NUmDec2(M_Marza_Pos, 3)
                            DG.Rows(row).Cells(17).Value = NUmDec2(M_Marza_Den, 3)
                            DG.Rows(row).Cells(18).Value = NUmDec2(M_ProdCenaBezDDV, 3)
                            DG.Rows(row).Cells(19).Value = NUmDec2(M_Prod_CenaSODDV, 3)
                            DG.Rows(row).Cells(20).Value = NUmDec2(M_Prod_IznosSoDDV, 3)
                            DG.Rows(row).Cells(21).Value = NUmDec2(M_DDVEdinCena_Izlez, 3)
                            DG.Rows(row).Cells(22).Value = NUmDec2(M_DDV_Iznos_Izlez, 3)
                            DG.Rows(row).Cells(37).Value = NUmDec2(M_Troshok, 3)
                            ' Colours the selling block by the margin sign, matching the other
                            ' branches.
                            If M_Marza_Den < 0 Then
                                DG.Rows(row).Cells(16).Style.BackColor = Color.LightSalmon
                                DG.Rows(row).Cells(17).Style.BackColor = Color.LightSalmon
                                DG.Rows(row).Cells(18).Style.BackColor = Color.LightSalmon
                                DG.Rows(row).Cells(19).Style.BackColor = Color.LightSalmon
                                DG.Rows(row).Cells(20).Style.BackColor = Color.LightSalmon
                                DG.Rows(row).Cells(21).Style.BackColor = Color.LightSalmon
                                DG.Rows(row).Cells(22).Style.BackColor = Color.LightSalmon
                            Else

                                DG.Rows(row).Cells(16).Style.BackColor = Color.LightGray
                                DG.Rows(row).Cells(17).Style.BackColor = Color.LightGray
                                DG.Rows(row).Cells(18).Style.BackColor = Color.LightGray
                                DG.Rows(row).Cells(19).Style.BackColor = Color.LightGray
                                DG.Rows(row).Cells(20).Style.BackColor = Color.LightGray
                                DG.Rows(row).Cells(21).Style.BackColor = Color.LightGray
                                DG.Rows(row).Cells(22).Style.BackColor = Color.LightGray
                            End If
                        Catch ex As Exception
                            MessageBox.Show(ex.Message)
                        End Try
                End Select

            End If
        End If

    End Sub

End Class
