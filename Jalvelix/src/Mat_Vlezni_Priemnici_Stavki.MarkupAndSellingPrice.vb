' Two routines recompute the price columns of the grid DG row by row after an entry changes: one
' derives the selling price from the markup percent in column 17, the other derives the markup
' from the selling price without VAT in column 19. Both take the markup path only when the account
' text starts with 660 and the setting Prg_Odluka_Zadolzenie is 0. In every other case the selling
' price equals the unit price in column 11 and the markup is zero. Each row passes through shared
' M_ fields, is written to columns 17 to 24, and is colored by the sign of its money margin.
Option Compare Text
Partial Public Class Mat_Vlezni_Priemnici_Stavki
    Inherits System.Windows.Forms.Form

#Region "Deklaracii"

#End Region

#Region "Matematika DDVM_17"
    ''' <summary>
    ''' Takes the markup percent already in column 17 as input and writes it back with the derived
    ''' prices, so it suits edits of the percent rather than of the selling price.
    ''' </summary>
    Public Sub Matematika_DDVMK_17() 'For displaying calculations
        ' Only an account starting with 660 applies the markup; any other prefix takes the branch
        ' below, where margin is always zero, as does an account text shorter than three
        ' characters.
        If txt_PR1_konto.Text.StartsWith("660") Then '660 - Ne e za malOhad 2012-07-09

            ' Each row is handled on its own through the shared M_ fields. A value left by an
            ' earlier row survives only in a field that this row's branch does not reassign.
            For i = 0 To DG.Rows.Count - 1
                ' Rows whose column 1 value is not numeric are skipped and keep whatever their
                ' price cells held before.
                If IsNumeric(DG.Item(1, i).Value) Then
                    M_Stapka_DDV = DG.Item(16, i).Value
                    M_kolicina = DG.Item(4, i).Value
                    M_Edin_Cena_So_DDV = DG.Item(11, i).Value
                    M_Marza_Pos = DG.Item(17, i).Value

                    ' A non-zero setting turns markup off even for 660 accounts.
                    If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                        ' Markup is applied to the unit price from column 11, e.g. a unit price of
                        ' 100 with 20 percent gives 100*20/100+100 = 120.
                        M_ProdCenaBezDDV = M_Edin_Cena_So_DDV * M_Marza_Pos / 100 + M_Edin_Cena_So_DDV
                        ' VAT goes on top of the marked-up price, so 120 at 18 percent gives
                        ' 120*1.18 = 141.6.
                        M_Prod_CenaSODDV = M_ProdCenaBezDDV * (M_Stapka_DDV / 100 + 1)
                        M_Prod_IznosBezDDV = M_ProdCenaBezDDV * M_kolicina
                        ' With quantity 3, the gross amount is 141.6*3 = 424.8.
                        M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                        ' The money margin is per unit, not per quantity: 120-100 = 20.
                        M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_So_DDV
                    Else
                        ' No markup: the selling price falls back to the unit price, and VAT is
                        ' added to it directly, e.g. 100 at 18 percent gives 118.
                        M_Marza_Den = 0
                        M_Marza_Pos = 0
                        M_ProdCenaBezDDV = M_Edin_Cena_So_DDV
                        M_Prod_CenaSODDV = M_Edin_Cena_So_DDV * (M_Stapka_DDV / 100 + 1)
                        M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                    End If

                    ' Every computed value passes through NUmDec2 with 4 before being stored. The
                    ' percent in column 17 is rewritten here even though it was the input.
                    DG.Rows(i).Cells(17).Value = NUmDec2(M_Marza_Pos, 4)
                    DG.Rows(i).Cells(18).Value = NUmDec2(M_Marza_Den, 4)
                    DG.Rows(i).Cells(19).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                    DG.Rows(i).Cells(20).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                    ' Column 21 is recomputed inline from price times quantity rather than taken
                    ' from M_Prod_IznosBezDDV, which this branch does not fill.
                    DG.Rows(i).Cells(21).Value = NUmDec2(M_ProdCenaBezDDV * M_kolicina, 4)
                    DG.Rows(i).Cells(22).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                    ' Columns 23 and 24 are reset to zero on every processed row.
                    DG.Rows(i).Cells(23).Value = 0
                    DG.Rows(i).Cells(24).Value = 0

                    ' Only a negative money margin turns the six price cells salmon. A zero or
                    ' positive margin resets them to grey, which also clears an earlier salmon
                    ' mark.
                    If M_Marza_Den < 0 Then
                        DG.Rows(i).Cells(17).Style.BackColor = Color.LightSalmon
                        DG.Rows(i).Cells(18).Style.BackColor = Color.LightSalmon
                        DG.Rows(i).Cells(19).Style.BackColor = Color.LightSalmon
                        DG.Rows(i).Cells(20).Style.BackColor = Color.LightSalmon
                        DG.Rows(i).Cells(21).Style.BackColor = Color.LightSalmon
                        DG.Rows(i).Cells(22).Style.BackColor = Color.LightSalmon
                    Else
                        DG.Rows(i).Cells(17).Style.BackColor = Color.LightGray
                        DG.Rows(i).Cells(18).Style.BackColor = Color.LightGray
                        DG.Rows(i).Cells(19).Style.BackColor = Color.LightGray
                        DG.Rows(i).Cells(20).Style.BackColor = Color.LightGray
                        DG.Rows(i).Cells(21).Style.BackColor = Color.LightGray
                        DG.Rows(i).Cells(22).Style.BackColor = Color.LightGray
                    End If

                End If
            Next

        Else
            ' Accounts outside 660: in both setting branches the margin stays zero and the selling
            ' price equals the unit price.
            For i = 0 To DG.Rows.Count - 1 'MalOhaden Izvestaj pri priemnica 2012-07-09
                If IsNumeric(DG.Item(1, i).Value) Then
                    M_Stapka_DDV = DG.Item(16, i).Value
                    M_kolicina = DG.Item(4, i).Value
                    M_Edin_Cena_So_DDV = DG.Item(11, i).Value
                    M_Marza_Pos = DG.Item(17, i).Value

                    ' Both branches compute the same values, so the setting makes no difference
                    ' for these accounts.
                    If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                        M_Marza_Den = 0
                        M_Marza_Pos = 0
                        M_ProdCenaBezDDV = M_Edin_Cena_So_DDV
                        M_Prod_CenaSODDV = M_Edin_Cena_So_DDV * (M_Stapka_DDV / 100 + 1)
                        M_Prod_IznosSoDDV = M_ProdCenaBezDDV * M_kolicina
                        M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                        M_Marza_Den = 0
                    Else
                        M_Marza_Den = 0
                        M_Marza_Pos = 0
                        M_ProdCenaBezDDV = M_Edin_Cena_So_DDV
                        M_Prod_CenaSODDV = M_Edin_Cena_So_DDV * (M_Stapka_DDV / 100 + 1)
                        M_Prod_IznosSoDDV = M_ProdCenaBezDDV * M_kolicina
                        M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                        M_Marza_Den = 0
                    End If

                    ' Column 17 is overwritten with zero here, discarding whatever percent the row
                    ' held.
                    DG.Rows(i).Cells(17).Value = NUmDec2(M_Marza_Pos, 4)
                    DG.Rows(i).Cells(18).Value = NUmDec2(M_Marza_Den, 4)
                    DG.Rows(i).Cells(19).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                    DG.Rows(i).Cells(20).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                    DG.Rows(i).Cells(21).Value = NUmDec2(M_ProdCenaBezDDV * M_kolicina, 4)
                    DG.Rows(i).Cells(22).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                    DG.Rows(i).Cells(23).Value = 0
                    DG.Rows(i).Cells(24).Value = 0

                    ' Because the margin is always zero on this path, these rows always end up
                    ' grey.
                    If M_Marza_Den < 0 Then
                        DG.Rows(i).Cells(17).Style.BackColor = Color.LightSalmon
                        DG.Rows(i).Cells(18).Style.BackColor = Color.LightSalmon
                        DG.Rows(i).Cells(19).Style.BackColor = Color.LightSalmon
                        DG.Rows(i).Cells(20).Style.BackColor = Color.LightSalmon
                        DG.Rows(i).Cells(21).Style.BackColor = Color.LightSalmon
                        DG.Rows(i).Cells(22).Style.BackColor = Color.LightSalmon
                    Else
                        DG.Rows(i).Cells(17).Style.BackColor = Color.LightGray
                        DG.Rows(i).Cells(18).Style.BackColor = Color.LightGray
                        DG.Rows(i).Cells(19).Style.BackColor = Color.LightGray
                        DG.Rows(i).Cells(20).Style.BackColor = Color.LightGray
                        DG.Rows(i).Cells(21).Style.BackColor = Color.LightGray
                        DG.Rows(i).Cells(22).Style.BackColor = Color.LightGray
                    End If

                End If
            Next

        End If

    End Sub
