' Recalculates the sale-side figures of one line in the grid DG from its quantity, unit cost,
' gross sale price and VAT rate. It produces the net sale price, line gross amount, unit and line
' VAT, and margin in money and percent, writes them to columns 16 to 22, and shades them salmon
' when the money margin is negative and grey otherwise. All intermediate values live in form-level
' M_ fields, so each step reads what the step before left there. In BUTIK mode the edited row's
' gross price is then carried to every row sharing its numeric key in column 32. Outside BUTIK
' mode the VAT treatment depends on Firma_EdbMK and on whether Par_Pr1 starts with 663.
Option Compare Text
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing
Imports Infragistics.Win.UltraWinGrid
Partial Public Class MatEX_PLT_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes the grid row index to recalculate and passes it straight to DG.Item as the row
    ''' argument. Columns 4, 9, 15 and 19 are inputs. Column 19 is also written back in NUmDec2 form
    ''' with the other results, so the stored gross price matches the derived columns.
    ''' </summary>
    Sub Matematika_DDVMK_19_PLT(ByVal row As Object)
        ' Under Option Compare Text this comparison ignores case, so a setting of butik also takes
        ' the BUTIK path.
        If My.Settings.Prg_llojProgrami = "BUTIK" Then
            ' The key is read before any cell is written so the second pass can find every row
            ' sharing it. An empty cell gives an empty key, which no numeric cell in the second
            ' pass can equal, so such a row links to nothing.
            Dim pr1 As String = NotNull(DG.Item(32, row).Value, "")

            ' In BUTIK mode the column 15 rate is used only when Firma_EdbMK is 1. For any other
            ' value the rate is 0, so the net price equals the gross price and both VAT columns
            ' come out 0.
            If My.Settings.Firma_EdbMK = 1 Then
                M_Stapka_DDV = NotNUmber(DG.Item(15, row).Value, 0)
            Else
                M_Stapka_DDV = 0
            End If

            ' CDbl throws on an empty or non-numeric cell. The Catch then skips the remaining
            ' writes for this row and the second pass.
            Try
                M_kolicina = CDbl(DG.Item(4, row).Value)
                M_Edin_Cena_Bez_DDV = CDbl(DG.Item(9, row).Value)
                M_Prod_CenaSODDV = CDbl(DG.Item(19, row).Value)
                ' Backs the net price out of the VAT-inclusive one. Example: gross 118 at rate 18
                ' gives 118 / 1.18 = 100 net and 18 VAT per unit. With quantity 3 the line amount
                ' is 354 and the line VAT is 54.
                M_ProdCenaBezDDV = M_Prod_CenaSODDV / ((M_Stapka_DDV / 100) + 1)
                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                ' Margin is the net sale price minus the unit cost from column 9. Continuing the
                ' example, a cost of 80 gives a margin of 20.
                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                ' The percentage is recomputed only for a positive cost; with cost 80 it is (10000
                ' - 8000) / 80 = 25. For a zero or negative cost the shared field keeps the value
                ' from the previous calculation, and that value is what column 16 receives.
                If M_Edin_Cena_Bez_DDV > 0 Then
                    M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
                Else
                End If

                ' Every result goes through NUmDec2 with 4. Rounding happens only at write time,
                ' so the M_ fields keep full precision for the second pass.
                DG.Item(16, row).Value = NUmDec2(M_Marza_Pos, 4)
                DG.Item(17, row).Value = NUmDec2(M_Marza_Den, 4)
                DG.Item(18, row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                DG.Item(19, row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                DG.Item(20, row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                DG.Item(21, row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                DG.Item(22, row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)


                ' A negative money margin marks all seven result cells salmon. Any other result
                ' resets them to grey, so a row that was salmon clears once its price or cost
                ' changes.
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
                Exit Sub
            End Try

            ' This second pass relies on M_Prod_CenaSODDV and M_Stapka_DDV still holding the
            ' edited row's values, so it must stay after the first pass. It spreads that one gross
            ' price to every row with the same key, using each row's own quantity and cost. The
            ' edited row itself is visited again if its key is numeric.
            Try
                For i = 0 To DG.Rows.Count - 1
                    ' Rows whose column 32 is empty or non-numeric are skipped. Only numeric keys
                    ' ever link rows together.
                    If IsNumeric(DG.Item(32, i).Value) Then

                        ' The key is compared as text, case-insensitively because of Option
                        ' Compare Text.
                        If NotNull(DG.Item(32, i).Value, "") = pr1 Then

                            ' CDbl is used here too, so an empty or non-numeric quantity or cost
                            ' in any matching row throws and sends the whole pass to the Catch
                            ' below.
                            M_kolicina = CDbl(DG.Item(4, i).Value)
                            M_Edin_Cena_Bez_DDV = CDbl(DG.Item(9, i).Value)
                            ' The gross price comes from the edited row, not from column 19 of row
                            ' i. Take a row with quantity 2 and cost 90 at the 118 and 18%
                            ' example: it gets net 100, amount 236, VAT 36, margin 10 and
                            ' percentage (10000 - 9000) / 90, about 11.11.
                            M_ProdCenaBezDDV = M_Prod_CenaSODDV / ((M_Stapka_DDV / 100) + 1)
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            If M_Edin_Cena_Bez_DDV > 0 Then
                                M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
                            Else
                            End If

                            ' Only this pass writes column 4, storing the quantity back in NUmDec2
                            ' form. The first pass never writes column 4.
                            DG.Item(4, i).Value = NUmDec2(M_kolicina, 4)
                         
                            DG.Item(16, i).Value = NUmDec2(M_Marza_Pos, 4)
                            DG.Item(17, i).Value = NUmDec2(M_Marza_Den, 4)
                            DG.Item(18, i).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                            ' This writes the shared gross price into each matching row's column
                            ' 19, so after this pass all linked rows show the same sale price.
                            DG.Item(19, i).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            DG.Item(20, i).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                            DG.Item(21, i).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            DG.Item(22, i).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)

                            If M_Marza_Den < 0 Then
                                DG.Item(16, i).Style.BackColor = Color.LightSalmon
                                DG.Item(17, i).Style.BackColor = Color.LightSalmon
                                DG.Item(18, i).Style.BackColor = Color.LightSalmon
                                DG.Item(19, i).Style.BackColor = Color.LightSalmon
                                DG.Item(20, i).Style.BackColor = Color.LightSalmon
                                DG.Item(21, i).Style.BackColor = Color.LightSalmon
                                DG.Item(22, i).Style.BackColor = Color.LightSalmon
                            Else
                                DG.Item(16, i).Style.BackColor = Color.LightGray
                                DG.Item(17, i).Style.BackColor = Color.LightGray
                                DG.Item(18, i).Style.BackColor = Color.LightGray
                                DG.Item(19, i).Style.BackColor = Color.LightGray
                                DG.Item(20, i).Style.BackColor = Color.LightGray
                                DG.Item(21, i).Style.BackColor = Color.LightGray
                                DG.Item(22, i).Style.BackColor = Color.LightGray
                            End If

                        End If
                    End If
                Next
            Catch ex As Exception
                ' An exception anywhere in the second pass lands here. Every matching row,
                ' including rows already recalculated before the failure, gets its seven result
                ' columns set to 0 and shaded salmon.
                For i = 0 To DG.Rows.Count - 1
                    If IsNumeric(DG.Item(32, i).Value) Then

                        If NotNull(DG.Item(32, i).Value, "") = pr1 Then

                            DG.Item(16, i).Value = 0
                            DG.Item(17, i).Value = 0
                            DG.Item(18, i).Value = 0
                            DG.Item(19, i).Value = 0
                            DG.Item(20, i).Value = 0
                            DG.Item(21, i).Value = 0
                            DG.Item(22, i).Value = 0


                            DG.Item(16, i).Style.BackColor = Color.LightSalmon
                            DG.Item(17, i).Style.BackColor = Color.LightSalmon
                            DG.Item(18, i).Style.BackColor = Color.LightSalmon
                            DG.Item(19, i).Style.BackColor = Color.LightSalmon
                            DG.Item(20, i).Style.BackColor = Color.LightSalmon
                            DG.Item(21, i).Style.BackColor = Color.LightSalmon
                            DG.Item(22, i).Style.BackColor = Color.LightSalmon

                        End If
                    End If
                Next
            End Try


        Else
            ' Outside BUTIK mode the branch is chosen by Firma_EdbMK; values other than 0 and 1
            ' leave the row untouched. Inputs are read with NotNUmber defaulting to 0, and each
            ' Try has an empty Catch, so a failure keeps whatever cells were already written.
            Select Case My.Settings.Firma_EdbMK
                Case 0 ' Како продажна цена се зема набавната цена + маржа
                    ' An empty Par_Pr1 also exits here, because VB string comparison with = treats
                    ' Nothing and the empty string as equal.
                    If Par_Pr1 = Nothing Then Exit Sub
                    ' A Par_Pr1 starting with 663 selects the branch that computes output VAT at
                    ' the column 15 rate. Any other prefix takes the branch below, where both VAT
                    ' columns are forced to 0.
                    If Par_Pr1.Substring(0, 3) = "663" Then
                        Try
                            ' With NotNUmber, an empty rate makes gross and net equal, and an
                            ' empty cost makes the margin equal to the net price. An empty cost
                            ' also leaves the percentage unchanged.
                            M_Stapka_DDV = NotNUmber(DG.Item(15, row).Value, 0)
                            M_kolicina = NotNUmber(DG.Item(4, row).Value, 0)
                            M_Edin_Cena_Bez_DDV = NotNUmber(DG.Item(9, row).Value, 0)
                            M_Prod_CenaSODDV = NotNUmber(DG.Item(19, row).Value, 0)
                            ' The derivations here match the BUTIK first pass. Only the defaulting
                            ' of empty inputs differs: they become 0 instead of throwing.
                            M_ProdCenaBezDDV = M_Prod_CenaSODDV / ((M_Stapka_DDV / 100) + 1)
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            If M_Edin_Cena_Bez_DDV > 0 Then
                                M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
                            Else
                            End If

                            DG.Item(16, row).Value = NUmDec2(M_Marza_Pos, 4)
                            DG.Item(17, row).Value = NUmDec2(M_Marza_Den, 4)
                            DG.Item(18, row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                            DG.Item(19, row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            DG.Item(20, row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                            DG.Item(21, row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            DG.Item(22, row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)
                            ' Shading follows the same rule as in BUTIK mode: salmon for a
                            ' negative money margin and grey otherwise, across columns 16 to 22.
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
                        Try
                            ' This non-663 branch of Case 0 reads the same three inputs. The gross
                            ' price then depends on Prg_Odluka_Zadolzenie.
                            M_Stapka_DDV = NotNUmber(DG.Item(15, row).Value, 0)
                            M_kolicina = NotNUmber(DG.Item(4, row).Value, 0)
                            M_Edin_Cena_Bez_DDV = NotNUmber(DG.Item(9, row).Value, 0)
                            ' With Prg_Odluka_Zadolzenie nonzero, column 19 is not read, so
                            ' M_Prod_CenaSODDV is derived from the unit cost. The message
                            ' is also shown on every recalculation of the row.
                            If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                                M_Prod_CenaSODDV = NotNUmber(DG.Item(19, row).Value, 0)
                            Else
                                ' _gjuha selects the message language. For a language other than
                                ' mk or sq no message is shown, but the price is still derived
                                ' from cost.
                                Select Case _gjuha()
                                    Case "mk"
                                        MsgBox("Во Податоци на Субјектот имате одбрано Евиденција на Продазни цени по Набавни Цени, затоа нее можно да додадете Маржа.!!!",
                                               vbCritical, "ВНИМАНИЕ !!!!")
                                        'Тука се прикажува порака дека ако во податоци на субјетот е одбрано да се евидентира набавна + маржа, тогаш има неконзистентност
                                        'доколку е евиденција на продажни цени по набавни цени.
                                        ' Па затоа нема можно да се додаде маржа
                                    Case "sq"
                                        MsgBox("Te të dhënat e Subjektit keni Vendosur që Çmimet shitëse të mbahen si çmimet Furnizuese, Prandaj nuk është e mundur Vendosja e Marzhës.!!!",
                                            vbCritical, "KUJDES  !!!!")
                                End Select
                                ' Example: cost 100 at rate 18 gives gross 118. The next step
                                ' turns that back into net 100, so the margin is 0 and the
                                ' percentage is 0.
                                M_Prod_CenaSODDV = M_Edin_Cena_Bez_DDV * ((M_Stapka_DDV / 100) + 1)
                            End If
                            ' The net price is still the gross divided by (1 + rate/100), even
                            ' though the VAT columns below are written as 0.
                            M_ProdCenaBezDDV = M_Prod_CenaSODDV / ((M_Stapka_DDV / 100) + 1)
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' Columns 21 and 22 are always 0 for non-663 accounts, whatever the
                            ' column 15 rate.
                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            If M_Edin_Cena_Bez_DDV > 0 Then
                                M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
                            Else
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
                Case 1 ' Како Продажна цена се зема набавна цена 
                    If Par_Pr1 = Nothing Then Exit Sub
                    ' Case 1 repeats the Case 0 split on the 663 prefix. Its non-663 branch always
                    ' reads the gross price from column 19, with no Prg_Odluka_Zadolzenie check or
                    ' message.
                    If Par_Pr1.Substring(0, 3) = "663" Then
                        Try
                            M_Stapka_DDV = NotNUmber(DG.Item(15, row).Value, 0)
                            M_kolicina = NotNUmber(DG.Item(4, row).Value, 0)
                            M_Edin_Cena_Bez_DDV = NotNUmber(DG.Item(9, row).Value, 0)
                            ' The gross price is read from column 19 as entered, and each figure
                            ' is derived from it the same way as in Case 0.
                            M_Prod_CenaSODDV = NotNUmber(DG.Item(19, row).Value, 0)
                            M_ProdCenaBezDDV = M_Prod_CenaSODDV / ((M_Stapka_DDV / 100) + 1)
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                            M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            If M_Edin_Cena_Bez_DDV > 0 Then
                                M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
                            Else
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
                                ' The Select ends after this block, so leaving here skips no
                                ' further work. The salmon shading is the final state of the row.
                                Exit Sub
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
                        Try
                            M_Stapka_DDV = NotNUmber(DG.Item(15, row).Value, 0)
                            M_kolicina = NotNUmber(DG.Item(4, row).Value, 0)
                            M_Edin_Cena_Bez_DDV = NotNUmber(DG.Item(9, row).Value, 0)
                            ' The gross price comes straight from column 19 here, so an empty cell
                            ' gives 0 for every derived price and a negative margin equal to minus
                            ' the cost.
                            M_Prod_CenaSODDV = NotNUmber(DG.Item(19, row).Value, 0)
                            M_ProdCenaBezDDV = M_Prod_CenaSODDV / ((M_Stapka_DDV / 100) + 1)
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                            ' As in Case 0, the VAT columns are 0 for non-663 accounts, while the
                            ' net price is still backed out of the gross using the column 15 rate.
                            M_DDVEdinCena_Izlez = 0
                            M_DDV_Iznos_Izlez = 0
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                            If M_Edin_Cena_Bez_DDV > 0 Then
                                M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
                            Else
                            End If

                            DG.Item(16, row).Value = NUmDec2(M_Marza_Pos, 4)
                            DG.Item(17, row).Value = NUmDec2(M_Marza_Den, 4)
                            DG.Item(18, row).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                            DG.Item(19, row).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                            DG.Item(20, row).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                            DG.Item(21, row).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                            DG.Item(22, row).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)
                            ' A negative margin shades the row salmon and returns immediately. Any
                            ' other margin shades it grey.
                            If M_Marza_Den < 0 Then
                                DG.Item(16, row).Style.BackColor = Color.LightSalmon
                                DG.Item(17, row).Style.BackColor = Color.LightSalmon
                                DG.Item(18, row).Style.BackColor = Color.LightSalmon
                                DG.Item(19, row).Style.BackColor = Color.LightSalmon
                                DG.Item(20, row).Style.BackColor = Color.LightSalmon
                                DG.Item(21, row).Style.BackColor = Color.LightSalmon
                                DG.Item(22, row).Style.BackColor = Color.LightSalmon
                                Exit Sub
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
            End Select '(My.Settings.Firma_EdbMK)
        End If

    End Sub

 
End Class 'End Of Class MatEX_PLT_Stavki
