' Recalculates one row of the DG grid from the values typed into it: it reads a VAT rate, a list
' price, a quantity, a discount amount and a margin percent, then writes back the net, VAT and
' sale-price columns. The first three characters of Par_Pr1 choose the formula. "663" computes
' output VAT, and "660" sets output VAT to zero. Intermediate results go through the M_ values.
' These are not locals, so they still hold the last row's figures after the call. The margin cells
' are tinted by the sign of the money margin.
Option Compare Text

Imports Jalvelix.Classes
Imports System.Windows

Partial Public Class MatEX_Povratnica_PLT_Stavki
    Inherits System.Windows.Forms.Form

#Region ""

    ''' <summary>
    ''' Row is the grid row index to recompute. Nothing is returned; the results go into that row's
    ''' cells and into the M_ values. Columns 4, 5, 8, 15 and 16 are inputs and columns 4 to 14 and
    ''' 17 to 22 are outputs, so calling this again on an unchanged row gives the same figures.
    ''' </summary>
    Sub Matematika_DDVMK_8(ByVal Row As Integer)

        ' Settings 0 and 1 run the same code, branch for branch. Any other value of Firma_EdbMK
        ' leaves the row untouched.
        Select Case My.Settings.Firma_EdbMK
            Case 0


                ' ******************************************************
                ' MATEMATIKA za stavkata ZA PRASANJE ZA NEGATIVNA MARZA 
                ' ******************************************************
                'Stavka 5; 6; 7; 8; 9; 10; 11; 12; 13; 14; 16; 17; 18; 19; 20 ; 21 ; 22
                If Par_Pr1 = Nothing Then
                    ' With no Par_Pr1 the method returns before reading or writing any cell. For a
                    ' String, VB's = also treats an empty value as Nothing, so an empty code exits
                    ' here too.
                    Exit Sub
                End If
                ' Par_Pr1 needs at least three characters. Substring is outside the Try, so a
                ' shorter non-empty code throws to the caller. Codes other than "663" and "660"
                ' fall through and leave the row as it is.
                Select Case Par_Pr1.Substring(0, 3)

                    Case "663"
                        ' The empty Catch swallows any failure, such as a cell value that cannot
                        ' convert. If the failure happens during the reads, the grid is unchanged
                        ' but some M_ values are already overwritten. If it happens during the
                        ' writes, the cells written before it keep their new values.
                        Try
                            ' Inputs are column 15 (VAT percent), 5 (list price without VAT), 4
                            ' (quantity), 8 (discount amount) and 16 (margin percent). Columns 15
                            ' and 16 are only read, never written back.
                            M_Stapka_DDV = DG.Item(15, Row).Value
                            M_cena_bez_DDV = DG.Item(5, Row).Value
                            M_kolicina = DG.Item(4, Row).Value
                            M_Rabatden = DG.Item(8, Row).Value
                            M_Marza_Pos = DG.Item(16, Row).Value

                            ' The discount is taken only as an amount from column 8. Column 7 is
                            ' therefore always overwritten with zero, whatever was typed there.
                            M_Rabatposto = 0.0
                            ' This price with VAT is based on the list price before discount.
                            ' Example: a list price of 100 at rate 18 gives 100 * 1.18 = 118.
                            M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100.0) + 1)
                            ' The discount amount is subtracted per unit: 100 - 10 = 90. A
                            ' discount larger than the price gives a negative unit price, which is
                            ' not clamped.
                            M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * ((M_Stapka_DDV / 100.0) + 1)
                            ' Continuing the example with quantity 2: net amount 90 * 2 = 180,
                            ' gross 180 * 1.18 = 212.4, input VAT per unit 90 * 0.18 = 16.2, total
                            ' 32.4.
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                            M_Iznos_So_DDV = M_Iznos_BezDDV * ((M_Stapka_DDV / 100.0) + 1)
                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100.0)
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                            ' The sale price marks up the discounted net unit price by the margin
                            ' percent. With 20%: 90 * 20 / 100 + 90 = 108, with VAT 108 * 1.18 =
                            ' 127.44, for 2 units 254.88.
                            M_ProdCenaBezDDV = (M_Edin_Cena_Bez_DDV * M_Marza_Pos) / 100.0 + M_Edin_Cena_Bez_DDV
                            M_Prod_CenaSODDV = M_ProdCenaBezDDV * ((M_Stapka_DDV / 100.0) + 1)
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' Output VAT per unit is the gross sale price minus the net one:
                            ' 127.44 - 108 = 19.44, times 2 gives 38.88.
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina

                            ' This works out to unit price * margin percent / 100, which is 18 in
                            ' the example. It is negative when the unit price and the margin
                            ' percent have opposite signs, e.g. -5% on 90 gives -4.5.
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                            ' Columns 4, 5 and 8 get back the values just read, after passing
                            ' through the M_ values. Columns 6, 7 and 9 to 14 take the
                            ' purchase-side results.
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

                            ' Columns 17 to 22 take the sale-side results. Column 16 is skipped
                            ' because it holds the margin percent input.
                            DG.Item(17, Row).Value = M_Marza_Den
                            DG.Item(18, Row).Value = M_ProdCenaBezDDV
                            DG.Item(19, Row).Value = M_Prod_CenaSODDV
                            DG.Item(20, Row).Value = M_Prod_IznosSoDDV
                            DG.Item(21, Row).Value = M_DDVEdinCena_Izlez
                            DG.Item(22, Row).Value = M_DDV_Iznos_Izlez

                            ' The tint covers column 16 as well as the computed sale columns. A
                            ' margin of exactly zero counts as not negative and is shown gray.
                            If M_Marza_Den < 0.0 Then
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
                    ' Same steps as "663", except that the output VAT fields are set to zero.
                    Case "660"
                        Try
                            M_Stapka_DDV = DG.Item(15, Row).Value
                            M_cena_bez_DDV = DG.Item(5, Row).Value
                            M_kolicina = DG.Item(4, Row).Value
                            M_Rabatden = DG.Item(8, Row).Value
                            M_Marza_Pos = DG.Item(16, Row).Value

                            M_Rabatposto = 0.0
                            M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100.0) + 1)
                            M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * ((M_Stapka_DDV / 100.0) + 1)
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                            M_Iznos_So_DDV = M_Iznos_BezDDV * ((M_Stapka_DDV / 100.0) + 1)
                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100.0)
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                            M_ProdCenaBezDDV = (M_Edin_Cena_Bez_DDV * M_Marza_Pos) / 100.0 + M_Edin_Cena_Bez_DDV
                            M_Prod_CenaSODDV = M_ProdCenaBezDDV * ((M_Stapka_DDV / 100.0) + 1)
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' The gross sale price in column 19 still includes the VAT rate. So
                            ' under "660", column 19 minus column 18 no longer equals column 21.
                            M_DDVEdinCena_Izlez = 0.0
                            M_DDV_Iznos_Izlez = 0.0

                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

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
                            ' Same tinting rule as the "663" branch, driven only by the sign of
                            ' column 17.
                            If M_Marza_Den < 0.0 Then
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
            ' This block repeats the setting 0 block line for line. A change to any formula or
            ' column index must be made in both blocks to keep the two settings in step.
            Case 1


                ' ******************************************************
                ' MATEMATIKA za stavkata ZA PRASANJE ZA NEGATIVNA MARZA 
                ' ******************************************************
                'Stavka 5; 6; 7; 8; 9; 10; 11; 12; 13; 14; 16; 17; 18; 19; 20 ; 21 ; 22
                If Par_Pr1 = Nothing Then
                    ' As in setting 0, a missing or empty code leaves the row unchanged.
                    Exit Sub
                End If
                ' Needs at least three characters here too; a shorter code throws outside the Try.
                Select Case Par_Pr1.Substring(0, 3)
                    ' Output VAT is computed from the sale price, as in the setting 0 "663"
                    ' branch.
                    Case "663"
                        ' As above, failures are swallowed and can leave the row partly written.
                        Try
                            M_Stapka_DDV = DG.Item(15, Row).Value
                            M_cena_bez_DDV = DG.Item(5, Row).Value
                            M_kolicina = DG.Item(4, Row).Value
                            M_Rabatden = DG.Item(8, Row).Value
                            M_Marza_Pos = DG.Item(16, Row).Value

                            M_Rabatposto = 0.0
                            M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100.0) + 1)
                            M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * ((M_Stapka_DDV / 100.0) + 1)
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                            M_Iznos_So_DDV = M_Iznos_BezDDV * ((M_Stapka_DDV / 100.0) + 1)
                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100.0)
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                            ' Same markup as before: net unit price 90 at 20% gives 108, and
                            ' 127.44 with rate 18.
                            M_ProdCenaBezDDV = (M_Edin_Cena_Bez_DDV * M_Marza_Pos) / 100.0 + M_Edin_Cena_Bez_DDV
                            M_Prod_CenaSODDV = M_ProdCenaBezDDV * ((M_Stapka_DDV / 100.0) + 1)
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina

                            ' The sign of this value alone picks the tint applied below.
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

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
                            ' Columns 16 to 22 turn LightSalmon when the margin is negative and
                            ' LightGray otherwise.
                            If M_Marza_Den < 0.0 Then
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

                    ' Zero-output-VAT variant under setting 1, identical to the setting 0 "660"
                    ' branch.
                    Case "660"
                        Try
                            M_Stapka_DDV = DG.Item(15, Row).Value
                            M_cena_bez_DDV = DG.Item(5, Row).Value
                            M_kolicina = DG.Item(4, Row).Value
                            M_Rabatden = DG.Item(8, Row).Value
                            M_Marza_Pos = DG.Item(16, Row).Value

                            M_Rabatposto = 0.0
                            M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100.0) + 1)
                            M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden
                            M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * ((M_Stapka_DDV / 100.0) + 1)
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                            M_Iznos_So_DDV = M_Iznos_BezDDV * ((M_Stapka_DDV / 100.0) + 1)
                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100.0)
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                            M_ProdCenaBezDDV = (M_Edin_Cena_Bez_DDV * M_Marza_Pos) / 100.0 + M_Edin_Cena_Bez_DDV
                            M_Prod_CenaSODDV = M_ProdCenaBezDDV * ((M_Stapka_DDV / 100.0) + 1)
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' Columns 21 and 22 are written as zero while column 19 still carries
                            ' the VAT rate.
                            M_DDVEdinCena_Izlez = 0.0
                            M_DDV_Iznos_Izlez = 0.0

                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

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
                            ' Same tint rule again; the colors are reset every call, so a row that
                            ' stops being negative returns to gray.
                            If M_Marza_Den < 0.0 Then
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

#End Region

End Class