#End Region

#Region "Matematika DDVMK_19"
    ''' <summary>
    ''' The reverse of Matematika_DDVMK_17: the selling price without VAT in column 19 is the input,
    ''' and the percent and money margin are derived from it.
    ''' </summary>
    Public Sub Matematika_DDVMK_19() 'For displaying calculations
        ' Gated on the same 660 prefix as the other routine; any other account text falls through
        ' to the no-markup branch.
        If txt_PR1_konto.Text.StartsWith("660") Then '660 - Ne e za malOhad 2012-07-09

            For i = 0 To DG.Rows.Count - 1
                If IsNumeric(DG.Item(1, i).Value) Then
                    M_Stapka_DDV = DG.Item(16, i).Value
                    M_kolicina = DG.Item(4, i).Value
                    M_Edin_Cena_So_DDV = DG.Item(11, i).Value
                    ' Column 19 is read here instead of column 17, so a price typed by hand drives
                    ' the row.
                    M_ProdCenaBezDDV = DG.Item(19, i).Value

                    ' With the setting at 0, the typed price is kept and everything else follows
                    ' from it.
                    If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                        M_Prod_CenaSODDV = M_ProdCenaBezDDV * (M_Stapka_DDV / 100 + 1)
                        M_Prod_IznosBezDDV = M_ProdCenaBezDDV * M_kolicina
                        M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                        ' A price below the unit price gives a negative money margin, e.g. 90-100
                        ' = -10.
                        M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_So_DDV
                        ' The percent is expressed relative to the unit price:
                        ' (100*120-100*100)/100 = 20. With a price of 90 it is -10.
                        M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_So_DDV) / M_Edin_Cena_So_DDV
                    Else
                        ' A non-zero setting discards the typed column 19 price and resets it to
                        ' the unit price with zero margin.
                        M_Marza_Den = 0
                        M_Marza_Pos = 0
                        M_ProdCenaBezDDV = M_Edin_Cena_So_DDV
                        M_Prod_CenaSODDV = M_Edin_Cena_So_DDV * (M_Stapka_DDV / 100 + 1)
                        M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                    End If

                    ' Column 19 is written back with its rounded value, so the grid shows the same
                    ' price that the percent and margin were derived from.
                    DG.Rows(i).Cells(17).Value = NUmDec2(M_Marza_Pos, 4)
                    DG.Rows(i).Cells(18).Value = NUmDec2(M_Marza_Den, 4)
                    DG.Rows(i).Cells(19).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                    DG.Rows(i).Cells(20).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                    DG.Rows(i).Cells(21).Value = NUmDec2(M_ProdCenaBezDDV * M_kolicina, 4)
                    DG.Rows(i).Cells(22).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                    DG.Rows(i).Cells(23).Value = 0
                    DG.Rows(i).Cells(24).Value = 0

                    ' Salmon marks rows sold below the unit price, as in the 90 against 100 case.
                    If M_Marza_Den < 0 Then
                        DG.Rows(i).Cells(17).Style.BackColor = Color.LightSalmon
                        DG.Rows(i).Cells(18).Style.BackColor = Color.LightSalmon
                        DG.Rows(i).Cells(19).Style.BackColor = Color.LightSalmon
                        DG.Rows(i).Cells(20).Style.BackColor = Color.LightSalmon
                        DG.Rows(i).Cells(21).Style.BackColor = Color.LightSalmon
                        DG.Rows(i).Cells(22).Style.BackColor = Color.LightSalmon
                    Else
                        DG.Rows(i).Cells(17).Style.BackColor = Color.LightGray
                        DG.Rows(i).Cells(18).Style.BackColor = Color.LightGray
                        DG.Rows(i).Cells(19).Style.BackColor = Color.LightGray
                        DG.Rows(i).Cells(20).Style.BackColor = Color.LightGray
                        DG.Rows(i).Cells(21).Style.BackColor = Color.LightGray
                        DG.Rows(i).Cells(22).Style.BackColor = Color.LightGray
                    End If

                End If
            Next

        Else
            ' Non-660 accounts get the same no-markup result as in Matematika_DDVMK_17, whatever
            ' is in column 17 or 19.
            For i = 0 To DG.Rows.Count - 1 'MalOhaden Izvestaj pri priemnica 2012-07-09
                If IsNumeric(DG.Item(1, i).Value) Then
                    M_Stapka_DDV = DG.Item(16, i).Value
                    M_kolicina = DG.Item(4, i).Value
                    M_Edin_Cena_So_DDV = DG.Item(11, i).Value
                    M_Marza_Pos = DG.Item(17, i).Value

                    ' Both setting branches are identical here, so the setting has no effect on
                    ' these rows.
                    If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                        M_Marza_Den = 0
                        M_Marza_Pos = 0
                        M_ProdCenaBezDDV = M_Edin_Cena_So_DDV
                        M_Prod_CenaSODDV = M_Edin_Cena_So_DDV * (M_Stapka_DDV / 100 + 1)
                        M_Prod_IznosBezDDV = M_ProdCenaBezDDV * M_kolicina
                        M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                        M_Marza_Den = 0
                    Else
                        M_Marza_Den = 0
                        M_Marza_Pos = 0
                        M_ProdCenaBezDDV = M_Edin_Cena_So_DDV
                        M_Prod_CenaSODDV = M_Edin_Cena_So_DDV * (M_Stapka_DDV / 100 + 1)
                        M_Prod_IznosBezDDV = M_ProdCenaBezDDV * M_kolicina
                        M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                        M_Marza_Den = 0
                    End If

                    ' Column 17 ends up as zero, and column 19 ends up as the unit price,
                    ' replacing any price that was typed.
                    DG.Rows(i).Cells(17).Value = NUmDec2(M_Marza_Pos, 4)
                    DG.Rows(i).Cells(18).Value = NUmDec2(M_Marza_Den, 4)
                    DG.Rows(i).Cells(19).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                    DG.Rows(i).Cells(20).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                    DG.Rows(i).Cells(21).Value = NUmDec2(M_ProdCenaBezDDV * M_kolicina, 4)
                    DG.Rows(i).Cells(22).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                    ' Columns 23 and 24 are cleared here as in every other branch.
                    DG.Rows(i).Cells(23).Value = 0
                    DG.Rows(i).Cells(24).Value = 0

                    ' The margin is zero on this path, so the cells always come out grey.
                    If M_Marza_Den < 0 Then
                        DG.Rows(i).Cells(17).Style.BackColor = Color.LightSalmon
                        DG.Rows(i).Cells(18).Style.BackColor = Color.LightSalmon
                        DG.Rows(i).Cells(19).Style.BackColor = Color.LightSalmon
                        DG.Rows(i).Cells(20).Style.BackColor = Color.LightSalmon
                        DG.Rows(i).Cells(21).Style.BackColor = Color.LightSalmon
                        DG.Rows(i).Cells(22).Style.BackColor = Color.LightSalmon
                    Else
                        DG.Rows(i).Cells(17).Style.BackColor = Color.LightGray
                        DG.Rows(i).Cells(18).Style.BackColor = Color.LightGray
                        DG.Rows(i).Cells(19).Style.BackColor = Color.LightGray
                        DG.Rows(i).Cells(20).Style.BackColor = Color.LightGray
                        DG.Rows(i).Cells(21).Style.BackColor = Color.LightGray
                        DG.Rows(i).Cells(22).Style.BackColor = Color.LightGray
                    End If

                End If
            Next

        End If

    End Sub
#End Region

End Class
