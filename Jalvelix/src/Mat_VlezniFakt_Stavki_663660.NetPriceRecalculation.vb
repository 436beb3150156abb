' Recomputes the pricing columns of one row of the DG grid from its quantity, price, discount
' percent, VAT rate and the two sale prices in cells 30 and 31. It writes the results back into
' cells 4 to 14 and 16 to 22 and colours the margin cells by the sign of the margin. The formula
' set depends on My.Settings.Firma_EdbMK (0 or 1) and on the first three characters of Pr1 ("663"
' or "660"). Only under setting 0 with "663" is the VAT rate asked from the user in a dialog
' rather than read from cell 15. Option Compare Text makes every string comparison in this file
' case-insensitive.
Option Compare Text
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinToolbars
Partial Public Class Mat_VlezniFakt_Stavki_663660
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Row indexes DG.Rows directly with no bounds check, so an index outside the grid throws
    ''' inside the Try of the chosen branch and ends as a message box.
    ''' </summary>
    Public Sub Matematika_DDVMK_5(ByVal Row As Integer)
        ' Setting values other than 0 and 1 match no case, so the row is left untouched and no
        ' message is shown.
        Select Case My.Settings.Firma_EdbMK
            Case 0
                ' With the = operator VB treats Nothing and an empty string as equal, so an empty
                ' Pr1 also exits here.
                If Pr1 = Nothing Then Exit Sub
                ' Pr1 must have at least three characters: Substring runs outside every Try block,
                ' so a shorter Pr1 throws to the caller. Prefixes other than "663" and "660" leave
                ' the row unchanged.
                Select Case Pr1.Substring(0, 3)
                    Case "663"
                        ' Any exception, such as a cell that CDbl cannot convert, ends the branch
                        ' with a message. All cells are read before any is written, so a failed read
                        ' leaves the row as it was.
                        Try
                            ' strSQL is handed to the dialog and holds the text that IsNumeric
                            ' checks afterwards; the name is used only for that text here.
                            Dim strSQL As String = ""
                            Dim MyChoi As New Par_Input_Custom
                            Dim PrS As String = "", PrS1 As String = "", PrS2 As String = ""
                            ' The prompt texts are set only when _gjuha() returns "mk"; for any
                            ' other value the dialog opens with the empty strings both variables
                            ' start with.
                            Select Case _gjuha()
                                Case "mk"
                                    PrS1 = "Внесете % на ДДВ"
                                    PrS2 = "Внесете % на ДДВ"
                            End Select
                            ' Cancel and any text that IsNumeric rejects both give a rate of 0, so
                            ' CDbl only ever sees text that IsNumeric has already accepted. An
                            ' entry of "18" gives a rate of 18.
                            Select Case MyChoi.ShowDialog(PrS1, PrS2, "", strSQL, False)
                                Case Windows.Forms.DialogResult.Cancel
                                    M_Stapka_DDV = 0
                                Case Else
                                    If IsNumeric(strSQL) = True Then
                                        M_Stapka_DDV = CDbl(strSQL)
                                    Else
                                        M_Stapka_DDV = 0
                                    End If
                            End Select
                            ' Cell 15 is not read in this branch; the rate from the dialog is used
                            ' instead and is not written to any cell.
                            M_cena_bez_DDV = CDbl(DG.Rows(Row).Cells(5).Value)
                            M_kolicina = CDbl(DG.Rows(Row).Cells(4).Value)
                            M_Rabatposto = CDbl(DG.Rows(Row).Cells(7).Value)
                            M_ProdCenaBezDDV = CDbl(DG.Rows(Row).Cells(30).Value)
                            M_Prod_CenaSODDV = CDbl(DG.Rows(Row).Cells(31).Value)
                            M_Rabatden = M_cena_bez_DDV * M_kolicina * M_Rabatposto / 100
                            M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            ' The price without VAT is replaced by the raised price, and that
                            ' value goes back into cell 5. A second call on the same row at rate
                            ' 18 therefore raises it again: 100 becomes 118, then 139.24.
                            M_cena_bez_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            ' Both unit prices come out equal because the two prices are now the
                            ' same: (118 × 10 − 50) / 10 = 113. A quantity of 0 gives NaN or
                            ' infinity from Double division rather than an exception, so the Try
                            ' does not catch it.
                            M_Edin_Cena_Bez_DDV = ((M_cena_bez_DDV * M_kolicina) - M_Rabatden) / M_kolicina
                            M_edin_cena_So_DDV = ((M_Cena_SO_DDV * M_kolicina) - M_Rabatden) / M_kolicina
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                            M_Iznos_So_DDV = M_edin_cena_So_DDV * M_kolicina
                            ' Multiplying by 0 keeps incoming VAT at zero in this branch whatever
                            ' rate was entered. Outgoing VAT is also zero on the next lines.
                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * 0
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0
                            ' Margin is measured against the discounted unit cost. With cost 113
                            ' and a sale price of 150 it is 37 in money.
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            ' The percent is markup on cost, not on the sale price: 3700 / 113 ≈
                            ' 32.7434. A unit cost of 0 yields infinity or NaN; a NaN margin fails
                            ' the < 0 test below and is coloured gray.
                            M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
                            ' Cell 15 and the source cells 30 and 31 are never written. Cells 18
                            ' and 19 receive copies of the sale prices, so 30 and 31 stay the
                            ' inputs for the next call.
                            DG.Rows(Row).Cells(4).Value = NUmDec2(M_kolicina, 4) 'Кол
                            DG.Rows(Row).Cells(5).Value = NUmDec2(M_cena_bez_DDV, 4) 'Цена без ДДВ
                            DG.Rows(Row).Cells(6).Value = NUmDec2(M_Cena_SO_DDV, 4) 'Цена со ДДВ
                            DG.Rows(Row).Cells(7).Value = NUmDec2(M_Rabatposto, 4) ' %рабат
                            DG.Rows(Row).Cells(8).Value = NUmDec2(M_Rabatden, 4) 'Рабат во ден
                            DG.Rows(Row).Cells(9).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4) 'Ед.цена без ДДВ 
                            DG.Rows(Row).Cells(10).Value = NUmDec2(M_edin_cena_So_DDV, 4) 'Ед.цена со ДДВ
                            DG.Rows(Row).Cells(11).Value = NUmDec2(M_Iznos_BezDDV, 4) 'Износ без ДДВ
                            DG.Rows(Row).Cells(12).Value = NUmDec2(M_Iznos_So_DDV, 4) 'Износ со ДДВ
                            DG.Rows(Row).Cells(13).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4) 'Ед.цена ДДВ Влез
                            DG.Rows(Row).Cells(14).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4) 'Износ ДДВ Влез
                            DG.Rows(Row).Cells(16).Value = NUmDec2(M_Marza_Pos, 4) 'маржа %
                            DG.Rows(Row).Cells(17).Value = NUmDec2(M_Marza_Den, 4) 'маржа во ден
                            DG.Rows(Row).Cells(18).Value = NUmDec2(M_ProdCenaBezDDV, 4) 'продажна цена без ддв
                            DG.Rows(Row).Cells(19).Value = NUmDec2(M_Prod_CenaSODDV, 4) 'продажна цена со ддв
                            DG.Rows(Row).Cells(20).Value = NUmDec2(M_Prod_IznosSoDDV, 4) 'продажен износ вкупно со ддв
                            DG.Rows(Row).Cells(21).Value = NUmDec2(M_DDVEdinCena_Izlez, 4) 'дДВ ед цена излез 
                            DG.Rows(Row).Cells(22).Value = NUmDec2(M_DDV_Iznos_Izlez, 4) 'ДДВ Износ излез
                            ' Only a margin in money below zero turns cells 16 to 22 salmon; a
                            ' margin of exactly zero counts as gray. Cells outside 16 to 22 keep
                            ' their colour.
                            If M_Marza_Den < 0 Then
                                DG.Rows(Row).Cells(16).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(17).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(18).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(19).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(20).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(21).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(22).Style.BackColor = Color.LightSalmon
                            Else
                                DG.Rows(Row).Cells(16).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(17).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(18).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(19).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(20).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(21).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(22).Style.BackColor = Color.LightGray
                            End If
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                    ' Here the rate comes from cell 15 instead of a dialog, and the entered price
                    ' in cell 5 is written back unchanged.
                    Case "660"
                        Try
                            M_Stapka_DDV = CDbl(DG.Rows(Row).Cells(15).Value)
                            M_cena_bez_DDV = CDbl(DG.Rows(Row).Cells(5).Value)
                            M_kolicina = CDbl(DG.Rows(Row).Cells(4).Value)
                            M_Rabatposto = CDbl(DG.Rows(Row).Cells(7).Value)
                            M_ProdCenaBezDDV = CDbl(DG.Rows(Row).Cells(30).Value)
                            M_Prod_CenaSODDV = CDbl(DG.Rows(Row).Cells(31).Value)
                            ' With price 100, quantity 10, discount 5 and rate 10, the discount is
                            ' 50 and the discounted unit price without VAT is (1000 − 50) / 10 =
                            ' 95.
                            M_Rabatden = M_cena_bez_DDV * M_kolicina * M_Rabatposto / 100
                            M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            M_Edin_Cena_Bez_DDV = ((M_cena_bez_DDV * M_kolicina) - M_Rabatden) / M_kolicina
                            ' The price with VAT gets the same discount percent, so with rate 10 it
                            ' is 110 × 0.95 = 104.5, and the line amounts below are 950
                            ' and 1045.
                            M_edin_cena_So_DDV = M_Cena_SO_DDV * (1 - M_Rabatposto / 100)
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                            M_Iznos_So_DDV = M_edin_cena_So_DDV * M_kolicina
                            ' Incoming VAT is taken on the discounted unit price: 95 × 0.10 = 9.5
                            ' per unit and 95 for quantity 10. 95 plus 9.5 matches the 104.5 unit
                            ' price with VAT.
                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' Under setting 0, outgoing VAT is written as zero for both prefixes.
                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0
                            ' The same markup rule applies here. With sale price 150, the margin
                            ' is 150 − 95 = 55, or 5500 / 95 ≈ 57.8947 percent.
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
                            DG.Rows(Row).Cells(4).Value = NUmDec2(M_kolicina, 4) 'Кол
                            DG.Rows(Row).Cells(5).Value = NUmDec2(M_cena_bez_DDV, 4) 'Цена без ДДВ
                            DG.Rows(Row).Cells(6).Value = NUmDec2(M_Cena_SO_DDV, 4) 'Цена со ДДВ
                            DG.Rows(Row).Cells(7).Value = NUmDec2(M_Rabatposto, 4) ' %рабат
                            DG.Rows(Row).Cells(8).Value = NUmDec2(M_Rabatden, 4) 'Рабат во ден
                            DG.Rows(Row).Cells(9).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4) 'Ед.цена без ДДВ
                            DG.Rows(Row).Cells(10).Value = NUmDec2(M_edin_cena_So_DDV, 4) 'Ед.цена со ДДВ
                            DG.Rows(Row).Cells(11).Value = NUmDec2(M_Iznos_BezDDV, 4) 'Износ без ДДВ
                            DG.Rows(Row).Cells(12).Value = NUmDec2(M_Iznos_So_DDV, 4) 'Износ со ДДВ
                            DG.Rows(Row).Cells(13).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4) 'Ед.цена ДДВ Влез
                            DG.Rows(Row).Cells(14).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4) 'Износ ДДВ Влез
                            DG.Rows(Row).Cells(16).Value = NUmDec2(M_Marza_Pos, 4) 'маржа %
                            DG.Rows(Row).Cells(17).Value = NUmDec2(M_Marza_Den, 4) 'маржа во ден
                            DG.Rows(Row).Cells(18).Value = NUmDec2(M_ProdCenaBezDDV, 4) 'продажна цена без ддв
                            DG.Rows(Row).Cells(19).Value = NUmDec2(M_Prod_CenaSODDV, 4) 'продажна цена со ддв
                            DG.Rows(Row).Cells(20).Value = NUmDec2(M_Prod_IznosSoDDV, 4) 'продажен износ вкупно со ддв
                            DG.Rows(Row).Cells(21).Value = NUmDec2(M_DDVEdinCena_Izlez, 4) 'ддв ед цена излез
                            DG.Rows(Row).Cells(22).Value = NUmDec2(M_DDV_Iznos_Izlez, 4) 'ддв Износ излез
                            ' The colouring follows the same rule as the "663" branch, keyed only
                            ' on the margin in money.
                            If M_Marza_Den < 0 Then
                                DG.Rows(Row).Cells(16).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(17).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(18).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(19).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(20).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(21).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(22).Style.BackColor = Color.LightSalmon
                            Else
                                DG.Rows(Row).Cells(16).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(17).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(18).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(19).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(20).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(21).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(22).Style.BackColor = Color.LightGray
                            End If
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                End Select
            ' Under setting 1, both prefixes read the rate from cell 15. Only "663" consults
            ' Opt_Dob_ddv and derives outgoing VAT from the sale prices.
            Case 1
                If Pr1 = Nothing Then Exit Sub
                Select Case Pr1.Substring(0, 3)
                    Case "663"
                        Try

                            ' All inputs are read before any cell is written, so a cell that CDbl
                            ' cannot convert ends the branch with a message and leaves the row
                            ' unchanged.
                            M_Stapka_DDV = CDbl(DG.Rows(Row).Cells(15).Value)
                            M_cena_bez_DDV = CDbl(DG.Rows(Row).Cells(5).Value)
                            M_kolicina = CDbl(DG.Rows(Row).Cells(4).Value)
                            M_Rabatposto = CDbl(DG.Rows(Row).Cells(7).Value)
                            M_ProdCenaBezDDV = CDbl(DG.Rows(Row).Cells(30).Value)
                            M_Prod_CenaSODDV = CDbl(DG.Rows(Row).Cells(31).Value)
                            M_Rabatden = M_cena_bez_DDV * M_kolicina * M_Rabatposto / 100

                            If Opt_Dob_ddv.Value = 1 Then
                                'Se dobiva so ddv
                                M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            Else
                                M_Cena_SO_DDV = M_cena_bez_DDV
                            End If
                            ' The unit price without VAT is discounted the same way whatever the
                            ' option: 100 at 5 percent gives 95.
                            M_Edin_Cena_Bez_DDV = ((M_cena_bez_DDV * M_kolicina) - M_Rabatden) / M_kolicina
                            ' When the option is not 1, this equals the unit price without VAT, so
                            ' 100 at 5 percent gives 95 in both columns. At option 1 and rate 18
                            ' it is 118 × 0.95 = 112.1.
                            M_edin_cena_So_DDV = M_Cena_SO_DDV * (1 - M_Rabatposto / 100)
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                            M_Iznos_So_DDV = M_edin_cena_So_DDV * M_kolicina
                            If Opt_Dob_ddv.Value = 1 Then
                                M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            Else
                                M_DDV_Ed_Cena_Vlezen = 0
                            End If
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' Outgoing VAT per unit is the difference between cells 31 and 30, not
                            ' a product of the rate. With 177 and 150 it is 27, and 270 for
                            ' quantity 10.
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            ' The margin ignores VAT on both sides: with sale price 150 and unit
                            ' cost 95 it is 55, or about 57.8947 percent.
                            M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
                            DG.Rows(Row).Cells(4).Value = NUmDec2(M_kolicina, 4) 'Кол
                            DG.Rows(Row).Cells(5).Value = NUmDec2(M_cena_bez_DDV, 4) 'Цена без ДДВ
                            DG.Rows(Row).Cells(6).Value = NUmDec2(M_Cena_SO_DDV, 4) 'Цена со ДДВ
                            DG.Rows(Row).Cells(7).Value = NUmDec2(M_Rabatposto, 4) ' %рабат
                            DG.Rows(Row).Cells(8).Value = NUmDec2(M_Rabatden, 4) 'Рабат во ден
                            DG.Rows(Row).Cells(9).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4) 'Ед.цена без ДДВ 
                            DG.Rows(Row).Cells(10).Value = NUmDec2(M_edin_cena_So_DDV, 4) 'Ед.цена со ДДВ
                            DG.Rows(Row).Cells(11).Value = NUmDec2(M_Iznos_BezDDV, 4) 'Износ без ДДВ
                            DG.Rows(Row).Cells(12).Value = NUmDec2(M_Iznos_So_DDV, 4) 'Износ со ДДВ
                            DG.Rows(Row).Cells(13).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4) 'Ед.цена ДДВ Влез
                            DG.Rows(Row).Cells(14).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4) 'Износ ДДВ Влез
                            DG.Rows(Row).Cells(16).Value = NUmDec2(M_Marza_Pos, 4) 'маржа %
                            DG.Rows(Row).Cells(17).Value = NUmDec2(M_Marza_Den, 4) 'маржа во ден
                            DG.Rows(Row).Cells(18).Value = NUmDec2(M_ProdCenaBezDDV, 4) 'продажна цена без ддв
                            DG.Rows(Row).Cells(19).Value = NUmDec2(M_Prod_CenaSODDV, 4) 'продажна цена со ддв
                            DG.Rows(Row).Cells(20).Value = NUmDec2(M_Prod_IznosSoDDV, 4) 'продажен износ вкупно со ддв
                            DG.Rows(Row).Cells(21).Value = NUmDec2(M_DDVEdinCena_Izlez, 4) 'ддв ед цена излез
                            DG.Rows(Row).Cells(22).Value = NUmDec2(M_DDV_Iznos_Izlez, 4) 'ддв Износ излез
                            ' This branch uses the same salmon and gray rule on cells 16 to 22 as
                            ' the others.
                            If M_Marza_Den < 0 Then
                                DG.Rows(Row).Cells(16).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(17).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(18).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(19).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(20).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(21).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(22).Style.BackColor = Color.LightSalmon
                            Else
                                DG.Rows(Row).Cells(16).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(17).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(18).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(19).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(20).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(21).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(22).Style.BackColor = Color.LightGray
                            End If

                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try
                    ' The arithmetic here matches the "660" branch under setting 0: Opt_Dob_ddv is
                    ' not consulted, and outgoing VAT is written as zero.
                    Case "660"
                        Try
                            M_Stapka_DDV = CDbl(DG.Rows(Row).Cells(15).Value)
                            M_cena_bez_DDV = CDbl(DG.Rows(Row).Cells(5).Value)
                            M_kolicina = CDbl(DG.Rows(Row).Cells(4).Value)
                            M_Rabatposto = CDbl(DG.Rows(Row).Cells(7).Value)
                            M_ProdCenaBezDDV = CDbl(DG.Rows(Row).Cells(30).Value)
                            M_Prod_CenaSODDV = CDbl(DG.Rows(Row).Cells(31).Value)
                            M_Rabatden = M_cena_bez_DDV * M_kolicina * M_Rabatposto / 100
                            ' VAT is always added to the price here. With price 100 and rate 10,
                            ' cell 6 gets 110.
                            M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            M_Edin_Cena_Bez_DDV = ((M_cena_bez_DDV * M_kolicina) - M_Rabatden) / M_kolicina
                            M_edin_cena_So_DDV = M_Cena_SO_DDV * (1 - M_Rabatposto / 100)
                            M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                            M_Iznos_So_DDV = M_edin_cena_So_DDV * M_kolicina
                            M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                            M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' Outgoing VAT stays zero even though cells 30 and 31 are read. Cells
                            ' 21 and 22 therefore differ from the "663" branch for the same
                            ' inputs.
                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
                            DG.Rows(Row).Cells(4).Value = NUmDec2(M_kolicina, 4) 'Кол
                            DG.Rows(Row).Cells(5).Value = NUmDec2(M_cena_bez_DDV, 4) 'Цена без ДДВ
                            DG.Rows(Row).Cells(6).Value = NUmDec2(M_Cena_SO_DDV, 4) 'Цена со ДДВ
                            DG.Rows(Row).Cells(7).Value = NUmDec2(M_Rabatposto, 4) ' %рабат
                            DG.Rows(Row).Cells(8).Value = NUmDec2(M_Rabatden, 4) 'Рабат во ден
                            DG.Rows(Row).Cells(9).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4) 'Ед.цена без ДДВ
                            DG.Rows(Row).Cells(10).Value = NUmDec2(M_edin_cena_So_DDV, 4) 'Ед.цена со ДДВ
                            DG.Rows(Row).Cells(11).Value = NUmDec2(M_Iznos_BezDDV, 4) 'Износ без ДДВ
                            DG.Rows(Row).Cells(12).Value = NUmDec2(M_Iznos_So_DDV, 4) 'Износ со ДДВ
                            DG.Rows(Row).Cells(13).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4) 'Ед.цена ДДВ Влез
                            DG.Rows(Row).Cells(14).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4) 'Износ ДДВ Влез
                            DG.Rows(Row).Cells(16).Value = NUmDec2(M_Marza_Pos, 4) 'маржа %
                            DG.Rows(Row).Cells(17).Value = NUmDec2(M_Marza_Den, 4) 'маржа во ден
                            DG.Rows(Row).Cells(18).Value = NUmDec2(M_ProdCenaBezDDV, 4) 'продажна цена без ддв
                            DG.Rows(Row).Cells(19).Value = NUmDec2(M_Prod_CenaSODDV, 4) 'продажна цена со ддв
                            DG.Rows(Row).Cells(20).Value = NUmDec2(M_Prod_IznosSoDDV, 4) 'продажен износ вкупно со ддв
                            DG.Rows(Row).Cells(21).Value = NUmDec2(M_DDVEdinCena_Izlez, 4) 'ддв ед цена излез 
                            DG.Rows(Row).Cells(22).Value = NUmDec2(M_DDV_Iznos_Izlez, 4) 'ддв Износ излез
                            ' Cells 16 to 22 turn salmon only for a negative margin in money.
                            If M_Marza_Den < 0 Then
                                DG.Rows(Row).Cells(16).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(17).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(18).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(19).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(20).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(21).Style.BackColor = Color.LightSalmon
                                DG.Rows(Row).Cells(22).Style.BackColor = Color.LightSalmon
                            Else
                                DG.Rows(Row).Cells(16).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(17).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(18).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(19).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(20).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(21).Style.BackColor = Color.LightGray
                                DG.Rows(Row).Cells(22).Style.BackColor = Color.LightGray
                            End If
                        Catch ex As Exception
                            ' An exception during the write phase leaves the cells already written
                            ' in place. Only the cells after the failing one keep their old
                            ' values.
                            MsgBox(ex.Message)
                        End Try
                End Select
        End Select
    End Sub

End Class
