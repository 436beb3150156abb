' Recalculates the sale-side figures for one row of DG. It reads the VAT rate, quantity, unit cost
' and sale price without VAT from columns 15, 4, 9 and 18. From these it derives the price with
' VAT, the line total, output VAT per unit and per line, and the margin in money and as a percent.
' It writes those back to columns 16 to 22 and colours them by the sign of the margin.
' Matematika_DDVMK_18 is the entry point: it sends document type "663444" to
' Matematika_DDVMK_18_Prenos and every other type to matematika_ddvMK_18_PLT. The M_ values are
' not locals, so each call overwrites them, and one that is not reassigned keeps its previous
' value.
Option Compare Text

Partial Public Class MatEX_PLT_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chooses one of four branches from Firma_EdbMK (0 or 1) and whether Par_Pr1 starts with
    ''' "663". Any other setting value leaves the row untouched. The two "663" branches are
    ''' identical, and the non-663 branches differ only by Case 1's check of Prg_Odluka_Zadolzenie.
    ''' </summary>
    Public Sub matematika_ddvMK_18_PLT(ByVal row As Integer)
        ' Firma_EdbMK is read on every call, so a changed setting takes effect at the next
        ' recalculation of any row.
        Select Case My.Settings.Firma_EdbMK
            Case 0 '''Без Маржа
                ' VB compares a string with Nothing as if it were "", so an empty Par_Pr1 skips
                ' the row just like a null one.
                If Par_Pr1 <> Nothing Then
                    '''разубавка
                    If Par_Pr1.Substring(0, 3) = "663" Then
                        ' Reading, computing, writing and colouring all sit in this Try. An
                        ' exception is swallowed, so cells written before it keep their new values
                        ' and the rest keep their old ones.
                        Try
                            M_Stapka_DDV = NotNUmber(DG.Item(15, row).Value, 0)
                            M_kolicina = NotNUmber(DG.Item(4, row).Value, 0)
                            M_Edin_Cena_Bez_DDV = NotNUmber(DG.Item(9, row).Value, 0)
                            M_ProdCenaBezDDV = NotNUmber(DG.Item(18, row).Value, 0)
                            ' Worked example: a sale price of 100 at rate 18 gives 100*18/100+100
                            ' = 118. With quantity 5, the line total written to column 20 is 590.
                            M_Prod_CenaSODDV = M_ProdCenaBezDDV * M_Stapka_DDV / 100 + M_ProdCenaBezDDV
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' Output VAT per unit is the gross price minus the net price: 118-100
                            ' = 18. Per line it is 18*5 = 90.
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                            ' With a unit cost of 80, the margin is 100-80 = 20, and the
                            ' percentage on cost is (10000-8000)/80 = 25.
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            ' The guard avoids dividing by zero. When the cost is 0 or less,
                            ' M_Marza_Pos is not recomputed and column 16 receives whatever value
                            ' it last held.
                            If M_Edin_Cena_Bez_DDV > 0 Then
                                M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV
                            End If
                            ' Column 18 is both an input and an output, so the typed sale price is
                            ' kept but rewritten through NUmDec2 with 4, like every other result
                            ' column.
                            DG.Item(16, row).Value = NUmDec2(M_Marza_Pos, 4)
                            DG.Item(17, row).Value = NUmDec2(M_Marza_Den, 4)
                            DG.Item(18, row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                            DG.Item(19, row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            DG.Item(20, row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                            DG.Item(21, row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            DG.Item(22, row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)
                            ' Columns 16 to 22 are coloured as a block: LightSalmon when the sale
                            ' price is below cost, LightGray otherwise, including a margin of
                            ' exactly zero.
                            If M_Marza_Den < 0 Then
                                DG.Item(16, row).Style.BackColor = Color.LightSalmon
                                DG.Item(17, row).Style.BackColor = Color.LightSalmon
                                DG.Item(18, row).Style.BackColor = Color.LightSalmon
                                DG.Item(19, row).Style.BackColor = Color.LightSalmon
                                DG.Item(20, row).Style.BackColor = Color.LightSalmon
                                DG.Item(21, row).Style.BackColor = Color.LightSalmon
                                DG.Item(22, row).Style.BackColor = Color.LightSalmon
                            Else
                                DG.Item(16, row).Style.BackColor = Color.LightGray
                                DG.Item(17, row).Style.BackColor = Color.LightGray
                                DG.Item(18, row).Style.BackColor = Color.LightGray
                                DG.Item(19, row).Style.BackColor = Color.LightGray
                                DG.Item(20, row).Style.BackColor = Color.LightGray
                                DG.Item(21, row).Style.BackColor = Color.LightGray
                                DG.Item(22, row).Style.BackColor = Color.LightGray
                            End If
                        Catch ex As Exception

                        End Try


                    Else
                        ''План
                        Try
                            ' Same inputs and the same price and margin formulas as the "663"
                            ' branch; only the output VAT differs.
                            M_Stapka_DDV = NotNUmber(DG.Item(15, row).Value, 0)
                            M_kolicina = NotNUmber(DG.Item(4, row).Value, 0)
                            M_Edin_Cena_Bez_DDV = NotNUmber(DG.Item(9, row).Value, 0)
                            M_ProdCenaBezDDV = NotNUmber(DG.Item(18, row).Value, 0)
                            M_Prod_CenaSODDV = M_ProdCenaBezDDV * M_Stapka_DDV / 100 + M_ProdCenaBezDDV
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' In this branch columns 21 and 22 are always written as zero, even
                            ' though column 19 still adds VAT to the price and column 20 totals
                            ' that gross price.
                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            If M_Edin_Cena_Bez_DDV > 0 Then
                                M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV
                            End If
                            DG.Item(16, row).Value = NUmDec2(M_Marza_Pos, 4)
                            DG.Item(17, row).Value = NUmDec2(M_Marza_Den, 4)
                            DG.Item(18, row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                            DG.Item(19, row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            DG.Item(20, row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                            DG.Item(21, row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            DG.Item(22, row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)
                            If M_Marza_Den < 0 Then
                                DG.Item(16, row).Style.BackColor = Color.LightSalmon
                                DG.Item(17, row).Style.BackColor = Color.LightSalmon
                                DG.Item(18, row).Style.BackColor = Color.LightSalmon
                                DG.Item(19, row).Style.BackColor = Color.LightSalmon
                                DG.Item(20, row).Style.BackColor = Color.LightSalmon
                                DG.Item(21, row).Style.BackColor = Color.LightSalmon
                                DG.Item(22, row).Style.BackColor = Color.LightSalmon
                            Else
                                DG.Item(16, row).Style.BackColor = Color.LightGray
                                DG.Item(17, row).Style.BackColor = Color.LightGray
                                DG.Item(18, row).Style.BackColor = Color.LightGray
                                DG.Item(19, row).Style.BackColor = Color.LightGray
                                DG.Item(20, row).Style.BackColor = Color.LightGray
                                DG.Item(21, row).Style.BackColor = Color.LightGray
                                DG.Item(22, row).Style.BackColor = Color.LightGray
                            End If
                        Catch ex As Exception

                        End Try

                    End If
                End If
            ' In Case 1 the "663" branch matches Case 0 line for line, so a change to one of these
            ' formulas must be made in both places.
            Case 1 '''Маржа
                If Par_Pr1 <> Nothing Then
                    '''разубавка
                    If Par_Pr1.Substring(0, 3) = "663" Then
                        Try
                            M_Stapka_DDV = NotNUmber(DG.Item(15, row).Value, 0)
                            M_kolicina = NotNUmber(DG.Item(4, row).Value, 0)
                            M_Edin_Cena_Bez_DDV = NotNUmber(DG.Item(9, row).Value, 0)
                            M_ProdCenaBezDDV = NotNUmber(DG.Item(18, row).Value, 0)
                            M_Prod_CenaSODDV = M_ProdCenaBezDDV * M_Stapka_DDV / 100 + M_ProdCenaBezDDV
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            If M_Edin_Cena_Bez_DDV > 0 Then
                                M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV
                            End If
                            DG.Item(16, row).Value = NUmDec2(M_Marza_Pos, 4)
                            DG.Item(17, row).Value = NUmDec2(M_Marza_Den, 4)
                            DG.Item(18, row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                            DG.Item(19, row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            DG.Item(20, row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                            DG.Item(21, row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            DG.Item(22, row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)
                            If M_Marza_Den < 0 Then
                                DG.Item(16, row).Style.BackColor = Color.LightSalmon
                                DG.Item(17, row).Style.BackColor = Color.LightSalmon
                                DG.Item(18, row).Style.BackColor = Color.LightSalmon
                                DG.Item(19, row).Style.BackColor = Color.LightSalmon
                                DG.Item(20, row).Style.BackColor = Color.LightSalmon
                                DG.Item(21, row).Style.BackColor = Color.LightSalmon
                                DG.Item(22, row).Style.BackColor = Color.LightSalmon
                            Else
                                DG.Item(16, row).Style.BackColor = Color.LightGray
                                DG.Item(17, row).Style.BackColor = Color.LightGray
                                DG.Item(18, row).Style.BackColor = Color.LightGray
                                DG.Item(19, row).Style.BackColor = Color.LightGray
                                DG.Item(20, row).Style.BackColor = Color.LightGray
                                DG.Item(21, row).Style.BackColor = Color.LightGray
                                DG.Item(22, row).Style.BackColor = Color.LightGray
                            End If
                        Catch ex As Exception

                        End Try


                    Else
                        ''План
                        Try
                            M_Stapka_DDV = NotNUmber(DG.Item(15, row).Value, 0)
                            M_kolicina = NotNUmber(DG.Item(4, row).Value, 0)
                            M_Edin_Cena_Bez_DDV = NotNUmber(DG.Item(9, row).Value, 0)
                            ' Only this branch consults Prg_Odluka_Zadolzenie. A value of 0 keeps
                            ' the sale price from column 18, as in every other branch.
                            If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                                M_ProdCenaBezDDV = NotNUmber(DG.Item(18, row).Value, 0)
                            Else
                                ' For a non-zero setting, the message in Macedonian or Albanian
                                ' (chosen by _gjuha) says sale prices are kept at purchase prices,
                                ' so no margin can be added. Any other language shows no message
                                ' but still gets the override below.
                                Select Case _gjuha()
                                    Case "mk"
                                        MsgBox("Во Податоци на Субјектот имате одбрано Евиденција на Продазни цени по Набавни Цени, затоа нее можно да додадете Маржа.!!!", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                                    Case "sq"
                                        MsgBox("Te të dhënat e Subjektit keni Vendosur që Çmimet shitëse të mbahen si çmimet Furnizuese, Prandaj nuk është e mundur Vendosja e Marzhës.!!!", MsgBoxStyle.Critical, "KUJDES  !!!!")
                                End Select
                                ' Setting the price to the cost makes the money margin 0, and the
                                ' percentage 0 when the cost is positive, so the cells turn
                                ' LightGray. The message appears again on every recalculation of
                                ' such a row.
                                M_ProdCenaBezDDV = M_Edin_Cena_Bez_DDV
                            End If
                            ' From here on the formulas are those of the Case 0 plan branch,
                            ' working on whichever sale price was chosen above.
                            M_Prod_CenaSODDV = M_ProdCenaBezDDV * M_Stapka_DDV / 100 + M_ProdCenaBezDDV
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            If M_Edin_Cena_Bez_DDV > 0 Then
                                M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV
                            End If
                            ' The write order matches every other branch, so columns 16 to 22 mean
                            ' the same thing whichever branch ran.
                            DG.Item(16, row).Value = NUmDec2(M_Marza_Pos, 4)
                            DG.Item(17, row).Value = NUmDec2(M_Marza_Den, 4)
                            DG.Item(18, row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                            DG.Item(19, row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            DG.Item(20, row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                            DG.Item(21, row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            DG.Item(22, row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)
                            If M_Marza_Den < 0 Then
                                DG.Item(16, row).Style.BackColor = Color.LightSalmon
                                DG.Item(17, row).Style.BackColor = Color.LightSalmon
                                DG.Item(18, row).Style.BackColor = Color.LightSalmon
                                DG.Item(19, row).Style.BackColor = Color.LightSalmon
                                DG.Item(20, row).Style.BackColor = Color.LightSalmon
                                DG.Item(21, row).Style.BackColor = Color.LightSalmon
                                DG.Item(22, row).Style.BackColor = Color.LightSalmon
                            Else
                                DG.Item(16, row).Style.BackColor = Color.LightGray
                                DG.Item(17, row).Style.BackColor = Color.LightGray
                                DG.Item(18, row).Style.BackColor = Color.LightGray
                                DG.Item(19, row).Style.BackColor = Color.LightGray
                                DG.Item(20, row).Style.BackColor = Color.LightGray
                                DG.Item(21, row).Style.BackColor = Color.LightGray
                                DG.Item(22, row).Style.BackColor = Color.LightGray
                            End If
                        Catch ex As Exception

                        End Try

                    End If
                End If
        End Select

    End Sub
    ''' <summary>
    ''' Public entry point that picks the calculation for a row by Par_TipDok. Each path ends with
    ''' Exit Sub, so exactly one calculation runs per call.
    ''' </summary>
    Public Sub Matematika_DDVMK_18(ByVal Row As Integer)
        ' Only the exact type "663444" goes to the transfer calculation. Other types starting with
        ' "663" still reach the PLT routine, where the prefix test on Par_Pr1 decides.
        If Par_TipDok = "663444" Then '''пренос на разузбавка
            Matematika_DDVMK_18_Prenos(Row)
            Exit Sub
        Else

            ' Every other document type, including an empty Par_TipDok, uses the PLT calculation
            ' with the row index passed unchanged.
            matematika_ddvMK_18_PLT(Row)
            Exit Sub

        End If

    End Sub

End Class
