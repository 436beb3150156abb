' Recalculates every row of the DG purchase grid whose column 1 holds a number. Each row's
' quantity, price, discount, VAT rate and sale price are read, the total costs are spread over the
' row, and input VAT, margin and sale prices are derived and then written back to columns 4 to 24.
' The class-level M_ variables serve as scratch: each one is assigned for a row before that row
' uses it. The account prefix "660", the setting Prg_Odluka_Zadolzenie and the flag Par_DobDDVMK
' choose which formulas apply. The two methods differ only in where the undiscounted unit price
' comes from: column 5, or column 12 divided by quantity.
Option Compare Text

Partial Public Class Mat_Vlezni_Priemnici_Stavki
    Inherits System.Windows.Forms.Form


#Region "DDV Malo Kasa"

    ''' <summary>
    ''' Takes the undiscounted unit price from column 5 as given and rebuilds all derived columns of
    ''' every numeric row from it. Any earlier values in columns 6 and 8 to 24 are overwritten.
    ''' </summary>
    Public Sub Matematika_DDVMK_7()

        ' Only the first three characters of the account are compared. A text shorter than three
        ' characters does not match and uses the second method.
        If txt_PR1_konto.Text.StartsWith("660") Then
            '---------------MATEMATIKA VNESUVANJE------------------------//
            For i = 0 To DG.Rows.Count - 1
                ' Rows whose column 1 is not numeric are skipped entirely and keep both their
                ' values and their colours.
                If IsNumeric(DG.Item(1, i).Value) = True Then

                    ' Inputs come from column 16 (VAT rate), column 5 (unit price), column 4
                    ' (quantity) and column 7 (discount percent).
                    M_Stapka_DDV = DG.Item(16, i).Value
                    M_cena_bez_DDV = DG.Item(5, i).Value 'm_edincena

                    M_kolicina = DG.Item(4, i).Value
                    M_Rabatposto = DG.Item(7, i).Value

                    ' The sale price is read before the write-back below, because the Else branch
                    ' replaces it with the cost price.
                    M_ProdCenaBezDDV = DG(19, i).Value
                    ' The discount in money is taken over the whole row, for example price 100,
                    ' quantity 10 and 10% give 100 * 10 * 10 / 100 = 100.
                    M_Rabatden = M_cena_bez_DDV * M_kolicina * M_Rabatposto / 100
                    ' This reduces to price * (1 - percent / 100), so 100 with 10% gives 90.
                    ' Quantity is the divisor, so the row needs a nonzero quantity.
                    M_Edin_Cena_Bez_DDV = ((M_cena_bez_DDV) * M_kolicina - M_Rabatden) / M_kolicina
                    ' This simplifies to discounted unit price * (txt_VkupTroshoci /
                    ' Kthe_Iznosin()), giving each unit a share of the total costs in proportion
                    ' to its price. When Kthe_Iznosin() returns 0 the ratio is 0 and no division
                    ' happens, because If evaluates only the chosen branch. For example, costs 50
                    ' over 1000 give a ratio of 0.05, so a unit at 90 carries 4.5.
                    M_EdinTrosak = ((((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina) * (((If(Kthe_Iznosin() = 0, 0, txt_VkupTroshoci.Value / Kthe_Iznosin())) * 100) / 100 + 1)) - (((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina)))
                    ' This uses the undiscounted price from column 5, not the discounted one. With
                    ' Par_DobDDVMK = 1 the rate counts as 0, otherwise 100 at 18% gives 118.
                    M_Cena_SO_DDV = M_cena_bez_DDV * ((If(Par_DobDDVMK = 1, 0, M_Stapka_DDV) / 100) + 1)
                    ' The sum holds no VAT: it is the discounted unit price plus the cost share,
                    ' 90 + 4.5 = 94.5. It is the cost base for the margin and for the sale price
                    ' below.
                    M_Edin_Cena_So_DDV = M_Edin_Cena_Bez_DDV + M_EdinTrosak
                    ' With quantity 10 the amounts become 900 and 945.
                    M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                    M_Iznos_So_DDV = M_Edin_Cena_So_DDV * M_kolicina

                    ' When Par_DobDDVMK = 1 the input VAT is zero. Otherwise it is taken on the
                    ' discounted price without the cost share, so 90 at 18% gives 16.2 per unit
                    ' and 162 for 10 units.
                    If Par_DobDDVMK = 1 Then
                        M_DDV_Ed_Cena_Vlezen = 0
                    Else
                        M_DDV_Ed_Cena_Vlezen = (((M_cena_bez_DDV) * M_kolicina - M_Rabatden) / M_kolicina) * (M_Stapka_DDV / 100)
                    End If

                    M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                    ' Only with this setting at 0 is the sale price from column 19 kept and a
                    ' margin computed.
                    If My.Settings.Prg_Odluka_Zadolzenie = 0 Then

                        ' The margin is the sale price minus the cost price, as an amount and as a
                        ' percent of the cost price. A sale price of 120 against 94.5 gives 25.5
                        ' and about 26.98%. The percent needs a nonzero cost price.
                        M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_So_DDV
                        M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_So_DDV)) / M_Edin_Cena_So_DDV


                        ' The full VAT rate applies here even when Par_DobDDVMK = 1, because that
                        ' flag only affects the purchase side in these formulas. For example 120
                        ' at 18% gives 141.6.
                        M_Prod_CenaSODDV = M_ProdCenaBezDDV * ((M_Stapka_DDV / 100) + 1)
                        M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                    Else

                        ' The margin is zeroed and the sale price becomes the cost price, so the
                        ' value read from column 19 is discarded. For example 94.5 at 18% gives a
                        ' sale price with VAT of 111.51.
                        M_Marza_Den = 0
                        M_Marza_Pos = 0

                        M_ProdCenaBezDDV = M_Edin_Cena_So_DDV
                        M_Prod_CenaSODDV = M_Edin_Cena_So_DDV * ((M_Stapka_DDV / 100) + 1)
                        M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                    End If

                    ' Every column is written back through NUmDec2 with 4, including the inputs,
                    ' so the grid shows the values the formulas worked on.
                    DG(4, i).Value = NUmDec2(M_kolicina, 4)
                    DG(5, i).Value = NUmDec2(M_cena_bez_DDV, 4)
                    DG(6, i).Value = NUmDec2(M_Cena_SO_DDV, 4)
                    DG(7, i).Value = NUmDec2(M_Rabatposto, 4)
                    DG(8, i).Value = NUmDec2(M_Rabatden, 4)
                    DG(9, i).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                    DG(10, i).Value = NUmDec2(M_EdinTrosak, 4)
                    DG(11, i).Value = NUmDec2(M_Edin_Cena_So_DDV, 4)
                    DG(12, i).Value = NUmDec2(M_Iznos_BezDDV, 4)
                    DG(13, i).Value = NUmDec2(M_Iznos_So_DDV, 4)
                    DG(14, i).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                    DG(15, i).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)
                    DG(16, i).Value = NUmDec2(M_Stapka_DDV, 4)
                    DG(17, i).Value = NUmDec2(M_Marza_Pos, 4)
                    DG(18, i).Value = NUmDec2(M_Marza_Den, 4)
                    DG(19, i).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                    DG(20, i).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                    ' Column 21 is the sale amount without VAT. It has no variable of its own and
                    ' is computed here.
                    DG(21, i).Value = NUmDec2(M_ProdCenaBezDDV * M_kolicina, 4)
                    DG(22, i).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                    ' Columns 23 and 24 are reset to zero on every recalculation of the row.
                    DG(23, i).Value = 0
                    DG(24, i).Value = 0

                    ' Colours are set again on each pass. A negative margin marks columns 17 to 22
                    ' in salmon, and any other margin sets them to light gray, so a row whose
                    ' margin is no longer negative returns to gray.
                    If M_Marza_Den < 0 Then

                        DG.Item(17, i).Style.BackColor = Color.LightSalmon
                        DG.Item(18, i).Style.BackColor = Color.LightSalmon
                        DG.Item(19, i).Style.BackColor = Color.LightSalmon
                        DG.Item(20, i).Style.BackColor = Color.LightSalmon
                        DG.Item(21, i).Style.BackColor = Color.LightSalmon
                        DG.Item(22, i).Style.BackColor = Color.LightSalmon

                    Else

                        DG.Item(17, i).Style.BackColor = Color.LightGray
                        DG.Item(18, i).Style.BackColor = Color.LightGray
                        DG.Item(19, i).Style.BackColor = Color.LightGray
                        DG.Item(20, i).Style.BackColor = Color.LightGray
                        DG.Item(21, i).Style.BackColor = Color.LightGray
                        DG.Item(22, i).Style.BackColor = Color.LightGray

                    End If


                End If
            Next
            '----------------------------KRAJ---------------------------//
        Else


            '---------------MATEMATIKA VNESUVANJE------------------------//

            For i = 0 To DG.Rows.Count - 1

                ' Accounts without the "660" prefix use the same purchase formulas, but always
                ' take the no-margin path, whatever Prg_Odluka_Zadolzenie holds.
                If IsNumeric(DG.Item(1, i).Value) = True Then

                    M_Stapka_DDV = DG.Item(16, i).Value
                    M_cena_bez_DDV = DG.Item(5, i).Value 'm_edincena

                    M_kolicina = DG.Item(4, i).Value
                    M_Rabatposto = DG.Item(7, i).Value

                    M_ProdCenaBezDDV = DG(19, i).Value

                    M_Rabatden = M_cena_bez_DDV * M_kolicina * M_Rabatposto / 100
                    M_Edin_Cena_Bez_DDV = ((M_cena_bez_DDV) * M_kolicina - M_Rabatden) / M_kolicina
                    ' The same cost-share ratio is used, with the same guard for a zero result
                    ' from Kthe_Iznosin().
                    M_EdinTrosak = ((((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina) * (((If(Kthe_Iznosin() = 0, 0, txt_VkupTroshoci.Value / Kthe_Iznosin())) * 100) / 100 + 1)) - (((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina)))
                    M_Cena_SO_DDV = M_cena_bez_DDV * ((If(Par_DobDDVMK = 1, 0, M_Stapka_DDV) / 100) + 1)
                    M_Edin_Cena_So_DDV = M_Edin_Cena_Bez_DDV + M_EdinTrosak
                    M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                    M_Iznos_So_DDV = M_Edin_Cena_So_DDV * M_kolicina

                    If Par_DobDDVMK = 1 Then
                        M_DDV_Ed_Cena_Vlezen = 0
                    Else
                        M_DDV_Ed_Cena_Vlezen = (((M_cena_bez_DDV) * M_kolicina - M_Rabatden) / M_kolicina) * (M_Stapka_DDV / 100)
                    End If

                    M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina


                    ' Unlike the "660" branch, there is no setting test here: the margin is always
                    ' zero and the sale price always equals the cost price.
                    M_Marza_Den = 0
                    M_Marza_Pos = 0

                    M_ProdCenaBezDDV = M_Edin_Cena_So_DDV
                    M_Prod_CenaSODDV = M_Edin_Cena_So_DDV * ((M_Stapka_DDV / 100) + 1)
                    M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                    ' Writing back matches the "660" branch column for column.
                    DG(4, i).Value = NUmDec2(M_kolicina, 4)
                    DG(5, i).Value = NUmDec2(M_cena_bez_DDV, 4)
                    DG(6, i).Value = NUmDec2(M_Cena_SO_DDV, 4)
                    DG(7, i).Value = NUmDec2(M_Rabatposto, 4)
                    DG(8, i).Value = NUmDec2(M_Rabatden, 4)
                    DG(9, i).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                    DG(10, i).Value = NUmDec2(M_EdinTrosak, 4)
                    DG(11, i).Value = NUmDec2(M_Edin_Cena_So_DDV, 4)
                    DG(12, i).Value = NUmDec2(M_Iznos_BezDDV, 4)
                    DG(13, i).Value = NUmDec2(M_Iznos_So_DDV, 4)
                    DG(14, i).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                    DG(15, i).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)
                    DG(16, i).Value = NUmDec2(M_Stapka_DDV, 4)
                    DG(17, i).Value = NUmDec2(M_Marza_Pos, 4)
                    DG(18, i).Value = NUmDec2(M_Marza_Den, 4)
                    DG(19, i).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                    DG(20, i).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                    DG(21, i).Value = NUmDec2(M_ProdCenaBezDDV * M_kolicina, 4)
                    DG(22, i).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                    DG(23, i).Value = 0
                    DG(24, i).Value = 0


                    If M_Marza_Den < 0 Then

                        DG.Item(17, i).Style.BackColor = Color.LightSalmon
                        DG.Item(18, i).Style.BackColor = Color.LightSalmon
                        DG.Item(19, i).Style.BackColor = Color.LightSalmon
                        DG.Item(20, i).Style.BackColor = Color.LightSalmon
                        DG.Item(21, i).Style.BackColor = Color.LightSalmon
                        DG.Item(22, i).Style.BackColor = Color.LightSalmon

                    Else

                        DG.Item(17, i).Style.BackColor = Color.LightGray
                        DG.Item(18, i).Style.BackColor = Color.LightGray
                        DG.Item(19, i).Style.BackColor = Color.LightGray
                        DG.Item(20, i).Style.BackColor = Color.LightGray
                        DG.Item(21, i).Style.BackColor = Color.LightGray
                        DG.Item(22, i).Style.BackColor = Color.LightGray

                    End If


                End If
            Next
            '----------------------------KRAJ---------------------------//

        End If

    End Sub

    ''' <summary>
    ''' This does the same recalculation as Matematika_DDVMK_7, except the unit price comes from the
    ''' amount in column 12 divided by quantity, instead of from column 5. The discount is then
    ''' taken off, and column 12 gets the discounted amount.
    ''' </summary>
    Public Sub Matematika_DDVMK_12()

        ' The account prefix selects the branch here in the same way as in Matematika_DDVMK_7.
        If txt_PR1_konto.Text.StartsWith("660") Then
            '---------------MATEMATIKA VNESUVANJE------------------------//
            For i = 0 To DG.Rows.Count - 1
                If IsNumeric(DG.Item(1, i).Value) = True Then

                    M_Stapka_DDV = DG.Item(16, i).Value

                    ' Column 12 is read as the row amount before discount, and it is the source of
                    ' the unit price.
                    M_Iznos_BezDDV = DG.Item(12, i).Value

                    M_kolicina = DG.Item(4, i).Value

                    ' The unit price is the amount divided by quantity, for example 1000 / 10 =
                    ' 100. This needs a nonzero quantity.
                    M_cena_bez_DDV = M_Iznos_BezDDV / M_kolicina
                    M_Rabatposto = DG.Item(7, i).Value

                    M_ProdCenaBezDDV = DG(19, i).Value
                    M_Rabatden = M_cena_bez_DDV * M_kolicina * M_Rabatposto / 100
                    M_Edin_Cena_Bez_DDV = ((M_cena_bez_DDV) * M_kolicina - M_Rabatden) / M_kolicina
                    ' The amount is recomputed after the discount, so 100 with 10% over 10 units
                    ' gives 900 for the write-back.
                    M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                    M_EdinTrosak = ((((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina) * (((If(Kthe_Iznosin() = 0, 0, txt_VkupTroshoci.Value / Kthe_Iznosin())) * 100) / 100 + 1)) - (((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina)))
                    ' This uses the derived undiscounted unit price, the same way
                    ' Matematika_DDVMK_7 uses column 5.
                    M_Cena_SO_DDV = M_cena_bez_DDV * ((If(Par_DobDDVMK = 1, 0, M_Stapka_DDV) / 100) + 1)
                    M_Edin_Cena_So_DDV = M_Edin_Cena_Bez_DDV + M_EdinTrosak

                    M_Iznos_So_DDV = M_Edin_Cena_So_DDV * M_kolicina


                    If Par_DobDDVMK = 1 Then
                        M_DDV_Ed_Cena_Vlezen = 0
                    Else
                        M_DDV_Ed_Cena_Vlezen = (((M_cena_bez_DDV) * M_kolicina - M_Rabatden) / M_kolicina) * (M_Stapka_DDV / 100)
                    End If

                    M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                    ' The same setting rule as in Matematika_DDVMK_7 decides between keeping the
                    ' sale price and setting it to the cost price.
                    If My.Settings.Prg_Odluka_Zadolzenie = 0 Then

                        M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_So_DDV
                        M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_So_DDV)) / M_Edin_Cena_So_DDV


                        M_Prod_CenaSODDV = M_ProdCenaBezDDV * ((M_Stapka_DDV / 100) + 1)
                        M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                    Else

                        M_Marza_Den = 0
                        M_Marza_Pos = 0

                        M_ProdCenaBezDDV = M_Edin_Cena_So_DDV
                        M_Prod_CenaSODDV = M_Edin_Cena_So_DDV * ((M_Stapka_DDV / 100) + 1)
                        M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                    End If

                    ' Column 5 receives the unit price derived from column 12, so both methods
                    ' leave the grid in the same shape.
                    DG(4, i).Value = NUmDec2(M_kolicina, 4)
                    DG(5, i).Value = NUmDec2(M_cena_bez_DDV, 4)
                    DG(6, i).Value = NUmDec2(M_Cena_SO_DDV, 4)
                    DG(7, i).Value = NUmDec2(M_Rabatposto, 4)
                    DG(8, i).Value = NUmDec2(M_Rabatden, 4)
                    DG(9, i).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                    DG(10, i).Value = NUmDec2(M_EdinTrosak, 4)
                    DG(11, i).Value = NUmDec2(M_Edin_Cena_So_DDV, 4)
                    ' Column 12 is the input here. It is written back as the amount after the
                    ' discount, as Matematika_DDVMK_7 writes it.
                    DG(12, i).Value = NUmDec2(M_Iznos_BezDDV, 4)
                    DG(13, i).Value = NUmDec2(M_Iznos_So_DDV, 4)
                    DG(14, i).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                    DG(15, i).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)
                    DG(16, i).Value = NUmDec2(M_Stapka_DDV, 4)
                    DG(17, i).Value = NUmDec2(M_Marza_Pos, 4)
                    DG(18, i).Value = NUmDec2(M_Marza_Den, 4)
                    DG(19, i).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                    DG(20, i).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                    DG(21, i).Value = NUmDec2(M_ProdCenaBezDDV * M_kolicina, 4)
                    DG(22, i).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                    DG(23, i).Value = 0
                    DG(24, i).Value = 0

                    If M_Marza_Den < 0 Then

                        DG.Item(17, i).Style.BackColor = Color.LightSalmon
                        DG.Item(18, i).Style.BackColor = Color.LightSalmon
                        DG.Item(19, i).Style.BackColor = Color.LightSalmon
                        DG.Item(20, i).Style.BackColor = Color.LightSalmon
                        DG.Item(21, i).Style.BackColor = Color.LightSalmon
                        DG.Item(22, i).Style.BackColor = Color.LightSalmon

                    Else

                        DG.Item(17, i).Style.BackColor = Color.LightGray
                        DG.Item(18, i).Style.BackColor = Color.LightGray
                        DG.Item(19, i).Style.BackColor = Color.LightGray
                        DG.Item(20, i).Style.BackColor = Color.LightGray
                        DG.Item(21, i).Style.BackColor = Color.LightGray
                        DG.Item(22, i).Style.BackColor = Color.LightGray

                    End If


                End If
            Next
            '----------------------------KRAJ---------------------------//
        Else


            '---------------MATEMATIKA VNESUVANJE------------------------//

            For i = 0 To DG.Rows.Count - 1

                ' Accounts without the "660" prefix always take the no-margin path here too.
                If IsNumeric(DG.Item(1, i).Value) = True Then

                    M_Stapka_DDV = DG.Item(16, i).Value

                    M_kolicina = DG.Item(4, i).Value
                    M_Iznos_BezDDV = DG.Item(12, i).Value

                    ' The order matters: quantity and amount must both be read before this
                    ' division, and the discount lines below depend on its result.
                    M_cena_bez_DDV = M_Iznos_BezDDV / M_kolicina

                    M_Rabatposto = DG.Item(7, i).Value

                    M_ProdCenaBezDDV = DG(19, i).Value

                    M_Rabatden = M_cena_bez_DDV * M_kolicina * M_Rabatposto / 100
                    M_Edin_Cena_Bez_DDV = ((M_cena_bez_DDV) * M_kolicina - M_Rabatden) / M_kolicina
                    ' Column 12 is overwritten with the discounted amount computed here, not with
                    ' the value that was read.
                    M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                    M_EdinTrosak = ((((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina) * (((If(Kthe_Iznosin() = 0, 0, txt_VkupTroshoci.Value / Kthe_Iznosin())) * 100) / 100 + 1)) - (((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina)))
                    M_Cena_SO_DDV = M_cena_bez_DDV * ((If(Par_DobDDVMK = 1, 0, M_Stapka_DDV) / 100) + 1)
                    M_Edin_Cena_So_DDV = M_Edin_Cena_Bez_DDV + M_EdinTrosak
                    M_Iznos_So_DDV = M_Edin_Cena_So_DDV * M_kolicina

                    If Par_DobDDVMK = 1 Then
                        M_DDV_Ed_Cena_Vlezen = 0
                    Else
                        M_DDV_Ed_Cena_Vlezen = (((M_cena_bez_DDV) * M_kolicina - M_Rabatden) / M_kolicina) * (M_Stapka_DDV / 100)
                    End If

                    M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                    ' As in Matematika_DDVMK_7, the margin is zero and the sale price follows the
                    ' cost price in this branch.
                    M_Marza_Den = 0
                    M_Marza_Pos = 0

                    M_ProdCenaBezDDV = M_Edin_Cena_So_DDV
                    M_Prod_CenaSODDV = M_Edin_Cena_So_DDV * ((M_Stapka_DDV / 100) + 1)
                    M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                    DG(4, i).Value = NUmDec2(M_kolicina, 4)
                    DG(5, i).Value = NUmDec2(M_cena_bez_DDV, 4)
                    DG(6, i).Value = NUmDec2(M_Cena_SO_DDV, 4)
                    DG(7, i).Value = NUmDec2(M_Rabatposto, 4)
                    DG(8, i).Value = NUmDec2(M_Rabatden, 4)
                    DG(9, i).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                    DG(10, i).Value = NUmDec2(M_EdinTrosak, 4)
                    DG(11, i).Value = NUmDec2(M_Edin_Cena_So_DDV, 4)
                    DG(12, i).Value = NUmDec2(M_Iznos_BezDDV, 4)
                    DG(13, i).Value = NUmDec2(M_Iznos_So_DDV, 4)
                    DG(14, i).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                    DG(15, i).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)
                    DG(16, i).Value = NUmDec2(M_Stapka_DDV, 4)
                    DG(17, i).Value = NUmDec2(M_Marza_Pos, 4)
                    DG(18, i).Value = NUmDec2(M_Marza_Den, 4)
                    DG(19, i).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                    DG(20, i).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                    DG(21, i).Value = NUmDec2(M_ProdCenaBezDDV * M_kolicina, 4)
                    DG(22, i).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                    DG(23, i).Value = 0
                    DG(24, i).Value = 0


                    ' Colouring follows the same rule as in the other branches, applied to columns
                    ' 17 to 22.
                    If M_Marza_Den < 0 Then

                        DG.Item(17, i).Style.BackColor = Color.LightSalmon
                        DG.Item(18, i).Style.BackColor = Color.LightSalmon
                        DG.Item(19, i).Style.BackColor = Color.LightSalmon
                        DG.Item(20, i).Style.BackColor = Color.LightSalmon
                        DG.Item(21, i).Style.BackColor = Color.LightSalmon
                        DG.Item(22, i).Style.BackColor = Color.LightSalmon

                    Else

                        DG.Item(17, i).Style.BackColor = Color.LightGray
                        DG.Item(18, i).Style.BackColor = Color.LightGray
                        DG.Item(19, i).Style.BackColor = Color.LightGray
                        DG.Item(20, i).Style.BackColor = Color.LightGray
                        DG.Item(21, i).Style.BackColor = Color.LightGray
                        DG.Item(22, i).Style.BackColor = Color.LightGray

                    End If


                End If
            Next
            '----------------------------KRAJ---------------------------//

        End If

    End Sub


#End Region


End Class
