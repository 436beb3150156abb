' Spreads a total extra cost over the lines in the grid DG as one percentage of each line's
' VAT-inclusive price. It then recomputes each line's unit and total prices with and without VAT,
' the VAT amounts, and the margin against the line's sales price. The form-level Double fields are
' scratch values that each row overwrites before its results go back to the grid through NUmDec2
' with an argument of 3.
Partial Public Class MatEX_PLT_Stavki
    Inherits System.Windows.Forms.Form

    Dim M_cena_bez_DDV As Double
    Dim M_kolicina As Double
    Dim M_Rabatposto As Double
    Dim M_Iznos_So_DDV As Double
    Dim M_Rabatden As Double
    Dim M_edin_cena_So_DDV As Double
    Dim M_Edin_Cena_Bez_DDV As Double
    Dim M_Iznos_BezDDV As Double
    Dim M_DDV_Ed_Cena_Vlezen As Double
    Dim M_DDV_Iznos_Vlezen As Double
    Dim M_Stapka_DDV As Double
    Dim M_Marza_Pos As Double
    Dim M_Marza_Den As Double
    Dim M_ProdCenaBezDDV As Double
    Dim M_Prod_CenaSODDV As Double
    Dim M_Cena_SO_DDV As Double
    Dim M_Troshok As Double
    ''' <summary>
    ''' Percentage computed once per run from txt_gjithsejt_harxhime and KtheVleren, then applied
    ''' unchanged to every row.
    ''' </summary>
    Dim M_Koef_Troshak As Double

    Public Sub Matematika_4_5_7_PLT_MeTroshak()
        'Troshoket bien ne koeficient dt me i ble 1.03 me i shtu 3% te cmimit te blerjes ne total
        'qe un me e plotesu koeficientin te marzes ne total
        M_Koef_Troshak = txt_gjithsejt_harxhime.Value / KtheVleren() * 100
        For T = 0 To DG.Rows.Count - 1
            ' Only rows whose quantity column holds a number are recalculated; other rows are left
            ' as they are.
            If IsNumeric(DG.Item(4, T).Value) = True Then

                M_Stapka_DDV = DG.Item(15, T).Value
                M_kolicina = DG.Item(4, T).Value
                M_Cena_SO_DDV = DG.Item(6, T).Value

                ' The net price is taken back out of the VAT-inclusive price: at 18% VAT, 118 /
                ' 1.18 = 100.
                M_cena_bez_DDV = M_Cena_SO_DDV / ((M_Stapka_DDV / 100) + 1)
                M_Rabatposto = 0
                M_Rabatden = 0
                ' Quantity cancels out, so it is left out of the per-unit cost; e.g. 3% of a unit
                ' price of 100 gives 3 per unit.
                M_Troshok = (M_Koef_Troshak * M_Cena_SO_DDV / 100)
                ' Worked through: a coefficient of 3 on a price of 118 gives a cost of 3.54, so
                ' the unit price is 121.54 with VAT and 103 without. With quantity 2 the totals
                ' are 206 and 243.08, and the VAT is 37.08.
                M_edin_cena_So_DDV = M_Cena_SO_DDV + M_Troshok
                M_Edin_Cena_Bez_DDV = M_edin_cena_So_DDV / ((M_Stapka_DDV / 100) + 1)
                M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                M_Iznos_So_DDV = M_Iznos_BezDDV * ((M_Stapka_DDV / 100) + 1)
                M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                M_Prod_CenaSODDV = DG.Item(19, T).Value
                M_ProdCenaBezDDV = M_Prod_CenaSODDV / ((M_Stapka_DDV / 100) + 1)
                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                ' A zero net unit cost makes this percentage Infinity, or NaN when the net sales
                ' price is also zero; both cases store the net sales price instead. Otherwise a
                ' sales price of 141.6 (net 120) against a cost of 103 gives a margin of 17 and
                ' 16.505%.
                If Double.IsInfinity(((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV) = True Then
                    M_Marza_Pos = M_ProdCenaBezDDV
                ElseIf Double.IsNaN(((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV) Then
                    M_Marza_Pos = M_ProdCenaBezDDV
                Else
                    M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
                End If
                ' Discount columns 7 and 8 are written as zero, so any discount the row held is
                ' replaced.
                DG.Item(4, T).Value = NUmDec2(M_kolicina, 3)
                DG.Item(5, T).Value = NUmDec2(M_cena_bez_DDV, 3)
                DG.Item(6, T).Value = NUmDec2(M_Cena_SO_DDV, 3)
                DG.Item(7, T).Value = NUmDec2(M_Rabatposto, 3)
                DG.Item(8, T).Value = NUmDec2(M_Rabatden, 3)

                DG.Item(9, T).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 3)
                DG.Item(10, T).Value = NUmDec2(M_edin_cena_So_DDV, 3)
                DG.Item(11, T).Value = NUmDec2(M_Iznos_BezDDV, 3)
                DG.Item(12, T).Value = NUmDec2(M_Iznos_So_DDV, 3)

                DG.Item(13, T).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 3)
                DG.Item(14, T).Value = NUmDec2(M_DDV_Iznos_Vlezen, 3)

                ' Column 37 gets the per-unit share of the extra cost, not the line total.
                DG.Item(37, T).Value = NUmDec2(M_Troshok, 3)

                DG.Item(16, T).Value = NUmDec2(M_Marza_Pos, 3)
                DG.Item(17, T).Value = NUmDec2(M_Marza_Den, 3)
            End If
        Next
    End Sub
End Class
