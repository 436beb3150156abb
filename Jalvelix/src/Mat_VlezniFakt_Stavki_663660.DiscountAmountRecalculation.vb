' Recalculates one purchase-invoice row in the grid DG from its quantity, net price, VAT rate,
' discount amount and stored sale prices, then writes the derived purchase, VAT, sale and margin
' figures back into the same row. The work is chosen first by My.Settings.Firma_EdbMK (0 or 1) and
' then by the first three characters of Pr1 ("663" or "660"); any other combination leaves the row
' untouched. Each branch reads columns 4, 5, 8, 15, 30 and 31, computes into M_ variables that are
' not declared here and so keep the last row's values after the call, writes columns 4 to 14 and
' 16 to 22, and colours 16 to 22 by the sign of the margin. Option Compare Text makes the string
' tests on Pr1 compare as text rather than binary.
Option Compare Text

Partial Public Class Mat_VlezniFakt_Stavki_663660
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Row is an index into DG; a bad index only fails inside a Try, so it is swallowed, but Pr1 is
    ''' tested outside any Try. Calling this again on the same row reads back the values it wrote,
    ''' so a second pass starts from the NUmDec2 results in columns 4, 5 and 8 rather than from what
    ''' was typed.
    ''' </summary>
    Public Sub Matematika_DDVMK_8(ByVal Row As Integer)
        ' Only settings 0 and 1 are handled; for any other value the method returns without
        ' touching the row. The two settings differ only in their "663" branch, where setting 1
        ' lets Opt_Dob_ddv turn purchase VAT off.
        Select Case My.Settings.Firma_EdbMK
            Case 0
                ' With the = operator a Nothing string and an empty string both match Nothing, so
                ' either one exits before Substring is reached.
                If Pr1 = Nothing Then
                    Exit Sub
                End If
                ' Pr1 must have at least three characters here: a shorter value makes Substring
                ' throw, and this Select sits outside the Try blocks, so the exception leaves the
                ' method. Prefixes other than "663" and "660" match no Case and nothing is
                ' recalculated.
                Select Case Pr1.Substring(0, 3)
                    Case "663"
                        ' Any exception from here on, for example a cell value that cannot convert
                        ' to the type of its M_ variable, ends the branch through the empty Catch.
                        ' Cells written before the failure keep their new values and the rest keep
                        ' their old ones, so a row can be left partly updated.
                        Try
                            M_Stapka_DDV = Me.DG.Item(15, Row).Value 'Stapka od DDV 
                            M_cena_bez_DDV = Me.DG.Item(5, Row).Value
                            M_kolicina = Me.DG.Item(4, Row).Value 'Kolicina
                            M_Rabatden = Me.DG.Item(8, Row).Value 'Rabat vo denari
                            M_ProdCenaBezDDV = Me.DG.Item(30, Row).Value 'Prodazna cena bez ddv
                            M_Prod_CenaSODDV = Me.DG.Item(31, Row).Value  'Prodazna cena so ddv

                            ' The percent discount is forced to 0 and later written to column 7,
                            ' so after this method the row carries its discount only as the amount
                            ' in column 8.
                            M_Rabatposto = 0
                            ' A zero quantity leaves the whole row, including its colours, as it
                            ' was; only the M_ values set above have changed.
                            If M_kolicina = 0 Then Exit Try

                            ' The VAT-inclusive purchase price uses the undiscounted net price:
                            ' 100 at a rate of 18 gives 118 even when a discount applies.
                            M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            ' Rabatden is a discount on the whole line, and this spreads it over
                            ' the units. Net price 100, quantity 4 and discount 20 give (400 - 20)
                            ' / 4 = 95. A quantity of 0 never reaches here, because the division
                            ' would give Infinity, or NaN when the discount is also 0.
                            M_Edin_Cena_Bez_DDV = ((M_cena_bez_DDV * M_kolicina) - (M_Rabatden)) / M_kolicina
                            ' VAT is added to the discounted net unit price. At a rate of 18,
                            ' 95 * 1.18 = 112.1.
                            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            ' Line totals are also built from the undiscounted price, so price 100
                            ' and quantity 4 give a net total of 400 and a gross total of 472; the
                            ' discount reaches only the unit figures and the input VAT below.
                            M_Iznos_BezDDV = M_cena_bez_DDV * M_kolicina
                            M_Iznos_So_DDV = M_Cena_SO_DDV * M_kolicina
                            ' Input VAT, by contrast, is taken from the discounted unit price: 95
                            ' at 18 gives 17.1 per unit and 68.4 for a quantity of 4.
                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * ((M_Stapka_DDV) / 100)
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                            'Za izlez
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' Output VAT per unit is not computed from the rate but is the
                            ' difference between the two stored sale prices: 118 and 100 give 18
                            ' per unit and 72 for quantity 4. If columns 30 and 31 disagree with
                            ' the rate in column 15, the result follows the columns, not the rate.
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                            'Za marzi
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            ' Margin percent is measured against the discounted unit purchase
                            ' price: sale net 110 and unit net 95 give a margin of 15 and 1500 /
                            ' 95, about 15.79, as a percent. A unit net price of 0 makes this a
                            ' division by zero, whose outcome depends on the numeric type of the
                            ' M_ variables.
                            M_Marza_Pos = ((M_ProdCenaBezDDV * 100) - (M_Edin_Cena_Bez_DDV * 100)) / M_Edin_Cena_Bez_DDV

                            ' Columns 4, 5 and 8 are inputs as well as outputs, so writing them
                            ' back through NUmDec2 with argument 4 replaces what the user typed
                            ' with the value NUmDec2 returns.
                            Me.DG.Item(4, Row).Value = NUmDec2(M_kolicina, 4)
                            Me.DG.Item(5, Row).Value = NUmDec2(M_cena_bez_DDV, 4)
                            Me.DG.Item(6, Row).Value = NUmDec2(M_Cena_SO_DDV, 4)
                            Me.DG.Item(7, Row).Value = NUmDec2(M_Rabatposto, 4)
                            Me.DG.Item(8, Row).Value = NUmDec2(M_Rabatden, 4)
                            Me.DG.Item(9, Row).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                            Me.DG.Item(10, Row).Value = NUmDec2(M_edin_cena_So_DDV, 4)
                            Me.DG.Item(11, Row).Value = NUmDec2(M_Iznos_BezDDV, 4)
                            Me.DG.Item(12, Row).Value = NUmDec2(M_Iznos_So_DDV, 4)
                            Me.DG.Item(13, Row).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                            Me.DG.Item(14, Row).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)


                            'Za izlez
                            Me.DG.Item(16, Row).Value = NUmDec2(M_Marza_Pos, 4)
                            Me.DG.Item(17, Row).Value = NUmDec2(M_Marza_Den, 4)
                            Me.DG.Item(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                            Me.DG.Item(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            Me.DG.Item(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                            Me.DG.Item(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            Me.DG.Item(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)


                            ' A negative margin means the discounted unit purchase price exceeds
                            ' the net sale price. All seven sale-side cells are tinted, and the
                            ' Else branch resets them to gray, so a row that becomes profitable
                            ' again loses the tint.
                            If M_Marza_Den < 0 Then
                                Me.DG.Item(16, Row).Style.BackColor = Color.LightSalmon
                                Me.DG.Item(17, Row).Style.BackColor = Color.LightSalmon
                                Me.DG.Item(18, Row).Style.BackColor = Color.LightSalmon
                                Me.DG.Item(19, Row).Style.BackColor = Color.LightSalmon
                                Me.DG.Item(20, Row).Style.BackColor = Color.LightSalmon
                                Me.DG.Item(21, Row).Style.BackColor = Color.LightSalmon
                                Me.DG.Item(22, Row).Style.BackColor = Color.LightSalmon
                            Else
                                Me.DG.Item(16, Row).Style.BackColor = Color.LightGray
                                Me.DG.Item(17, Row).Style.BackColor = Color.LightGray
                                Me.DG.Item(18, Row).Style.BackColor = Color.LightGray
                                Me.DG.Item(19, Row).Style.BackColor = Color.LightGray
                                Me.DG.Item(20, Row).Style.BackColor = Color.LightGray
                                Me.DG.Item(21, Row).Style.BackColor = Color.LightGray
                                Me.DG.Item(22, Row).Style.BackColor = Color.LightGray

                            End If
                        Catch ex As Exception

                        End Try
                    ' The "660" branch matches this setting's "663" branch on the purchase side;
                    ' it differs only in setting output VAT to zero instead of deriving it from
                    ' the sale prices.
                    Case "660"
                        Try
                            M_Stapka_DDV = Me.DG.Item(15, Row).Value 'Stapka od DDV 
                            M_cena_bez_DDV = Me.DG.Item(5, Row).Value
                            M_kolicina = Me.DG.Item(4, Row).Value 'Kolicina
                            M_Rabatden = Me.DG.Item(8, Row).Value 'Rabat vo denari
                            M_ProdCenaBezDDV = Me.DG.Item(30, Row).Value 'Prodazna cena bez ddv
                            M_Prod_CenaSODDV = Me.DG.Item(31, Row).Value  'Prodazna cena so ddv

                            M_Rabatposto = 0
                            If M_kolicina = 0 Then Exit Try

                            M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            M_Edin_Cena_Bez_DDV = ((M_cena_bez_DDV * M_kolicina) - (M_Rabatden)) / M_kolicina
                            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            M_Iznos_BezDDV = M_cena_bez_DDV * M_kolicina
                            M_Iznos_So_DDV = M_Cena_SO_DDV * M_kolicina
                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * ((M_Stapka_DDV) / 100)
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                            'Za izlez
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' Output VAT is fixed at 0 regardless of columns 30 and 31, yet column
                            ' 20 still multiplies the VAT-inclusive sale price by the quantity, so
                            ' with 118 and quantity 4 it shows 472 while columns 21 and 22 show 0.
                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0
                            'Za marzi
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            M_Marza_Pos = ((M_ProdCenaBezDDV * 100) - (M_Edin_Cena_Bez_DDV * 100)) / M_Edin_Cena_Bez_DDV

                            Me.DG.Item(4, Row).Value = NUmDec2(M_kolicina, 4)
                            Me.DG.Item(5, Row).Value = NUmDec2(M_cena_bez_DDV, 4)
                            Me.DG.Item(6, Row).Value = NUmDec2(M_Cena_SO_DDV, 4)
                            Me.DG.Item(7, Row).Value = NUmDec2(M_Rabatposto, 4)
                            Me.DG.Item(8, Row).Value = NUmDec2(M_Rabatden, 4)
                            Me.DG.Item(9, Row).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                            Me.DG.Item(10, Row).Value = NUmDec2(M_edin_cena_So_DDV, 4)
                            Me.DG.Item(11, Row).Value = NUmDec2(M_Iznos_BezDDV, 4)
                            Me.DG.Item(12, Row).Value = NUmDec2(M_Iznos_So_DDV, 4)
                            Me.DG.Item(13, Row).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                            Me.DG.Item(14, Row).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)


                            'Za izlez
                            Me.DG.Item(16, Row).Value = NUmDec2(M_Marza_Pos, 4)
                            Me.DG.Item(17, Row).Value = NUmDec2(M_Marza_Den, 4)
                            Me.DG.Item(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                            Me.DG.Item(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            Me.DG.Item(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                            Me.DG.Item(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            Me.DG.Item(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)

                            If M_Marza_Den < 0 Then
                                Me.DG.Item(16, Row).Style.BackColor = Color.LightSalmon
                                Me.DG.Item(17, Row).Style.BackColor = Color.LightSalmon
                                Me.DG.Item(18, Row).Style.BackColor = Color.LightSalmon
                                Me.DG.Item(19, Row).Style.BackColor = Color.LightSalmon
                                Me.DG.Item(20, Row).Style.BackColor = Color.LightSalmon
                                Me.DG.Item(21, Row).Style.BackColor = Color.LightSalmon
                                Me.DG.Item(22, Row).Style.BackColor = Color.LightSalmon
                            Else
                                Me.DG.Item(16, Row).Style.BackColor = Color.LightGray
                                Me.DG.Item(17, Row).Style.BackColor = Color.LightGray
                                Me.DG.Item(18, Row).Style.BackColor = Color.LightGray
                                Me.DG.Item(19, Row).Style.BackColor = Color.LightGray
                                Me.DG.Item(20, Row).Style.BackColor = Color.LightGray
                                Me.DG.Item(21, Row).Style.BackColor = Color.LightGray
                                Me.DG.Item(22, Row).Style.BackColor = Color.LightGray

                            End If
                        Catch ex As Exception

                        End Try
                End Select
            ' Setting 1 repeats the setting 0 logic, except that its "663" branch consults
            ' Opt_Dob_ddv before adding purchase VAT.
            Case 1
                If Pr1 = Nothing Then
                    Exit Sub
                End If
                ' The same prefix rule holds here: Pr1 needs three characters and only "663" and
                ' "660" do anything.
                Select Case Pr1.Substring(0, 3)
                    Case "663"
                        Try
                            M_Stapka_DDV = Me.DG.Item(15, Row).Value 'Stapka od DDV 
                            M_cena_bez_DDV = Me.DG.Item(5, Row).Value
                            M_kolicina = Me.DG.Item(4, Row).Value 'Kolicina
                            M_Rabatden = Me.DG.Item(8, Row).Value 'Rabat vo denari
                            M_ProdCenaBezDDV = Me.DG.Item(30, Row).Value 'Prodazna cena bez ddv
                            M_Prod_CenaSODDV = Me.DG.Item(31, Row).Value  'Prodazna cena so ddv

                            M_Rabatposto = 0
                            If M_kolicina = 0 Then Exit Try
                            ' Opt_Dob_ddv.Value equal to 1 adds VAT to the purchase price as in
                            ' setting 0; any other value takes the entered price as final, so 100
                            ' stays 100 in column 6 whatever the rate in column 15.
                            If Opt_Dob_ddv.Value = 1 Then
                                M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            Else
                                M_Cena_SO_DDV = M_cena_bez_DDV
                            End If

                            M_Edin_Cena_Bez_DDV = ((M_cena_bez_DDV * M_kolicina) - (M_Rabatden)) / M_kolicina
                            ' The same switch decides the discounted gross unit price: with it on,
                            ' 95 at 18 gives 112.1; with it off, column 10 equals column 9.
                            M_edin_cena_So_DDV = If(Opt_Dob_ddv.Value = 1, M_Edin_Cena_Bez_DDV * ((M_Stapka_DDV / 100) + 1), M_Edin_Cena_Bez_DDV)
                            M_Iznos_BezDDV = M_cena_bez_DDV * M_kolicina
                            M_Iznos_So_DDV = M_Cena_SO_DDV * M_kolicina
                            ' With the switch off, input VAT per unit and in total become 0, while
                            ' the rate in column 15 is still read and left in place and output VAT
                            ' below is still derived from the sale prices.
                            If Opt_Dob_ddv.Value = 1 Then
                                M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * ((M_Stapka_DDV) / 100)
                            Else
                                M_DDV_Ed_Cena_Vlezen = 0
                            End If

                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                            'Za izlez
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' Unlike the purchase side, output VAT here ignores Opt_Dob_ddv
                            ' entirely.
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                            'Za marzi
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            ' The margin uses the net unit price in both switch positions, so
                            ' turning purchase VAT off does not change columns 16 and 17.
                            M_Marza_Pos = ((M_ProdCenaBezDDV * 100) - (M_Edin_Cena_Bez_DDV * 100)) / M_Edin_Cena_Bez_DDV

                            Me.DG.Item(4, Row).Value = NUmDec2(M_kolicina, 4)
                            Me.DG.Item(5, Row).Value = NUmDec2(M_cena_bez_DDV, 4)
                            Me.DG.Item(6, Row).Value = NUmDec2(M_Cena_SO_DDV, 4)
                            Me.DG.Item(7, Row).Value = NUmDec2(M_Rabatposto, 4)
                            Me.DG.Item(8, Row).Value = NUmDec2(M_Rabatden, 4)
                            Me.DG.Item(9, Row).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                            Me.DG.Item(10, Row).Value = NUmDec2(M_edin_cena_So_DDV, 4)
                            Me.DG.Item(11, Row).Value = NUmDec2(M_Iznos_BezDDV, 4)
                            Me.DG.Item(12, Row).Value = NUmDec2(M_Iznos_So_DDV, 4)
                            Me.DG.Item(13, Row).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                            Me.DG.Item(14, Row).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)


                            'Za izlez
                            Me.DG.Item(16, Row).Value = NUmDec2(M_Marza_Pos, 4)
                            Me.DG.Item(17, Row).Value = NUmDec2(M_Marza_Den, 4)
                            Me.DG.Item(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                            Me.DG.Item(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            Me.DG.Item(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                            Me.DG.Item(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            Me.DG.Item(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)


                            If M_Marza_Den < 0 Then
                                Me.DG.Item(16, Row).Style.BackColor = Color.LightSalmon
                                Me.DG.Item(17, Row).Style.BackColor = Color.LightSalmon
                                Me.DG.Item(18, Row).Style.BackColor = Color.LightSalmon
                                Me.DG.Item(19, Row).Style.BackColor = Color.LightSalmon
                                Me.DG.Item(20, Row).Style.BackColor = Color.LightSalmon
                                Me.DG.Item(21, Row).Style.BackColor = Color.LightSalmon
                                Me.DG.Item(22, Row).Style.BackColor = Color.LightSalmon
                            Else
                                Me.DG.Item(16, Row).Style.BackColor = Color.LightGray
                                Me.DG.Item(17, Row).Style.BackColor = Color.LightGray
                                Me.DG.Item(18, Row).Style.BackColor = Color.LightGray
                                Me.DG.Item(19, Row).Style.BackColor = Color.LightGray
                                Me.DG.Item(20, Row).Style.BackColor = Color.LightGray
                                Me.DG.Item(21, Row).Style.BackColor = Color.LightGray
                                Me.DG.Item(22, Row).Style.BackColor = Color.LightGray

                            End If
                        Catch ex As Exception

                        End Try
                    ' This "660" branch is the same as the setting 0 "660" branch: Opt_Dob_ddv is
                    ' not consulted, so purchase VAT is always added from the rate.
                    Case "660"
                        Try
                            M_Stapka_DDV = Me.DG.Item(15, Row).Value 'Stapka od DDV 
                            M_cena_bez_DDV = Me.DG.Item(5, Row).Value
                            M_kolicina = Me.DG.Item(4, Row).Value 'Kolicina
                            M_Rabatden = Me.DG.Item(8, Row).Value 'Rabat vo denari
                            M_ProdCenaBezDDV = Me.DG.Item(30, Row).Value 'Prodazna cena bez ddv
                            M_Prod_CenaSODDV = Me.DG.Item(31, Row).Value  'Prodazna cena so ddv

                            M_Rabatposto = 0
                            If M_kolicina = 0 Then Exit Try

                            M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            M_Edin_Cena_Bez_DDV = ((M_cena_bez_DDV * M_kolicina) - (M_Rabatden)) / M_kolicina
                            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            M_Iznos_BezDDV = M_cena_bez_DDV * M_kolicina
                            M_Iznos_So_DDV = M_Cena_SO_DDV * M_kolicina
                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * ((M_Stapka_DDV) / 100)
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                            'Za izlez
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' As in the other "660" branch, output VAT is zeroed while column 20
                            ' still holds the VAT-inclusive sale price times the quantity.
                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0
                            'Za marzi
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            M_Marza_Pos = ((M_ProdCenaBezDDV * 100) - (M_Edin_Cena_Bez_DDV * 100)) / M_Edin_Cena_Bez_DDV

                            Me.DG.Item(4, Row).Value = NUmDec2(M_kolicina, 4)
                            Me.DG.Item(5, Row).Value = NUmDec2(M_cena_bez_DDV, 4)
                            Me.DG.Item(6, Row).Value = NUmDec2(M_Cena_SO_DDV, 4)
                            Me.DG.Item(7, Row).Value = NUmDec2(M_Rabatposto, 4)
                            Me.DG.Item(8, Row).Value = NUmDec2(M_Rabatden, 4)
                            Me.DG.Item(9, Row).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                            Me.DG.Item(10, Row).Value = NUmDec2(M_edin_cena_So_DDV, 4)
                            Me.DG.Item(11, Row).Value = NUmDec2(M_Iznos_BezDDV, 4)
                            Me.DG.Item(12, Row).Value = NUmDec2(M_Iznos_So_DDV, 4)
                            Me.DG.Item(13, Row).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                            Me.DG.Item(14, Row).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)


                            'Za izlez
                            Me.DG.Item(16, Row).Value = NUmDec2(M_Marza_Pos, 4)
                            Me.DG.Item(17, Row).Value = NUmDec2(M_Marza_Den, 4)
                            Me.DG.Item(18, Row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                            Me.DG.Item(19, Row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            Me.DG.Item(20, Row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                            Me.DG.Item(21, Row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            Me.DG.Item(22, Row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)

                            ' The same colouring rule applies: LightSalmon for a margin below
                            ' zero, LightGray for zero or above, always across columns 16 to 22.
                            If M_Marza_Den < 0 Then
                                Me.DG.Item(16, Row).Style.BackColor = Color.LightSalmon
                                Me.DG.Item(17, Row).Style.BackColor = Color.LightSalmon
                                Me.DG.Item(18, Row).Style.BackColor = Color.LightSalmon
                                Me.DG.Item(19, Row).Style.BackColor = Color.LightSalmon
                                Me.DG.Item(20, Row).Style.BackColor = Color.LightSalmon
                                Me.DG.Item(21, Row).Style.BackColor = Color.LightSalmon
                                Me.DG.Item(22, Row).Style.BackColor = Color.LightSalmon
                            Else
                                Me.DG.Item(16, Row).Style.BackColor = Color.LightGray
                                Me.DG.Item(17, Row).Style.BackColor = Color.LightGray
                                Me.DG.Item(18, Row).Style.BackColor = Color.LightGray
                                Me.DG.Item(19, Row).Style.BackColor = Color.LightGray
                                Me.DG.Item(20, Row).Style.BackColor = Color.LightGray
                                Me.DG.Item(21, Row).Style.BackColor = Color.LightGray
                                Me.DG.Item(22, Row).Style.BackColor = Color.LightGray

                            End If
                        Catch ex As Exception

                        End Try
                End Select
        End Select
    End Sub
End Class
