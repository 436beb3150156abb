' Recalculates one row of the grid DG, each Matematika_DDVMK_ method taking a different cell as
' the given value and deriving the rest from it. The starting cells are list price and discount,
' net sale price, gross sale price, net line amount and gross line amount. The M_ fields are
' shared scratch state, so each method reloads what it needs from the row before using them. Every
' method then writes the price, discount, amount and VAT columns back, fills the columns 25 and 26
' figures from txt_kurs, sets column 14 from column 19 and colours the grid's current row against
' column 17.
Option Compare Text

Partial Public Class MatEX_Prodazba_Ispratnica_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts from list price (column 5), quantity (column 4) and discount percent (column 7), and
    ''' works forward to sale prices and line amounts.
    ''' </summary>
    Public Sub Matematika_DDVMK_7(ByVal Row As Integer)
        ' Any exception, such as a cell value that cannot convert, ends the method silently, and
        ' cells already written keep their new values.
        Try
            M_cena_bezDDV = DG.Item(5, Row).Value
            M_kolicina = DG.Item(4, Row).Value
            M_RabatPosto = DG.Item(7, Row).Value
            ' Setting 3 forces a zero rate so net and gross come out equal; any other setting
            ' takes the row's own rate from column 15.
            If My.Settings.Prg_Odluka_NabCeni = 3 Then
                M_DDVStapka = 0
            Else
                M_DDVStapka = DG.Item(15, Row).Value
            End If
            ' The discount amount covers the whole line. Price 100, quantity 2 and 10 percent give
            ' 20, and the percent taken off below gives a sale price of 90 per unit.
            M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100
            ' With chk_clen32 checked, gross equals net and no VAT is added, though the rate is
            ' still loaded.
            If chk_clen32.Checked Then
                M_cena_soDDV = M_cena_bezDDV
            Else
                M_cena_soDDV = M_cena_bezDDV * (M_DDVStapka / 100 + 1)
            End If
            M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
            If chk_clen32.Checked Then
                M_ProdCena_soDDV = M_ProdCena_bezDDV
            Else
                ' A net sale price of 90 at rate 18 gives a gross sale price of 106.2.
                M_ProdCena_soDDV = M_ProdCena_bezDDV * (M_DDVStapka / 100 + 1)
            End If
            M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
            M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
            ' VAT is the difference of the two line totals: quantity 2 gives 180 and 212.4, so VAT
            ' is 32.4, and 0 when chk_clen32 is checked.
            M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
            ' A column 19 value of 1 ticks column 14; any other value clears it.
            If DG.Item(19, Row).Value = 1 Then
                DG.Item(14, Row).Value = True
            Else
                DG.Item(14, Row).Value = False
            End If

            ' These cells get the raw computed values; only columns 25 and 26 pass through NUmDec2
            ' here.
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
            ' Column 25 is the gross sale price divided by txt_kurs. Column 26 multiplies that
            ' quotient by quantity: with txt_kurs 60, 106.2 gives 1.77 and, for quantity 2, 3.54.
            DG.Item(25, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_ProdCena_soDDV / txt_kurs.Value, 4)
            DG.Item(26, Row).Value = Funkcionet_Perbashketa.NUmDec2((M_ProdCena_soDDV / txt_kurs.Value) * M_kolicina, 4)
            Dim m_gc As Double = DG.Item(17, Row).Value
            ' A net sale price below column 17 paints the row salmon, otherwise white. The colour
            ' goes on DG.CurrentRow, not the row at Row, so the two match only when Row is the
            ' current row.
            If M_ProdCena_bezDDV < m_gc Then
                DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
            Else
                DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Takes the net sale price (column 9) as given and works back to the discount against the list
    ''' price (column 5), holding the price at or above the column 34 floor.
    ''' </summary>
    Public Sub Matematika_DDVMK_9(ByVal Row As Integer)
        Try
            M_ProdCena_bezDDV = DG.Item(9, Row).Value
            M_kolicina = DG.Item(4, Row).Value
            M_cena_bezDDV = DG.Item(5, Row).Value
            M_Gar_Cena = DG.Item(34, Row).Value
            If My.Settings.Prg_Odluka_NabCeni = 3 Then
                M_DDVStapka = 0
            Else
                M_DDVStapka = DG.Item(15, Row).Value
            End If
            ' A floor of 0 turns the check off. The floor is compared in net terms, as floor
            ' divided by 1 plus rate and passed through NUmDec2: floor 118 at rate 18 gives 100,
            ' so an entered 95 is raised to 100.
            If M_Gar_Cena <> 0 Then
                If M_ProdCena_bezDDV < Funkcionet_Perbashketa.NUmDec2((M_Gar_Cena / (M_DDVStapka / 100 + 1)), 4) Then
                    M_ProdCena_bezDDV = Funkcionet_Perbashketa.NUmDec2((M_Gar_Cena / (M_DDVStapka / 100 + 1)), 4)
                    ' The discount amount is for the whole line, as in Matematika_DDVMK_7. A list
                    ' price of 120 with a floor of 100 gives 20 a unit, which is 16.6667 percent.
                    M_Rabat_den = (M_cena_bezDDV - Funkcionet_Perbashketa.NUmDec2((M_Gar_Cena / (M_DDVStapka / 100 + 1)), 4)) * M_kolicina
                    ' The percent divides by the list price, so column 5 must be nonzero for a
                    ' usable percent. Column 7 is not read here; the percent is always recomputed.
                    M_RabatPosto = ((M_cena_bezDDV - Funkcionet_Perbashketa.NUmDec2((M_Gar_Cena / (M_DDVStapka / 100 + 1)), 4)) / M_cena_bezDDV) * 100
                    If chk_clen32.Checked Then
                        M_ProdCena_soDDV = M_ProdCena_bezDDV
                    Else
                        M_ProdCena_soDDV = M_ProdCena_bezDDV * (M_DDVStapka / 100 + 1)
                    End If
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                    If DG.Item(19, Row).Value = 1 Then
                        DG.Item(14, Row).Value = True
                    Else
                        DG.Item(14, Row).Value = False
                    End If
                Else
                    ' Above the floor the entered price stands. List 120 and net 108 give 12 a
                    ' unit, which is 10 percent, and a discount amount of 24 for quantity 2.
                    M_Rabat_den = (M_cena_bezDDV - M_ProdCena_bezDDV) * M_kolicina
                    M_RabatPosto = ((M_cena_bezDDV - M_ProdCena_bezDDV) / M_cena_bezDDV) * 100
                    If chk_clen32.Checked Then
                        M_ProdCena_soDDV = M_ProdCena_bezDDV
                    Else
                        M_ProdCena_soDDV = M_ProdCena_bezDDV * (M_DDVStapka / 100 + 1)
                    End If
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                    If DG.Item(19, Row).Value = 1 Then
                        DG.Item(14, Row).Value = True
                    Else
                        DG.Item(14, Row).Value = False
                    End If
                End If
            Else
                ' With no floor the derivation is the same as the branch above the floor.
                M_Rabat_den = (M_cena_bezDDV - M_ProdCena_bezDDV) * M_kolicina
                M_RabatPosto = ((M_cena_bezDDV - M_ProdCena_bezDDV) / M_cena_bezDDV) * 100

                If chk_clen32.Checked Then
                    M_ProdCena_soDDV = M_ProdCena_bezDDV
                Else
                    M_ProdCena_soDDV = M_ProdCena_bezDDV * (M_DDVStapka / 100 + 1)
                End If

                M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina

                M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina

                M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                If DG.Item(19, Row).Value = 1 Then
                    DG.Item(14, Row).Value = True
                Else
                    DG.Item(14, Row).Value = False
                End If
            End If
            ' The list gross price is computed once after the branches, since all three leave
            ' M_cena_bezDDV as read from column 5.
            If chk_clen32.Checked Then
                M_cena_soDDV = M_cena_bezDDV
            Else
                M_cena_soDDV = M_cena_bezDDV * (M_DDVStapka / 100 + 1)
            End If
            ' Every written cell except column 13 passes through NUmDec2 with 4, so a later
            ' recalculation reads the rounded values back.
            DG.Item(4, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_kolicina, 4)
            DG.Item(5, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_cena_bezDDV, 4)
            DG.Item(6, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_cena_soDDV, 4)
            DG.Item(7, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_RabatPosto, 4)
            DG.Item(8, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_Rabat_den, 4)
            DG.Item(9, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_ProdCena_bezDDV, 4)
            DG.Item(10, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_ProdCena_soDDV, 4)
            DG.Item(11, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_Iznos_bezDDV, 4)
            DG.Item(12, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_Iznos_soDDV, 4)
            DG.Item(13, Row).Value = M_DDV
            DG.Item(25, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_ProdCena_soDDV / txt_kurs.Value, 4)
            DG.Item(26, Row).Value = Funkcionet_Perbashketa.NUmDec2((M_ProdCena_soDDV / txt_kurs.Value) * M_kolicina, 4)
            Dim m_gc As Double = DG.Item(17, Row).Value
            If M_ProdCena_bezDDV < m_gc Then
                DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
            Else
                DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Takes the gross sale price (column 10) as given and divides out the rate to get the net
    ''' price. The column 34 floor is compared directly in gross terms.
    ''' </summary>
    Public Sub Matematika_DDVMK_10(ByVal Row As Integer)
        Try
            M_ProdCena_soDDV = DG.Item(10, Row).Value
            M_kolicina = DG.Item(4, Row).Value
            M_Gar_Cena = DG.Item(34, Row).Value
            ' With chk_clen32 checked the entered price holds no VAT to take out.
            If My.Settings.Prg_Odluka_NabCeni = 3 Or chk_clen32.Checked Then
                M_DDVStapka = 0
            Else
                M_DDVStapka = DG.Item(15, Row).Value
            End If
            If M_Gar_Cena <> 0 Then
                ' A gross price below the floor is replaced by it: floor 118 and an entered 110 at
                ' rate 18 give gross 118 and net 100.
                If M_ProdCena_soDDV < M_Gar_Cena Then
                    M_ProdCena_soDDV = M_Gar_Cena
                    M_cena_bezDDV = DG.Item(5, Row).Value

                    ' Dividing by 1 plus rate, 118 over 1.18 gives 100; with the rate zeroed, net
                    ' equals gross.
                    M_ProdCena_bezDDV = M_ProdCena_soDDV / (M_DDVStapka / 100 + 1)

                    M_Rabat_den = (M_cena_bezDDV - M_ProdCena_bezDDV) * M_kolicina
                    M_RabatPosto = ((M_cena_bezDDV - M_ProdCena_bezDDV) / M_cena_bezDDV) * 100
                    If chk_clen32.Checked Then
                        M_cena_soDDV = M_cena_bezDDV
                    Else
                        ' The rate is already 0 under chk_clen32, so both branches give the list
                        ' price itself.
                        M_cena_soDDV = M_cena_bezDDV * (M_DDVStapka / 100 + 1)
                    End If
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                    If DG.Item(19, Row).Value = 1 Then
                        DG.Item(14, Row).Value = True
                    Else
                        DG.Item(14, Row).Value = False
                    End If
                Else
                    ' At or above the floor the entered gross price is kept and only the net side
                    ' is derived.
                    M_cena_bezDDV = DG.Item(5, Row).Value
                    M_ProdCena_bezDDV = M_ProdCena_soDDV / (M_DDVStapka / 100 + 1)
                    M_Rabat_den = (M_cena_bezDDV - M_ProdCena_bezDDV) * M_kolicina
                    M_RabatPosto = ((M_cena_bezDDV - M_ProdCena_bezDDV) / M_cena_bezDDV) * 100
                    If chk_clen32.Checked Then
                        M_cena_soDDV = M_cena_bezDDV
                    Else
                        M_cena_soDDV = M_cena_bezDDV * (M_DDVStapka / 100 + 1)
                    End If

                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina

                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina

                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                    If DG.Item(19, Row).Value = 1 Then
                        DG.Item(14, Row).Value = True
                    Else
                        DG.Item(14, Row).Value = False
                    End If
                End If
            Else
                ' With no floor set, the entered gross price is used as is.
                M_cena_bezDDV = DG.Item(5, Row).Value
                M_ProdCena_bezDDV = M_ProdCena_soDDV / (M_DDVStapka / 100 + 1)
                M_Rabat_den = (M_cena_bezDDV - M_ProdCena_bezDDV) * M_kolicina
                M_RabatPosto = ((M_cena_bezDDV - M_ProdCena_bezDDV) / M_cena_bezDDV) * 100
                If chk_clen32.Checked Then
                    M_cena_soDDV = M_cena_bezDDV
                Else
                    M_cena_soDDV = M_cena_bezDDV * (M_DDVStapka / 100 + 1)
                End If

                M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina

                M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina

                M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                If DG.Item(19, Row).Value = 1 Then
                    DG.Item(14, Row).Value = True
                Else
                    DG.Item(14, Row).Value = False
                End If
            End If
            ' Rounding matches Matematika_DDVMK_9: all cells but column 13 go through NUmDec2 with
            ' 4.
            DG.Item(4, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_kolicina, 4)
            DG.Item(5, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_cena_bezDDV, 4)
            DG.Item(6, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_cena_soDDV, 4)
            DG.Item(7, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_RabatPosto, 4)
            DG.Item(8, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_Rabat_den, 4)
            DG.Item(9, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_ProdCena_bezDDV, 4)
            DG.Item(10, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_ProdCena_soDDV, 4)
            DG.Item(11, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_Iznos_bezDDV, 4)
            DG.Item(12, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_Iznos_soDDV, 4)
            DG.Item(13, Row).Value = M_DDV

            DG.Item(25, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_ProdCena_soDDV / txt_kurs.Value, 4)
            DG.Item(26, Row).Value = Funkcionet_Perbashketa.NUmDec2((M_ProdCena_soDDV / txt_kurs.Value) * M_kolicina, 4)
            ' Same highlight rule as the other methods, again on DG.CurrentRow.
            Dim m_gc As Double = DG.Item(17, Row).Value
            If M_ProdCena_bezDDV < m_gc Then
                DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
            Else
                DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Takes the net line amount (column 11) as given and derives a unit price from it, dropping
    ''' any discount.
    ''' </summary>
    Public Sub Matematika_DDVMK_11(ByVal Row As Integer)
        Try
            M_Iznos_bezDDV = DG.Item(11, Row).Value
            M_kolicina = DG.Item(4, Row).Value
            ' The discount is reset, and the amount alone cannot separate a list price from a
            ' discount, so list and sale prices end up equal.
            M_RabatPosto = 0
            If My.Settings.Prg_Odluka_NabCeni = 3 Then
                M_DDVStapka = 0
            Else
                M_DDVStapka = DG.Item(15, Row).Value
            End If
            M_Rabat_den = 0
            ' A net amount of 180 over quantity 2 gives 90, which at rate 18 makes 106.2 gross,
            ' 212.4 as the gross amount and 32.4 VAT. A quantity of 0 yields no usable unit price.
            M_cena_bezDDV = M_Iznos_bezDDV / M_kolicina
            If chk_clen32.Checked Then
                M_cena_soDDV = M_cena_bezDDV
            Else
                M_cena_soDDV = M_cena_bezDDV * (M_DDVStapka / 100 + 1)
            End If
            ' Sale prices copy the list prices because the discount is zero.
            M_ProdCena_bezDDV = M_cena_bezDDV
            M_ProdCena_soDDV = M_cena_soDDV
            M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
            M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
            If DG.Item(19, Row).Value = 1 Then
                DG.Item(14, Row).Value = True
            Else
                DG.Item(14, Row).Value = False
            End If
            ' Values are written unrounded, and column 11 goes back exactly as it was read.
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
            DG.Item(25, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_ProdCena_soDDV / txt_kurs.Value, 4)
            DG.Item(26, Row).Value = Funkcionet_Perbashketa.NUmDec2((M_ProdCena_soDDV / txt_kurs.Value) * M_kolicina, 4)
            ' Same highlight rule, comparing the derived unit price with column 17.
            Dim m_gc As Double = DG.Item(17, Row).Value
            If M_ProdCena_bezDDV < m_gc Then
                DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
            Else
                DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Takes the gross line amount (column 12) as given, splits out a unit price and removes VAT.
    ''' The discount is zeroed as in Matematika_DDVMK_11.
    ''' </summary>
    Public Sub Matematika_DDVMK_12(ByVal Row As Integer)
        Try
            M_Iznos_soDDV = DG.Item(12, Row).Value
            M_kolicina = DG.Item(4, Row).Value
            M_RabatPosto = 0
            If My.Settings.Prg_Odluka_NabCeni = 3 Then
                M_DDVStapka = 0
            Else
                M_DDVStapka = DG.Item(15, Row).Value
            End If
            M_Rabat_den = 0
            ' A gross amount of 212.4 over quantity 2 gives 106.2, and dividing by 1.18 gives 90
            ' net.
            M_cena_soDDV = M_Iznos_soDDV / M_kolicina
            ' Unlike Matematika_DDVMK_10, the rate is not zeroed for chk_clen32; this branch alone
            ' keeps net equal to gross.
            If chk_clen32.Checked Then
                M_cena_bezDDV = M_cena_soDDV
            Else
                M_cena_bezDDV = M_cena_soDDV / (M_DDVStapka / 100 + 1)
            End If
            M_ProdCena_bezDDV = M_cena_bezDDV
            M_ProdCena_soDDV = M_cena_soDDV
            M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
            ' Continuing the example, the net amount is 180 and the VAT is 32.4; under chk_clen32
            ' the VAT is 0.
            M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
            If DG.Item(19, Row).Value = 1 Then
                DG.Item(14, Row).Value = True
            Else
                DG.Item(14, Row).Value = False
            End If

            ' Values are written unrounded, as in Matematika_DDVMK_11.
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
            DG.Item(25, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_ProdCena_soDDV / txt_kurs.Value, 4)
            DG.Item(26, Row).Value = Funkcionet_Perbashketa.NUmDec2((M_ProdCena_soDDV / txt_kurs.Value) * M_kolicina, 4)
            ' Same highlight rule as the other methods, applied to DG.CurrentRow.
            Dim m_gc As Double = DG.Item(17, Row).Value
            If M_ProdCena_bezDDV < m_gc Then
                DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
            Else
                DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
            End If

        Catch ex As Exception
        End Try
    End Sub
End Class
