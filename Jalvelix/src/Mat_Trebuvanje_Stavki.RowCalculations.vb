' Recalculates one row of the DG grid after one of its price, total or quantity cells has been
' set. Each method starts from the cell it is named after, derives the rest of the row from that
' cell plus the quantity (column 4), discount percent (column 7) and VAT rate (column 15), and
' writes columns 4 to 13 back. My.Settings.Firma_EdbMK picks the mode: 0 treats prices with and
' without VAT as equal with zero VAT, and 1 applies the rate. All methods work through the same M_
' variables, and each call overwrites them. Option Compare Text makes string comparisons in this
' file case-insensitive.
Option Compare Text

Partial Public Class Mat_Trebuvanje_Stavki
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Starts from the price in column 6. Under setting 1 that price includes VAT and is split back
    ''' into its net part. Under setting 0 it is used as it is.
    ''' </summary>
    Sub Matematika_DDVMK_6(ByVal Row As Integer)
        ' Only the values 0 and 1 have a branch, so any other setting leaves the row untouched.
        Select Case My.Settings.Firma_EdbMK
            Case 0  'MK

                ' Any exception while reading, computing or writing is caught and dropped. A cell
                ' that cannot be converted while reading stops the method before any write, so the
                ' row stays as it was.
                Try

                    M_cena_soDDV = DG.Item(6, Row).Value
                    M_kolicina = DG.Item(4, Row).Value
                    M_RabatPosto = DG.Item(7, Row).Value
                    M_DDVStapka = DG.Item(15, Row).Value

                    ' With no VAT under setting 0, the net price is the entered price itself.
                    M_cena_bezDDV = M_cena_soDDV
                    ' The discount amount covers the whole quantity, not one unit: price 100,
                    ' quantity 3 and 10 percent give 100 * 3 * 10 / 100 = 30.
                    M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100
                    ' Copying back keeps columns 5 and 6 equal under setting 0.
                    M_cena_soDDV = M_cena_bezDDV
                    ' The unit price is price * (1 - percent / 100): 100 - 100 * 10 / 100 = 90,
                    ' with any quantity, 0 included.
                    M_ProdCena_bezDDV = M_cena_bezDDV - M_cena_bezDDV * M_RabatPosto / 100
                    M_ProdCena_soDDV = M_ProdCena_bezDDV
                    ' Totals are the discounted unit price times the quantity. Under setting 0
                    ' both totals come out the same, and the VAT in column 13 is forced to 0.
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = 0

                    ' A value of 1 in column 19 ticks the check cell in column 14. Any other value
                    ' clears it.
                    If DG.Item(19, Row).Value = 1 Then
                        DG.Item(14, Row).Value = True
                    Else
                        DG.Item(14, Row).Value = False
                    End If
                    ' Every derived cell, and the inputs themselves, are written back in column
                    ' order 4 to 13, so the row always shows one consistent set. No rounding is
                    ' applied before writing.
                    DG.Item(4, Row).Value = M_kolicina
                    DG.Item(5, Row).Value = M_cena_bezDDV
                    DG.Item(6, Row).Value = M_cena_soDDV
                    DG.Item(7, Row).Value = M_RabatPosto
                    DG.Item(8, Row).Value = M_Rabat_den
                    DG.Item(9, Row).Value = M_ProdCena_bezDDV
                    DG.Item(10, Row).Value = M_ProdCena_soDDV
                    DG.Item(11, Row).Value = M_Iznos_bezDDV
                    DG.Item(12, Row).Value = M_Iznos_soDDV
                    DG.Item(13, Row).Value = M_DDV

                    Dim StaraMPCena As Double

                    ' Column 17 is read as a floor price and compared with the discounted unit
                    ' price without VAT.
                    StaraMPCena = DG.Item(17, Row).Value

                    'Proverka za cena ispod minimalna
                    If M_ProdCena_bezDDV < StaraMPCena Then
                        ' The colour goes on DG.CurrentRow, so it lands on Row only when Row is
                        ' the grid's current row.
                        DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
                    Else
                        ' Resetting to white clears an earlier highlight once the price is back at
                        ' or above the floor.
                        DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
                    End If

                Catch ex As Exception

                End Try
            ' Under setting 1, column 15 holds a percentage rate, and every conversion uses the
            ' factor rate / 100 + 1 (18 gives 1.18).
            Case 1  'MAK

                Try


                    M_cena_soDDV = DG.Item(6, Row).Value
                    M_kolicina = DG.Item(4, Row).Value
                    M_RabatPosto = DG.Item(7, Row).Value
                    M_DDVStapka = DG.Item(15, Row).Value

                    ' Removes VAT from the entered price: 118 / (18 / 100 + 1) = 100.
                    M_cena_bezDDV = M_cena_soDDV / (M_DDVStapka / 100 + 1)
                    M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100
                    ' Rebuilds the gross price from the net one, so column 6 is rewritten from the
                    ' value just derived from it (100 * 1.18 = 118).
                    M_cena_soDDV = M_cena_bezDDV * (M_DDVStapka / 100 + 1)
                    ' The discount is taken off the net price: 100 less 10 percent is 90.
                    M_ProdCena_bezDDV = M_cena_bezDDV - M_cena_bezDDV * M_RabatPosto / 100
                    ' VAT is added after the discount: 90 * 1.18 = 106.2.
                    M_ProdCena_soDDV = M_ProdCena_bezDDV * (M_DDVStapka / 100 + 1)
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    ' VAT is the difference of the two totals. With quantity 2, that is 212.4 -
                    ' 180 = 32.4.
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                    If DG.Item(19, Row).Value = 1 Then
                        DG.Item(14, Row).Value = True
                    Else
                        DG.Item(14, Row).Value = False
                    End If


                    DG.Item(4, Row).Value = M_kolicina
                    DG.Item(5, Row).Value = M_cena_bezDDV
                    DG.Item(6, Row).Value = M_cena_soDDV
                    DG.Item(7, Row).Value = M_RabatPosto
                    DG.Item(8, Row).Value = M_Rabat_den
                    DG.Item(9, Row).Value = M_ProdCena_bezDDV
                    DG.Item(10, Row).Value = M_ProdCena_soDDV
                    DG.Item(11, Row).Value = M_Iznos_bezDDV
                    DG.Item(12, Row).Value = M_Iznos_soDDV
                    DG.Item(13, Row).Value = M_DDV

                    Dim StaraMPCena As Double

                    StaraMPCena = DG.Item(17, Row).Value

                    'Proverka za cena ispod minimalna
                    If M_ProdCena_bezDDV < StaraMPCena Then
                        DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
                    Else
                        DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
                    End If

                Catch ex As Exception

                End Try


        End Select

    End Sub

    ''' <summary>
    ''' Starts from the net price. Under setting 0 it is read from column 6, which that mode keeps
    ''' equal to column 5, and under setting 1 from column 5. Discount and totals then follow as in
    ''' Matematika_DDVMK_6.
    ''' </summary>
    Sub Matematika_DDVMK_7(ByVal Row As Integer)
        Select Case My.Settings.Firma_EdbMK
            Case 0  'MK
                Try


                    ' Under setting 0 the net and gross prices are one value, so reading column 6
                    ' here gives the same base price as column 5.
                    M_cena_bezDDV = DG.Item(6, Row).Value
                    M_kolicina = DG.Item(4, Row).Value
                    M_RabatPosto = DG.Item(7, Row).Value
                    M_DDVStapka = DG.Item(15, Row).Value

                    ' Discount on the whole line: net price 100, quantity 2 and 10 percent give
                    ' 20.
                    M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100
                    M_cena_soDDV = M_cena_bezDDV
                    M_ProdCena_bezDDV = M_cena_bezDDV - M_cena_bezDDV * M_RabatPosto / 100
                    M_ProdCena_soDDV = M_ProdCena_bezDDV
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = 0

                    If DG.Item(19, Row).Value = 1 Then
                        DG.Item(14, Row).Value = True
                    Else
                        DG.Item(14, Row).Value = False
                    End If

                    DG.Item(4, Row).Value = M_kolicina
                    DG.Item(5, Row).Value = M_cena_bezDDV
                    DG.Item(6, Row).Value = M_cena_soDDV
                    DG.Item(7, Row).Value = M_RabatPosto
                    DG.Item(8, Row).Value = M_Rabat_den
                    DG.Item(9, Row).Value = M_ProdCena_bezDDV
                    DG.Item(10, Row).Value = M_ProdCena_soDDV
                    DG.Item(11, Row).Value = M_Iznos_bezDDV
                    DG.Item(12, Row).Value = M_Iznos_soDDV
                    DG.Item(13, Row).Value = M_DDV

                    Dim StaraMPCena As Double

                    StaraMPCena = DG.Item(17, Row).Value

                    'Proverka za cena ispod minimalna
                    If M_ProdCena_bezDDV < StaraMPCena Then
                        DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
                    Else
                        DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
                    End If

                Catch ex As Exception

                End Try
            Case 1  'MAK
                Try


                    ' Column 5, the price without VAT, is the input in this mode. The gross price
                    ' is derived from it, not read.
                    M_cena_bezDDV = DG.Item(5, Row).Value
                    M_kolicina = DG.Item(4, Row).Value
                    M_RabatPosto = DG.Item(7, Row).Value
                    M_DDVStapka = DG.Item(15, Row).Value

                    M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100
                    ' Adds VAT to the undiscounted net price: 100 at 18 percent gives 118 for
                    ' column 6.
                    M_cena_soDDV = M_cena_bezDDV * (M_DDVStapka / 100 + 1)
                    M_ProdCena_bezDDV = M_cena_bezDDV - M_cena_bezDDV * M_RabatPosto / 100
                    ' VAT goes onto the discounted price: 90 * 1.18 = 106.2 for column 10.
                    M_ProdCena_soDDV = M_ProdCena_bezDDV * (M_DDVStapka / 100 + 1)
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    ' With quantity 2: 212.4 - 180 = 32.4 VAT for the line.
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                    If DG.Item(19, Row).Value = 1 Then
                        DG.Item(14, Row).Value = True
                    Else
                        DG.Item(14, Row).Value = False
                    End If


                    DG.Item(4, Row).Value = M_kolicina
                    DG.Item(5, Row).Value = M_cena_bezDDV
                    DG.Item(6, Row).Value = M_cena_soDDV
                    DG.Item(7, Row).Value = M_RabatPosto
                    DG.Item(8, Row).Value = M_Rabat_den
                    DG.Item(9, Row).Value = M_ProdCena_bezDDV
                    DG.Item(10, Row).Value = M_ProdCena_soDDV
                    DG.Item(11, Row).Value = M_Iznos_bezDDV
                    DG.Item(12, Row).Value = M_Iznos_soDDV
                    DG.Item(13, Row).Value = M_DDV

                    Dim StaraMPCena As Double

                    StaraMPCena = DG.Item(17, Row).Value

                    'Proverka za cena ispod minimalna
                    If M_ProdCena_bezDDV < StaraMPCena Then
                        DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
                    Else
                        DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
                    End If

                Catch ex As Exception

                End Try

        End Select
    End Sub
    ''' <summary>
    ''' Starts from the discounted net price in column 9. A price typed there replaces the discount,
    ''' so the discount percent and amount are reset to zero and the list price is set to that
    ''' price.
    ''' </summary>
    Sub Matematika_DDVMK_9(ByVal Row As Integer)
        Select Case My.Settings.Firma_EdbMK
            Case 0  'MK

                Try


                    M_ProdCena_bezDDV = DG.Item(9, Row).Value
                    M_kolicina = DG.Item(4, Row).Value
                    ' Zeroing the percent here, then writing it to column 7, wipes any discount
                    ' the row had before.
                    M_RabatPosto = 0
                    M_DDVStapka = DG.Item(15, Row).Value

                    M_Rabat_den = 0
                    ' With no discount, list price and selling price are the same value.
                    M_cena_bezDDV = M_ProdCena_bezDDV
                    M_cena_soDDV = M_cena_bezDDV
                    M_ProdCena_soDDV = M_ProdCena_bezDDV
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = 0

                    If DG.Item(19, Row).Value = 1 Then
                        DG.Item(14, Row).Value = True
                    Else
                        DG.Item(14, Row).Value = False
                    End If

                    DG.Item(4, Row).Value = M_kolicina
                    DG.Item(5, Row).Value = M_cena_bezDDV
                    DG.Item(6, Row).Value = M_cena_soDDV
                    DG.Item(7, Row).Value = M_RabatPosto
                    DG.Item(8, Row).Value = M_Rabat_den
                    DG.Item(9, Row).Value = M_ProdCena_bezDDV
                    DG.Item(10, Row).Value = M_ProdCena_soDDV
                    DG.Item(11, Row).Value = M_Iznos_bezDDV
                    DG.Item(12, Row).Value = M_Iznos_soDDV
                    DG.Item(13, Row).Value = M_DDV

                    Dim StaraMPCena As Double

                    StaraMPCena = DG.Item(17, Row).Value

                    'Proverka za cena ispod minimalna
                    If M_ProdCena_bezDDV < StaraMPCena Then
                        DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
                    Else
                        DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
                    End If

                Catch ex As Exception

                End Try
            Case 1  'MAK

                Try


                    ' Setting 1 reads the same net price and derives the gross values from it.
                    M_ProdCena_bezDDV = DG.Item(9, Row).Value
                    M_kolicina = DG.Item(4, Row).Value
                    M_RabatPosto = 0
                    M_DDVStapka = DG.Item(15, Row).Value

                    M_Rabat_den = 0
                    M_cena_bezDDV = M_ProdCena_bezDDV
                    ' List and selling prices are equal here, so both gross prices get the same
                    ' factor: 90 * 1.18 = 106.2.
                    M_cena_soDDV = M_cena_bezDDV * (M_DDVStapka / 100 + 1)
                    M_ProdCena_soDDV = M_ProdCena_bezDDV * (M_DDVStapka / 100 + 1)
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    ' With quantity 2: 212.4 - 180 = 32.4.
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                    If DG.Item(19, Row).Value = 1 Then
                        DG.Item(14, Row).Value = True
                    Else
                        DG.Item(14, Row).Value = False
                    End If


                    DG.Item(4, Row).Value = M_kolicina
                    DG.Item(5, Row).Value = M_cena_bezDDV
                    DG.Item(6, Row).Value = M_cena_soDDV
                    DG.Item(7, Row).Value = M_RabatPosto
                    DG.Item(8, Row).Value = M_Rabat_den
                    DG.Item(9, Row).Value = M_ProdCena_bezDDV
                    DG.Item(10, Row).Value = M_ProdCena_soDDV
                    DG.Item(11, Row).Value = M_Iznos_bezDDV
                    DG.Item(12, Row).Value = M_Iznos_soDDV
                    DG.Item(13, Row).Value = M_DDV

                    Dim StaraMPCena As Double

                    StaraMPCena = DG.Item(17, Row).Value

                    'Proverka za cena ispod minimalna
                    If M_ProdCena_bezDDV < StaraMPCena Then
                        DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
                    Else
                        DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
                    End If

                Catch ex As Exception

                End Try

        End Select
    End Sub
    ''' <summary>
    ''' Starts from the discounted gross price in column 10. As in Matematika_DDVMK_9, the discount
    ''' is cleared and every other price is derived from the entered one.
    ''' </summary>
    Sub Matematika_DDVMK_10(ByVal Row As Integer)
        Select Case My.Settings.Firma_EdbMK
            Case 0
                'MK

                Try


                    M_ProdCena_soDDV = DG.Item(10, Row).Value
                    M_kolicina = DG.Item(4, Row).Value
                    M_RabatPosto = 0
                    M_DDVStapka = DG.Item(15, Row).Value

                    M_Rabat_den = 0
                    ' Under setting 0 the gross price is also the net price, so all four price
                    ' cells end up with the entered value.
                    M_ProdCena_bezDDV = M_ProdCena_soDDV
                    M_cena_bezDDV = M_ProdCena_bezDDV
                    M_cena_soDDV = M_cena_bezDDV
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = 0

                    If DG.Item(19, Row).Value = 1 Then
                        DG.Item(14, Row).Value = True
                    Else
                        DG.Item(14, Row).Value = False
                    End If

                    DG.Item(4, Row).Value = M_kolicina
                    DG.Item(5, Row).Value = M_cena_bezDDV
                    DG.Item(6, Row).Value = M_cena_soDDV
                    DG.Item(7, Row).Value = M_RabatPosto
                    DG.Item(8, Row).Value = M_Rabat_den
                    DG.Item(9, Row).Value = M_ProdCena_bezDDV
                    DG.Item(10, Row).Value = M_ProdCena_soDDV
                    DG.Item(11, Row).Value = M_Iznos_bezDDV
                    DG.Item(12, Row).Value = M_Iznos_soDDV
                    DG.Item(13, Row).Value = M_DDV

                    Dim StaraMPCena As Double

                    StaraMPCena = DG.Item(17, Row).Value

                    'Proverka za cena ispod minimalna
                    If M_ProdCena_bezDDV < StaraMPCena Then
                        DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
                    Else
                        DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
                    End If

                Catch ex As Exception

                End Try
            Case 1
                'MAK

                Try


                    M_ProdCena_soDDV = DG.Item(10, Row).Value
                    M_kolicina = DG.Item(4, Row).Value
                    M_RabatPosto = 0
                    M_DDVStapka = DG.Item(15, Row).Value

                    M_Rabat_den = 0
                    ' Removes VAT from the entered selling price: 106.2 / 1.18 = 90.
                    M_ProdCena_bezDDV = M_ProdCena_soDDV / (M_DDVStapka / 100 + 1)
                    M_cena_bezDDV = M_ProdCena_bezDDV
                    ' Recomputing the gross list price from the net one gives back the entered
                    ' value, here 90 * 1.18 = 106.2.
                    M_cena_soDDV = M_cena_bezDDV * (M_DDVStapka / 100 + 1)
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    ' The gross total uses the entered price directly: 106.2 * 2 = 212.4. The net
                    ' total is 180 and VAT is 32.4.
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                    If DG.Item(19, Row).Value = 1 Then
                        DG.Item(14, Row).Value = True
                    Else
                        DG.Item(14, Row).Value = False
                    End If


                    DG.Item(4, Row).Value = M_kolicina
                    DG.Item(5, Row).Value = M_cena_bezDDV
                    DG.Item(6, Row).Value = M_cena_soDDV
                    DG.Item(7, Row).Value = M_RabatPosto
                    DG.Item(8, Row).Value = M_Rabat_den
                    DG.Item(9, Row).Value = M_ProdCena_bezDDV
                    DG.Item(10, Row).Value = M_ProdCena_soDDV
                    DG.Item(11, Row).Value = M_Iznos_bezDDV
                    DG.Item(12, Row).Value = M_Iznos_soDDV
                    DG.Item(13, Row).Value = M_DDV

                    Dim StaraMPCena As Double

                    StaraMPCena = DG.Item(17, Row).Value

                    'Proverka za cena ispod minimalna
                    If M_ProdCena_bezDDV < StaraMPCena Then
                        DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
                    Else
                        DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
                    End If

                Catch ex As Exception

                End Try


        End Select
    End Sub

    ''' <summary>
    ''' Starts from the line total without VAT in column 11 and works back to unit prices by
    ''' dividing by the quantity. The discount is cleared, so list and selling prices are equal.
    ''' </summary>
    Sub Matematika_DDVMK_11(ByVal Row As Integer)
        Select Case My.Settings.Firma_EdbMK
            ' Setting 0 has an empty branch, so under it this method changes nothing in the row.
            Case 0
            Case 1
                Try
                    M_Iznos_bezDDV = DG.Item(11, Row).Value
                    M_kolicina = DG.Item(4, Row).Value
                    ' The discount is reset because the whole net total is taken as the
                    ' undiscounted value.
                    M_RabatPosto = 0
                    M_DDVStapka = DG.Item(15, Row).Value


                    M_Rabat_den = 0
                    ' The unit price comes from the total: 180 / 2 = 90. A quantity of 0 in column
                    ' 4 gives no usable unit price.
                    M_cena_bezDDV = M_Iznos_bezDDV / M_kolicina
                    ' 90 * 1.18 = 106.2 becomes both the gross list price and the gross selling
                    ' price.
                    M_cena_soDDV = M_cena_bezDDV * (M_DDVStapka / 100 + 1)
                    M_ProdCena_bezDDV = M_cena_bezDDV
                    M_ProdCena_soDDV = M_cena_soDDV
                    ' The gross total is rebuilt from the unit price, 106.2 * 2 = 212.4, and VAT
                    ' is 212.4 - 180 = 32.4. The entered net total is written back as it came in.
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV

                    If DG.Item(19, Row).Value = 1 Then
                        DG.Item(14, Row).Value = True
                    Else
                        DG.Item(14, Row).Value = False
                    End If
                    DG.Item(4, Row).Value = M_kolicina
                    DG.Item(5, Row).Value = M_cena_bezDDV
                    DG.Item(6, Row).Value = M_cena_soDDV
                    DG.Item(7, Row).Value = M_RabatPosto
                    DG.Item(8, Row).Value = M_Rabat_den
                    DG.Item(9, Row).Value = M_ProdCena_bezDDV
                    DG.Item(10, Row).Value = M_ProdCena_soDDV
                    DG.Item(11, Row).Value = M_Iznos_bezDDV
                    DG.Item(12, Row).Value = M_Iznos_soDDV
                    DG.Item(13, Row).Value = M_DDV

                    Dim StaraMPCena As Double

                    StaraMPCena = DG.Item(17, Row).Value

                    'Proverka za cena ispod minimalna
                    If M_ProdCena_bezDDV < StaraMPCena Then
                        DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
                    Else
                        DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
                    End If

                Catch ex As Exception

                End Try


        End Select
    End Sub

    ''' <summary>
    ''' Starts from the line total with VAT in column 12 and works back to net unit prices. The
    ''' discount is cleared, and the entered total is kept as typed.
    ''' </summary>
    Sub Matematika_DDVMK_12(ByVal Row As Integer)
        Select Case My.Settings.Firma_EdbMK
            ' Setting 0 has an empty branch, so under it this method changes nothing in the row.
            Case 0
            Case 1
                Try

                    M_Iznos_soDDV = DG.Item(12, Row).Value
                    M_kolicina = DG.Item(4, Row).Value
                    M_RabatPosto = 0
                    M_DDVStapka = DG.Item(15, Row).Value


                    M_Rabat_den = 0
                    ' The gross unit price comes from the total: 212.4 / 2 = 106.2. It depends on
                    ' a nonzero quantity in column 4.
                    M_cena_soDDV = M_Iznos_soDDV / M_kolicina
                    ' Removes VAT: 106.2 / 1.18 = 90, used for both net prices.
                    M_cena_bezDDV = M_cena_soDDV / (M_DDVStapka / 100 + 1)
                    M_ProdCena_bezDDV = M_cena_bezDDV
                    M_ProdCena_soDDV = M_cena_soDDV
                    ' The net total is rebuilt as 90 * 2 = 180. VAT is the entered gross total
                    ' minus it: 212.4 - 180 = 32.4.
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV

                    If DG.Item(19, Row).Value = 1 Then
                        DG.Item(14, Row).Value = True
                    Else
                        DG.Item(14, Row).Value = False
                    End If

                    DG.Item(4, Row).Value = M_kolicina
                    DG.Item(5, Row).Value = M_cena_bezDDV
                    DG.Item(6, Row).Value = M_cena_soDDV
                    DG.Item(7, Row).Value = M_RabatPosto
                    DG.Item(8, Row).Value = M_Rabat_den
                    DG.Item(9, Row).Value = M_ProdCena_bezDDV
                    DG.Item(10, Row).Value = M_ProdCena_soDDV
                    DG.Item(11, Row).Value = M_Iznos_bezDDV
                    DG.Item(12, Row).Value = M_Iznos_soDDV
                    DG.Item(13, Row).Value = M_DDV

                    Dim StaraMPCena As Double

                    ' The floor check compares the net unit price from the entered total, here 90,
                    ' with column 17.
                    StaraMPCena = DG.Item(17, Row).Value

                    'Proverka za cena ispod minimalna
                    If M_ProdCena_bezDDV < StaraMPCena Then
                        DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
                    Else
                        DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
                    End If

                Catch ex As Exception

                End Try


        End Select
    End Sub

End Class
