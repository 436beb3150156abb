' Recalculates one invoice line of grid DG after one of its price cells is edited, starting from
' whichever value was changed. Matematika_DDVMK_6 starts from the gross list price in cell 6, _7
' from the net list price in cell 5, _9 from the net sale price in cell 9, and _10 from the gross
' sale price in cell 10. Each derives the other prices, the discount, the line totals and the tax
' through the form's shared M_ fields, which still hold the last row's values afterwards. The tax
' rate comes from cell 15 unless chkbox_clen32 is checked, which forces it to 0, and a nonzero
' cell 36 sets a minimum gross price that the working price is raised to. Results go back to cells
' 4 to 13, cell 19 decides cell 14, and when cell 14 is false a net sale price below cell 17
' paints the grid's current row salmon.
Option Compare Text
Imports Infragistics.Win.UltraWinMaskedEdit
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinTabControl
Imports Telerik.ReportViewer.WinForms
Imports DunaComputers.Fiscal.Razvigorec

Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works backward from the gross list price: net equals gross / (1 + rate/100), the discount is
    ''' a percentage of net list times quantity, and the sale price is net list less the discount
    ''' per piece. Example with gross 118, rate 18, quantity 2 and 10%: net 100, discount 20, net
    ''' sale 90, gross sale 106.2, totals 180 and 212.4, tax 32.4.
    ''' </summary>
    Public Sub Matematika_DDVMK_6(ByVal Row As Integer)
        Try
            M_cena_soDDV = DG.Rows(Row).Cells(6).Value
            M_kolicina = DG.Rows(Row).Cells(4).Value
            M_RabatPosto = DG.Rows(Row).Cells(7).Value
            ' Cell 36 holds a floor for the gross price, and a value of 0 skips the floor below.
            M_Gar_cen = Funkcionet_Perbashketa.NotNull(Of Object)(DG.Rows(Row).Cells(36).Value, 0)

            ' A checked chkbox_clen32 zeroes the rate for this pass only, so net and gross prices
            ' come out equal; cell 15 is not changed.
            If chkbox_clen32.Checked = True Then
                M_DDVStapka = 0
            Else
                M_DDVStapka = DG.Rows(Row).Cells(15).Value
            End If

            If M_Gar_cen <> 0 Then
                ' Only the gross list price is raised to the floor here, so a discount can still
                ' put the gross sale price under cell 36. With floor 130 and an entered gross of
                ' 118, the list price becomes 130 before the discount is taken.
                If M_cena_soDDV < M_Gar_cen Then
                    M_cena_soDDV = M_Gar_cen
                    M_cena_bezDDV = M_cena_soDDV / ((M_DDVStapka / 100) + 1)

                    M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100
                    M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)

                    ' M_Rabat_den is the discount for the whole line, so it is divided back by
                    ' quantity, and a zero quantity divides by zero here.
                    M_ProdCena_bezDDV = M_cena_bezDDV - M_Rabat_den / M_kolicina
                    M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)

                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina

                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                Else
                    M_cena_bezDDV = M_cena_soDDV / ((M_DDVStapka / 100) + 1)

                    M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100
                    M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)

                    M_ProdCena_bezDDV = M_cena_bezDDV - M_Rabat_den / M_kolicina
                    M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)

                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina

                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                End If
            Else
                ' Without a floor, the gross list price is used as entered.
                M_cena_bezDDV = M_cena_soDDV / ((M_DDVStapka / 100) + 1)

                M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100
                M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)

                M_ProdCena_bezDDV = M_cena_bezDDV - M_Rabat_den / M_kolicina
                M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)

                M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina

                M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
            End If

            ' The derivation runs again from the gross list price the branches left, and only this
            ' pass's values reach the grid.
            M_cena_bezDDV = M_cena_soDDV / ((M_DDVStapka / 100) + 1)

            M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100
            M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)

            M_ProdCena_bezDDV = M_cena_bezDDV - M_Rabat_den / M_kolicina
            M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)

            M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
            M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina

            M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV

            ' Both a numeric 1 and a Boolean True in cell 19 set cell 14; anything else, including
            ' 0 or False, clears it.
            If DG.Rows(Row).Cells(19).Value = 1 OrElse DG.Rows(Row).Cells(19).Value = True Then
                DG.Rows(Row).Cells(14).Value = True
            Else
                DG.Rows(Row).Cells(14).Value = False
            End If

            ' Values are written here without NUmDec2, unlike in Matematika_DDVMK_9 and _10.
            DG.Rows(Row).Cells(4).Value = M_kolicina
            DG.Rows(Row).Cells(5).Value = M_cena_bezDDV
            DG.Rows(Row).Cells(6).Value = M_cena_soDDV

            DG.Rows(Row).Cells(7).Value = M_RabatPosto
            DG.Rows(Row).Cells(8).Value = M_Rabat_den

            DG.Rows(Row).Cells(9).Value = M_ProdCena_bezDDV
            DG.Rows(Row).Cells(10).Value = M_ProdCena_soDDV

            DG.Rows(Row).Cells(11).Value = M_Iznos_bezDDV
            DG.Rows(Row).Cells(12).Value = M_Iznos_soDDV

            DG.Rows(Row).Cells(13).Value = M_DDV

            ' Only lines whose cell 14 is false are checked against cell 17, and for the others
            ' the colour is left as it was. The colour is applied to DG.CurrentRow, not to row
            ' Row.
            If DG.Rows(Row).Cells(14).Value = False Then
                Dim CenaOsnovna As Double = CType(DG.Rows(Row).Cells(17).Value, Double)

                If M_ProdCena_bezDDV < CenaOsnovna Then
                    DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
                Else
                    DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
                End If
            End If
        Catch ex As Exception
            ' Any failure, such as a cell value that cannot convert or a division by zero, stops
            ' the pass with a message box, and cells already written keep their new values.
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Works forward from the net list price in cell 5 and the discount percentage in cell 7. When
    ''' a floor is set and the discounted gross sale price falls below it, the percentage is lowered
    ''' so that the sale price meets the floor, and a final pass then rebuilds every value from that
    ''' percentage.
    ''' </summary>
    Public Sub Matematika_DDVMK_7(ByVal Row As Integer)
        Try
            M_cena_bezDDV = DG.Rows(Row).Cells(5).Value
            M_kolicina = DG.Rows(Row).Cells(4).Value
            M_RabatPosto = DG.Rows(Row).Cells(7).Value
            If chkbox_clen32.Checked = True Then
                M_DDVStapka = 0
            Else
                M_DDVStapka = DG.Rows(Row).Cells(15).Value
            End If
            ' Cell 36 is read after the rate here, but it is used the same way: 0 means no floor.
            M_Gar_cen = Funkcionet_Perbashketa.NotNull(Of Object)(DG.Rows(Row).Cells(36).Value, 0)
            If M_Gar_cen <> 0 Then
                M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100
                M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)

                M_ProdCena_bezDDV = M_cena_bezDDV - M_Rabat_den / M_kolicina
                M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)

                ' Example: net 100, rate 18, 20% and floor 100 give a gross sale of 94.4, which is
                ' under the floor. The net sale becomes 100/1.18, and the percentage becomes 100
                ' minus that net floor as passed through NUmDec2 with 4, a little over 15. If the
                ' gross list price itself is under the floor, the percentage turns negative and
                ' the sale price ends above list.
                If M_ProdCena_soDDV < M_Gar_cen Then
                    M_ProdCena_soDDV = M_Gar_cen
                    M_ProdCena_bezDDV = M_ProdCena_soDDV / ((M_DDVStapka / 100) + 1)
                    M_RabatPosto = (M_cena_bezDDV - (Funkcionet_Perbashketa.NUmDec2(M_Gar_cen / ((M_DDVStapka / 100) + 1), 4))) / M_cena_bezDDV * 100
                    ' The final pass below replaces this per-piece discount with the line total.
                    M_Rabat_den = M_cena_bezDDV - M_ProdCena_bezDDV

                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina

                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                Else
                    M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100
                    M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)

                    M_ProdCena_bezDDV = M_cena_bezDDV - M_Rabat_den / M_kolicina
                    M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)

                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina

                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                End If
            Else
                M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100
                M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)

                M_ProdCena_bezDDV = M_cena_bezDDV - M_Rabat_den / M_kolicina
                M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)

                M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina

                M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
            End If

            ' The final pass uses M_RabatPosto, which the floor branch may have lowered, so the
            ' written sale price is the one implied by that percentage.
            M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100
            M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)

            M_ProdCena_bezDDV = M_cena_bezDDV - M_Rabat_den / M_kolicina
            M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)

            M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
            M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina

            M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV

            ' The flag rule is the same as in Matematika_DDVMK_6.
            If DG.Rows(Row).Cells(19).Value = 1 OrElse DG.Rows(Row).Cells(19).Value = True Then
                DG.Rows(Row).Cells(14).Value = True
            Else
                DG.Rows(Row).Cells(14).Value = False
            End If

            DG.Rows(Row).Cells(4).Value = M_kolicina
            DG.Rows(Row).Cells(5).Value = M_cena_bezDDV
            DG.Rows(Row).Cells(6).Value = M_cena_soDDV

            DG.Rows(Row).Cells(7).Value = M_RabatPosto
            DG.Rows(Row).Cells(8).Value = M_Rabat_den

            DG.Rows(Row).Cells(9).Value = M_ProdCena_bezDDV
            DG.Rows(Row).Cells(10).Value = M_ProdCena_soDDV

            DG.Rows(Row).Cells(11).Value = M_Iznos_bezDDV
            DG.Rows(Row).Cells(12).Value = M_Iznos_soDDV

            DG.Rows(Row).Cells(13).Value = M_DDV

            ' The colour test uses the net sale price from the final pass.
            If DG.Rows(Row).Cells(14).Value = False Then
                Dim CenaOsnovna As Double = CType(DG.Rows(Row).Cells(17).Value, Double)

                If M_ProdCena_bezDDV < CenaOsnovna Then
                    DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
                Else
                    DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
                End If
            End If
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Works from the net sale price in cell 9 against the net list price in cell 5 and derives the
    ''' discount from their difference. The incoming cell 7 is ignored: M_RabatPosto starts at 0 and
    ''' every branch recomputes it.
    ''' </summary>
    Public Sub Matematika_DDVMK_9(ByVal Row As Integer)
        Try
            M_ProdCena_bezDDV = DG.Rows(Row).Cells(9).Value
            M_kolicina = DG.Rows(Row).Cells(4).Value
            M_RabatPosto = 0
            If chkbox_clen32.Checked = True Then
                M_DDVStapka = 0
            Else
                M_DDVStapka = DG.Rows(Row).Cells(15).Value
            End If
            M_cena_bezDDV = DG.Rows(Row).Cells(5).Value
            M_Gar_cen = Funkcionet_Perbashketa.NotNull(Of Object)(DG.Rows(Row).Cells(36).Value, 0)
            If M_Gar_cen <> 0 Then
                ' The gross floor is turned into net before comparing. With floor 118 and rate 18
                ' the net floor is 100, so a net sale price of 90 becomes 100.
                If M_ProdCena_bezDDV < (M_Gar_cen / ((M_DDVStapka / 100) + 1)) Then
                    M_ProdCena_bezDDV = (M_Gar_cen / ((M_DDVStapka / 100) + 1))
                    ' The discount is list price minus sale price for each piece of the line.
                    ' Example: 100 and 90 give 10 a piece and 10%. A net list price of 0 makes the
                    ' percentage NaN or infinite.
                    M_Rabat_den = (M_cena_bezDDV - M_ProdCena_bezDDV) * M_kolicina
                    M_RabatPosto = (M_cena_bezDDV - M_ProdCena_bezDDV) / M_cena_bezDDV * 100
                    M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
                    M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                Else
                    M_Rabat_den = (M_cena_bezDDV - M_ProdCena_bezDDV) * M_kolicina
                    M_RabatPosto = (M_cena_bezDDV - M_ProdCena_bezDDV) / M_cena_bezDDV * 100
                    M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
                    M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                End If
            Else
                ' Without a floor, the entered net sale price is kept, and a sale price above list
                ' gives a negative discount.
                M_Rabat_den = (M_cena_bezDDV - M_ProdCena_bezDDV) * M_kolicina
                M_RabatPosto = (M_cena_bezDDV - M_ProdCena_bezDDV) / M_cena_bezDDV * 100
                M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
                M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)
                M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
            End If

            If DG.Rows(Row).Cells(19).Value = 1 OrElse DG.Rows(Row).Cells(19).Value = True Then
                DG.Rows(Row).Cells(14).Value = True
            Else
                DG.Rows(Row).Cells(14).Value = False
            End If


            ' Every cell except 13 goes through NUmDec2 with 4, while the tax in cell 13 is
            ' written as computed. The colour test below compares the unrounded net sale price.
            DG.Rows(Row).Cells(4).Value = Funkcionet_Perbashketa.NUmDec2(M_kolicina, 4)
            DG.Rows(Row).Cells(5).Value = Funkcionet_Perbashketa.NUmDec2(M_cena_bezDDV, 4)
            DG.Rows(Row).Cells(6).Value = Funkcionet_Perbashketa.NUmDec2(M_cena_soDDV, 4)

            DG.Rows(Row).Cells(7).Value = Funkcionet_Perbashketa.NUmDec2(M_RabatPosto, 4)
            DG.Rows(Row).Cells(8).Value = Funkcionet_Perbashketa.NUmDec2(M_Rabat_den, 4)

            DG.Rows(Row).Cells(9).Value = Funkcionet_Perbashketa.NUmDec2(M_ProdCena_bezDDV, 4)
            DG.Rows(Row).Cells(10).Value = Funkcionet_Perbashketa.NUmDec2(M_ProdCena_soDDV, 4)

            DG.Rows(Row).Cells(11).Value = Funkcionet_Perbashketa.NUmDec2(M_Iznos_bezDDV, 4)
            DG.Rows(Row).Cells(12).Value = Funkcionet_Perbashketa.NUmDec2(M_Iznos_soDDV, 4)
            DG.Rows(Row).Cells(13).Value = M_DDV

            If DG.Rows(Row).Cells(14).Value = False Then
                Dim CenaOsnovna As Double = CType(DG.Rows(Row).Cells(17).Value, Double)

                If M_ProdCena_bezDDV < CenaOsnovna Then
                    DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
                Else
                    DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
                End If
            End If
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Works from the gross sale price in cell 10, which is floored in gross terms against cell 36
    ''' and then turned into net. That net price is compared with the net list price in cell 5 to
    ''' derive the discount. Quantity and list price are read only after the floor has been applied.
    ''' </summary>
    Public Sub Matematika_DDVMK_10(ByVal Row As Integer)
        Try
            M_ProdCena_soDDV = DG.Rows(Row).Cells(10).Value
            M_Gar_cen = Funkcionet_Perbashketa.NotNull(Of Object)(DG.Rows(Row).Cells(36).Value, 0)

            If chkbox_clen32.Checked = True Then
                M_DDVStapka = 0
            Else
                M_DDVStapka = DG.Rows(Row).Cells(15).Value
            End If

            If M_Gar_cen <> 0 Then
                ' Example: floor 118, rate 18 and an entered 100 give a sale price of 118 and a
                ' net sale of 100. Against a net list of 120 and quantity 3, the discount is 60 in
                ' all and about 16.6667%.
                If M_ProdCena_soDDV < M_Gar_cen Then
                    M_ProdCena_soDDV = M_Gar_cen
                    M_ProdCena_bezDDV = M_ProdCena_soDDV / ((M_DDVStapka / 100) + 1)
                    M_cena_bezDDV = DG.Rows(Row).Cells(5).Value
                    M_kolicina = DG.Rows(Row).Cells(4).Value

                    M_Rabat_den = (M_cena_bezDDV - M_ProdCena_bezDDV) * M_kolicina
                    M_RabatPosto = (M_cena_bezDDV - M_ProdCena_bezDDV) / M_cena_bezDDV * 100
                    M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                Else
                    ' Above the floor, the entered gross sale price stays and only its net form is
                    ' derived.
                    M_ProdCena_bezDDV = M_ProdCena_soDDV / ((M_DDVStapka / 100) + 1)
                    M_cena_bezDDV = DG.Rows(Row).Cells(5).Value
                    M_kolicina = DG.Rows(Row).Cells(4).Value

                    M_Rabat_den = (M_cena_bezDDV - M_ProdCena_bezDDV) * M_kolicina
                    M_RabatPosto = (M_cena_bezDDV - M_ProdCena_bezDDV) / M_cena_bezDDV * 100
                    M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                End If
            Else
                ' Without a floor, the gross sale price is kept as entered, and a price above list
                ' gives a negative discount.
                M_ProdCena_bezDDV = M_ProdCena_soDDV / ((M_DDVStapka / 100) + 1)
                M_cena_bezDDV = DG.Rows(Row).Cells(5).Value
                M_kolicina = DG.Rows(Row).Cells(4).Value

                M_Rabat_den = (M_cena_bezDDV - M_ProdCena_bezDDV) * M_kolicina
                M_RabatPosto = (M_cena_bezDDV - M_ProdCena_bezDDV) / M_cena_bezDDV * 100
                M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
                M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
            End If

            If DG.Rows(Row).Cells(19).Value = 1 OrElse DG.Rows(Row).Cells(19).Value = True Then
                DG.Rows(Row).Cells(14).Value = True
            Else
                DG.Rows(Row).Cells(14).Value = False
            End If


            ' Output is rounded as in Matematika_DDVMK_9, including the quantity, which this
            ' method reads but does not change.
            DG.Rows(Row).Cells(4).Value = Funkcionet_Perbashketa.NUmDec2(M_kolicina, 4)
            DG.Rows(Row).Cells(5).Value = Funkcionet_Perbashketa.NUmDec2(M_cena_bezDDV, 4)
            DG.Rows(Row).Cells(6).Value = Funkcionet_Perbashketa.NUmDec2(M_cena_soDDV, 4)

            DG.Rows(Row).Cells(7).Value = Funkcionet_Perbashketa.NUmDec2(M_RabatPosto, 4)
            DG.Rows(Row).Cells(8).Value = Funkcionet_Perbashketa.NUmDec2(M_Rabat_den, 4)

            DG.Rows(Row).Cells(9).Value = Funkcionet_Perbashketa.NUmDec2(M_ProdCena_bezDDV, 4)
            DG.Rows(Row).Cells(10).Value = Funkcionet_Perbashketa.NUmDec2(M_ProdCena_soDDV, 4)

            DG.Rows(Row).Cells(11).Value = Funkcionet_Perbashketa.NUmDec2(M_Iznos_bezDDV, 4)
            DG.Rows(Row).Cells(12).Value = Funkcionet_Perbashketa.NUmDec2(M_Iznos_soDDV, 4)
            DG.Rows(Row).Cells(13).Value = M_DDV

            ' Lines whose cell 14 is false are checked against cell 17 using the unrounded net
            ' sale price; other lines keep their colour.
            If DG.Rows(Row).Cells(14).Value = False Then
                Dim CenaOsnovna As Double = CType(DG.Rows(Row).Cells(17).Value, Double)

                If M_ProdCena_bezDDV < CenaOsnovna Then
                    DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
                Else
                    DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
                End If
            End If
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
