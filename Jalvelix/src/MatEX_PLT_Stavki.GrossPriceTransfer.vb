' Recalculates one row of the grid DG in two phases that share the form-level M_ fields, so the
' phases must run in this order. The first three characters of txt_PR1_konto choose how the
' purchase side is built from the quantity, gross price, discount, VAT rate and cost cells. The
' first three characters of txt_Dob_Konto then choose how the sale prices, output VAT and margin
' are taken, using M_kolicina and the final costs from the first phase. Every result is written
' back through NUmDec2 with 3, and the margin and sale cells are coloured by the sign of the
' margin. Matematika_DDVMK_6 routes document type "663444" here and every other type to
' Matematika_6_PLT.
Option Compare Text

Partial Public Class MatEX_PLT_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sale-side results that are kept between calls. A prefix that matches no branch leaves these
    ''' fields at their last values, and those old values are then written to the row.
    ''' </summary>
    Dim M_Prod_IznosSoDDV As Double
    Dim M_DDVEdinCena_Izlez As Double
    Dim M_DDV_Iznos_Izlez As Double
    Public Sub Matematika_6_Prenos(ByVal row As Integer)
        Dim KontoRadTag As String = txt_PR1_konto.Text
        ' Both account fields need at least three characters. A shorter text makes Substring throw
        ' outside any Try, before any cell is read or written.
        Dim KontoRad As String = KontoRadTag.Substring(0, 3)
        'Vlezna Faktura
        Dim KontoHead As String = txt_Dob_Konto.Text
        Dim Substring As String = KontoHead.Substring(0, 3)
        ' When no branch matches the prefix, the purchase phase is skipped and the purchase fields
        ' keep their values from the previous call.
        If KontoRad = "663" Then ' Nema Pretovar
            Try
                M_Stapka_DDV = NotNUmber(DG.Rows(row).Cells(15).Value, 0)
                M_Troshok = NotNUmber(DG.Rows(row).Cells(37).Value, 0)
                M_kolicina = NotNUmber(DG.Rows(row).Cells(4).Value, 0)
                M_Rabatposto = NotNUmber(DG.Rows(row).Cells(7).Value, 0)
                M_Cena_SO_DDV = NotNUmber(DG.Rows(row).Cells(6).Value, 0)
                ' The gross price is turned into a net price, the discount is taken off the net
                ' price, and the cost is added after the discount. Example: price 118 with VAT 18
                ' gives 100. A 10% discount takes off 10 and a cost of 5 brings it to 95. With
                ' Opt_DobDDV nonzero, the gross unit price is 112.1. A quantity of 2 gives a net
                ' total of 190, a gross total of 224.2, unit VAT of 17.1 and total VAT of 34.2.
                M_cena_bez_DDV = M_Cena_SO_DDV / (M_Stapka_DDV / 100 + 1)
                M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden + M_Troshok
                ' When Opt_DobDDV.Value is 0, the gross unit price and gross total equal the net
                ' ones and the input VAT is 0.
                If Opt_DobDDV.Value = 0 Then M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV Else M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * M_Stapka_DDV / 100 + M_Edin_Cena_Bez_DDV
                M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                If Opt_DobDDV.Value = 0 Then M_Iznos_So_DDV = M_Iznos_BezDDV Else M_Iznos_So_DDV = M_Iznos_BezDDV * M_Stapka_DDV / 100 + M_Iznos_BezDDV

                If Opt_DobDDV.Value = 0 Then M_DDV_Ed_Cena_Vlezen = 0 Else M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)

                M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

            Catch ex As Exception

            End Try

        ElseIf KontoRad = "633" Then ' Ima pretovar

            ' The same formulas as the 663 branch, step for step, so both prefixes give identical
            ' purchase values.
            Try
                M_Stapka_DDV = NotNUmber(DG.Rows(row).Cells(15).Value, 0)

                M_Troshok = NotNUmber(DG.Rows(row).Cells(37).Value, 0)
                M_kolicina = NotNUmber(DG.Rows(row).Cells(4).Value, 0)
                M_Rabatposto = NotNUmber(DG.Rows(row).Cells(7).Value, 0)
                M_Cena_SO_DDV = NotNUmber(DG.Rows(row).Cells(6).Value, 0)
                M_cena_bez_DDV = M_Cena_SO_DDV / (M_Stapka_DDV / 100 + 1)
                M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden + M_Troshok
                If Opt_DobDDV.Value = 0 Then M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV Else M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * M_Stapka_DDV / 100 + M_Edin_Cena_Bez_DDV
                M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                If Opt_DobDDV.Value = 0 Then M_Iznos_So_DDV = M_Iznos_BezDDV Else M_Iznos_So_DDV = M_Iznos_BezDDV * M_Stapka_DDV / 100 + M_Iznos_BezDDV


                If Opt_DobDDV.Value = 0 Then M_DDV_Ed_Cena_Vlezen = 0 Else M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)

                M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina


            Catch ex As Exception

            End Try

        ElseIf KontoRad = "660" Then ' Nema Pretovar

            Try

                M_Stapka_DDV = NotNUmber(DG.Rows(row).Cells(15).Value, 0)
                M_Cena_SO_DDV = NotNUmber(DG.Rows(row).Cells(6).Value, 0)
                M_Troshok = NotNUmber(DG.Rows(row).Cells(37).Value, 0)
                M_kolicina = NotNUmber(DG.Rows(row).Cells(4).Value, 0)
                M_Rabatposto = NotNUmber(DG.Rows(row).Cells(7).Value, 0)

                ' VAT is still taken out of the price using cell 15, but none is added back. The
                ' gross total equals the net total and input VAT is always 0.
                M_cena_bez_DDV = M_Cena_SO_DDV / (M_Stapka_DDV / 100 + 1)

                M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100

                M_Edin_Cena_Bez_DDV = (M_cena_bez_DDV - M_Rabatden) + M_Troshok


                ' Under either Opt_DobDDV value this branch writes the net price before discount
                ' and cost as the gross unit price, not the final net price.
                If Opt_DobDDV.Value = 0 Then M_edin_cena_So_DDV = M_cena_bez_DDV Else M_edin_cena_So_DDV = M_cena_bez_DDV


                M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                If Opt_DobDDV.Value = 0 Then M_Iznos_So_DDV = M_Iznos_BezDDV Else M_Iznos_So_DDV = M_Iznos_BezDDV

                If Opt_DobDDV.Value = 0 Then M_DDV_Ed_Cena_Vlezen = 0 Else M_DDV_Ed_Cena_Vlezen = 0


                M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

            Catch ex As Exception

            End Try
        ElseIf KontoRad = "310" Then ' Mal. i Sl.
            Try
                M_Stapka_DDV = NotNUmber(DG.Rows(row).Cells(15).Value, 0)
                M_Cena_SO_DDV = NotNUmber(DG.Rows(row).Cells(6).Value, 0)
                ' Only net values are produced here. M_edin_cena_So_DDV and M_DDV_Ed_Cena_Vlezen
                ' are not assigned, so cells 10 and 13 get whatever those fields last held.
                M_cena_bez_DDV = M_Cena_SO_DDV / (M_Stapka_DDV / 100 + 1)
                M_Troshok = NotNUmber(DG.Rows(row).Cells(37).Value, 0)
                M_kolicina = NotNUmber(DG.Rows(row).Cells(4).Value, 0)
                M_Rabatposto = NotNUmber(DG.Rows(row).Cells(7).Value, 0)
                M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                M_Edin_Cena_Bez_DDV = (M_cena_bez_DDV - M_Rabatden) + M_Troshok

                'ISKL
                M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina

                ' Gross equals net and input VAT is 0 under any Opt_DobDDV setting.
                M_Iznos_So_DDV = M_Iznos_BezDDV
                M_DDV_Iznos_Vlezen = 0
            Catch ex As Exception

            End Try

        ElseIf KontoRad = "630" Then
            Try
                'NA SAMATA FAKTURA I SAMO 12 % edin cena SO DDV 
                M_Stapka_DDV = NotNUmber(DG.Rows(row).Cells(15).Value, 0)
                M_Cena_SO_DDV = NotNUmber(DG.Rows(row).Cells(6).Value, 0)
                M_cena_bez_DDV = M_Cena_SO_DDV / (M_Stapka_DDV / 100 + 1)
                M_Troshok = NotNUmber(DG.Rows(row).Cells(37).Value, 0)
                M_kolicina = NotNUmber(DG.Rows(row).Cells(4).Value, 0)
                M_Rabatposto = NotNUmber(DG.Rows(row).Cells(7).Value, 0)
                M_Rabatden = M_cena_bez_DDV * M_Rabatposto / 100
                M_Edin_Cena_Bez_DDV = M_cena_bez_DDV - M_Rabatden + M_Troshok
                ' The same formulas as the 660 branch, except M_DDV_Ed_Cena_Vlezen is not set.
                If Opt_DobDDV.Value = 0 Then M_edin_cena_So_DDV = M_cena_bez_DDV Else M_edin_cena_So_DDV = M_cena_bez_DDV
                M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                M_Iznos_So_DDV = M_Iznos_BezDDV
                M_DDV_Iznos_Vlezen = 0
            Catch ex As Exception

            End Try
        End If
        ' This phase is chosen by the supplier account prefix, independently of the purchase
        ' branch. Any combination of the two prefixes can run together.
        If Substring = "663" Then ' Nema Pretovar
            Try
                M_ProdCenaBezDDV = NotNUmber(DG.Rows(row).Cells(30).Value, 0)
                M_Prod_CenaSODDV = NotNUmber(DG.Rows(row).Cells(31).Value, 0)
                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                ' Output VAT per unit is the gap between the gross sale cell 31 and the net sale
                ' cell 30, so no rate is applied. Example: 141.6 and 120 give 21.6 per unit, or
                ' 43.2 for a quantity of 2.
                M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                ' The margin % is taken over cost, not over sale price. Example: sale 120, cost 95
                ' gives 25 and 26.316%. A cost of 0 stores the sale price instead.
                If M_Edin_Cena_Bez_DDV = 0 Then M_Marza_Pos = M_ProdCenaBezDDV Else M_Marza_Pos = ((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV)
            Catch ex As Exception

            End Try

        ElseIf Substring = "633" Then ' Ima pretovar

            Try
                M_ProdCenaBezDDV = NotNUmber(DG.Rows(row).Cells(30).Value, 0)
                M_Prod_CenaSODDV = NotNUmber(DG.Rows(row).Cells(31).Value, 0)
                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                If M_Edin_Cena_Bez_DDV = 0 Then M_Marza_Pos = M_ProdCenaBezDDV Else M_Marza_Pos = ((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV)
            Catch ex As Exception

            End Try

        ElseIf Substring = "660" Then ' Nema Pretovar
            Try

                M_ProdCenaBezDDV = NotNUmber(DG.Rows(row).Cells(30).Value, 0)
                M_Prod_CenaSODDV = NotNUmber(DG.Rows(row).Cells(31).Value, 0)
                ' With a setting of 0, the sale prices come from cells 30 and 31, an empty or
                ' non-numeric cell counting as 0. Any
                ' other setting makes the sale price equal the cost price, so both margins come
                ' out 0.
                If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                    M_ProdCenaBezDDV = NotNUmber(DG.Rows(row).Cells(30).Value, 0)
                    M_Prod_CenaSODDV = NotNUmber(DG.Rows(row).Cells(31).Value, 0)
                Else
                    M_ProdCenaBezDDV = M_Edin_Cena_Bez_DDV
                    M_Prod_CenaSODDV = M_edin_cena_So_DDV
                End If

                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                ' Output VAT is forced to 0 here even when cells 30 and 31 differ.
                M_DDVEdinCena_Izlez = 0
                M_DDV_Iznos_Izlez = 0
                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                If M_Edin_Cena_Bez_DDV = 0 Then M_Marza_Pos = M_ProdCenaBezDDV Else M_Marza_Pos = ((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV)
            Catch ex As Exception

            End Try
        ElseIf Substring = "310" Then ' Mal. i Sl.

            Try
                M_ProdCenaBezDDV = NotNUmber(DG.Rows(row).Cells(30).Value, 0)
                M_Prod_CenaSODDV = NotNUmber(DG.Rows(row).Cells(31).Value, 0)
                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                ' Output VAT is 0 for this prefix. The margin still uses the net sale price from
                ' cell 30 against the final net cost.
                M_DDVEdinCena_Izlez = 0
                M_DDV_Iznos_Izlez = 0
                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                If M_Edin_Cena_Bez_DDV = 0 Then M_Marza_Pos = M_ProdCenaBezDDV Else M_Marza_Pos = ((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV)
            Catch ex As Exception

            End Try
        ElseIf Substring = "630" Then
            Try

                M_ProdCenaBezDDV = NotNUmber(DG.Rows(row).Cells(30).Value, 0)
                M_Prod_CenaSODDV = NotNUmber(DG.Rows(row).Cells(31).Value, 0)
                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                M_DDVEdinCena_Izlez = 0
                M_DDV_Iznos_Izlez = 0
                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                If M_Edin_Cena_Bez_DDV = 0 Then M_Marza_Pos = M_ProdCenaBezDDV Else M_Marza_Pos = ((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV)
            Catch ex As Exception

            End Try
        End If


        ' Cells 4, 6, 7 and 37 are input cells and go back out through NUmDec2. Cells 5 and 8 to
        ' 22 are derived and replaced on every call, so any hand edits there are lost. Cell 15 is
        ' read but never written.
        DG.Rows(row).Cells(4).Value = NUmDec2(M_kolicina, 3) '0. ед. мерка 
        DG.Rows(row).Cells(5).Value = NUmDec2(M_cena_bez_DDV, 3) '1. Един. цена w/o ДДВ 
        DG.Rows(row).Cells(6).Value = NUmDec2(M_Cena_SO_DDV, 3) '2. Един. цена со ДДВ 
        DG.Rows(row).Cells(7).Value = NUmDec2(M_Rabatposto, 3) '3. Рабат % 
        DG.Rows(row).Cells(8).Value = NUmDec2(M_Rabatden, 3) '4. Рабат ден 
        DG.Rows(row).Cells(9).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 3) '5. Фина един цена без ДДВ 
        DG.Rows(row).Cells(10).Value = NUmDec2(M_edin_cena_So_DDV, 3) '6. Фина един цена со ДДВ 
        DG.Rows(row).Cells(11).Value = NUmDec2(M_Iznos_BezDDV, 3) '7. Неddv. Iznos 
        DG.Rows(row).Cells(12).Value = NUmDec2(M_Iznos_So_DDV, 3) '8. Iznos со ДДВ 
        DG.Rows(row).Cells(13).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 3) '9. ДДВ единична цена - Vlezen 
        DG.Rows(row).Cells(14).Value = NUmDec2(M_DDV_Iznos_Vlezen, 3) '10. ДДВ износ - Vlezen 
        DG.Rows(row).Cells(16).Value = NUmDec2(M_Marza_Pos, 3) '12. Маржа %
        DG.Rows(row).Cells(17).Value = NUmDec2(M_Marza_Den, 3) '11. Маржа Iznos 
        DG.Rows(row).Cells(18).Value = NUmDec2(M_ProdCenaBezDDV, 3) '14. Продажна цена без ДДВ 
        DG.Rows(row).Cells(19).Value = NUmDec2(M_Prod_CenaSODDV, 3) '15. Продажна цена со ДДВ 
        DG.Rows(row).Cells(20).Value = NUmDec2(M_Prod_IznosSoDDV, 3) '16. Продажна вредност со ДДВ     
        DG.Rows(row).Cells(21).Value = NUmDec2(M_DDVEdinCena_Izlez, 3) '17. ДДВ единична цена - Продажна 
        DG.Rows(row).Cells(22).Value = NUmDec2(M_DDV_Iznos_Izlez, 3) '18. ДДВ износ - Продажен 
        DG.Rows(row).Cells(37).Value = NUmDec2(M_Troshok, 3) '19. Трошок 

        ' A margin of exactly 0 counts as non-negative and gets LightGray. Example: a net sale
        ' price of 90 against a cost of 95 gives -5, so cells 16 to 22 turn LightSalmon.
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

    End Sub
    Sub Matematika_DDVMK_6(ByVal Row As Integer)
        ' Under Option Compare Text this comparison ignores case. Only the exact type "663444"
        ' uses this file's transfer calculation.
        If Par_TipDok = "663444" Then
            Matematika_6_Prenos(Row)

        Else


            Matematika_6_PLT(Row)

        End If
    End Sub


End Class
