Option Compare Text
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinChart
Imports Infragistics.Win.UltraWinGrid
Imports System.Data.SqlClient
Partial Public Class MatEX_PLT_Stavki
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Forward calculation for one row. From cost (cell 9), quantity (cell 4), VAT rate (cell 15)
    ''' and margin percent (cell 16) it fills and colors cells 16 to 22. Firma_EdbMK must be 0 or 1;
    ''' any other value computes nothing. Case 1 repeats Case 0 step for step.
    ''' </summary>
    Public Sub Matematika_DDVMK_16(ByVal Row As Integer)
        ' The String is compared with numbers below, and with Option Strict off it is converted to
        ' a number. Non-numeric text raises InvalidCastException, which nothing here catches.
        Dim jazik As String = My.Settings.Firma_EdbMK

        Select Case jazik
            Case 0
                ' For a String, = Nothing is also true for an empty string, so both exit here. A
                ' value of one or two characters passes, and Substring on the next line then
                ' throws outside the Try.
                If Par_Pr1 = Nothing Then Exit Sub
                If Par_Pr1.Substring(0, 3) = "663" Then
                    ' Any exception in this block is swallowed. Cells written before it keep their
                    ' new values and the rest keep their old ones.
                    Try


                        M_Stapka_DDV = NotNUmber(DG.Rows(Row).Cells(15).Value, 0)
                        M_kolicina = NotNUmber(DG.Rows(Row).Cells(4).Value, 0)
                        M_Edin_Cena_Bez_DDV = NotNUmber(DG.Rows(Row).Cells(9).Value, 0)
                        M_Marza_Pos = NotNUmber(DG.Rows(Row).Cells(16).Value, 0)
                        ' Cost 100, margin 20, rate 18 and quantity 5 give sale price 120, with
                        ' VAT 141.6, total 708, unit VAT 21.6, VAT total 108 and margin amount 20.
                        M_ProdCenaBezDDV = (M_Edin_Cena_Bez_DDV * M_Marza_Pos / 100) + M_Edin_Cena_Bez_DDV
                        M_Prod_CenaSODDV = (M_ProdCenaBezDDV * M_Stapka_DDV / 100) + M_ProdCenaBezDDV
                        M_Prod_IznosSoDDV = (M_Prod_CenaSODDV * M_kolicina)
                        M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                        M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                        M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                        ' Cell 16 is both the margin input and an output, so the entered margin is
                        ' written back in the same format as the results.
                        DG.Rows(Row).Cells(16).Value = NUmDec2(M_Marza_Pos, 4)
                        DG.Rows(Row).Cells(17).Value = NUmDec2(M_Marza_Den, 4)
                        DG.Rows(Row).Cells(18).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                        DG.Rows(Row).Cells(19).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                        DG.Rows(Row).Cells(20).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                        DG.Rows(Row).Cells(21).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                        DG.Rows(Row).Cells(22).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)

                        ' Both branches set the color, so a row whose margin turns non-negative
                        ' loses its salmon highlight. With a positive cost the amount is negative
                        ' only when the margin percent is.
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

                    End Try
                Else


                    Try


                        M_Stapka_DDV = NotNUmber(DG.Rows(Row).Cells(15).Value, 0)
                        M_kolicina = NotNUmber(DG.Rows(Row).Cells(4).Value, 0)
                        M_Edin_Cena_Bez_DDV = NotNUmber(DG.Rows(Row).Cells(9).Value, 0)
                        ' When Prg_Odluka_Zadolzenie is not 0, the margin is forced to 0 and the
                        ' message is shown on every recalculation of the row, even if the margin
                        ' cell already held 0. A _gjuha value other than mk or sq shows no message
                        ' but still zeroes the margin.
                        If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                            M_Marza_Pos = NotNUmber(DG.Rows(Row).Cells(16).Value, 0)
                        Else
                            Select Case _gjuha()
                                Case "mk"
                                    MsgBox("Во Податоци на Субјектот имате одбрано Евиденција на Продазни цени по Набавни Цени, затоа нее можно да додадете Маржа.!!!", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                                Case "sq"
                                    MsgBox("Te të dhënat e Subjektit keni Vendosur që Çmimet shitëse të mbahen si çmimet Furnizuese, Prandaj nuk është e mundur Vendosja e Marzhës.!!!", MsgBoxStyle.Critical, "KUJDES  !!!!")
                            End Select
                            M_Marza_Pos = 0
                        End If

                        M_ProdCenaBezDDV = (M_Edin_Cena_Bez_DDV * M_Marza_Pos / 100) + M_Edin_Cena_Bez_DDV
                        M_Prod_CenaSODDV = (M_ProdCenaBezDDV * M_Stapka_DDV / 100) + M_ProdCenaBezDDV
                        M_Prod_IznosSoDDV = (M_Prod_CenaSODDV * M_kolicina)
                        ' Outside the 663 account no output VAT is recorded, though the price with
                        ' VAT still includes the rate. Cost 100, margin 0 and rate 18 give 118 in
                        ' cell 19 and 0 in cells 21 and 22.
                        M_DDVEdinCena_Izlez = 0
                        M_DDV_Iznos_Izlez = 0
                        M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                        DG.Rows(Row).Cells(16).Value = NUmDec2(M_Marza_Pos, 4)
                        DG.Rows(Row).Cells(17).Value = NUmDec2(M_Marza_Den, 4)
                        DG.Rows(Row).Cells(18).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                        DG.Rows(Row).Cells(19).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                        DG.Rows(Row).Cells(20).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                        DG.Rows(Row).Cells(21).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                        DG.Rows(Row).Cells(22).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)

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

                    End Try
                End If

            Case 1
                If Par_Pr1 = Nothing Then Exit Sub
                ' Same steps as Case 0.
                If Par_Pr1.Substring(0, 3) = "663" Then
                    Try


                        M_Stapka_DDV = NotNUmber(DG.Rows(Row).Cells(15).Value, 0)
                        M_kolicina = NotNUmber(DG.Rows(Row).Cells(4).Value, 0)
                        M_Edin_Cena_Bez_DDV = NotNUmber(DG.Rows(Row).Cells(9).Value, 0)
                        M_Marza_Pos = NotNUmber(DG.Rows(Row).Cells(16).Value, 0)
                        M_ProdCenaBezDDV = (M_Edin_Cena_Bez_DDV * M_Marza_Pos / 100) + M_Edin_Cena_Bez_DDV
                        M_Prod_CenaSODDV = (M_ProdCenaBezDDV * M_Stapka_DDV / 100) + M_ProdCenaBezDDV
                        M_Prod_IznosSoDDV = (M_Prod_CenaSODDV * M_kolicina)
                        M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                        M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                        M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                        DG.Rows(Row).Cells(16).Value = NUmDec2(M_Marza_Pos, 4)
                        DG.Rows(Row).Cells(17).Value = NUmDec2(M_Marza_Den, 4)
                        DG.Rows(Row).Cells(18).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                        DG.Rows(Row).Cells(19).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                        DG.Rows(Row).Cells(20).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                        DG.Rows(Row).Cells(21).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                        DG.Rows(Row).Cells(22).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)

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

                    End Try
                Else


                    Try


                        M_Stapka_DDV = NotNUmber(DG.Rows(Row).Cells(15).Value, 0)
                        M_kolicina = NotNUmber(DG.Rows(Row).Cells(4).Value, 0)
                        M_Edin_Cena_Bez_DDV = NotNUmber(DG.Rows(Row).Cells(9).Value, 0)
                        If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                            M_Marza_Pos = NotNUmber(DG.Rows(Row).Cells(16).Value, 0)
                        Else
                            Select Case _gjuha()
                                Case "mk"
                                    MsgBox("Во Податоци на Субјектот имате одбрано Евиденција на Продазни цени по Набавни Цени, затоа нее можно да додадете Маржа.!!!", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                                Case "sq"
                                    MsgBox("Te të dhënat e Subjektit keni Vendosur që Çmimet shitëse të mbahen si çmimet Furnizuese, Prandaj nuk është e mundur Vendosja e Marzhës.!!!", MsgBoxStyle.Critical, "KUJDES  !!!!")
                            End Select
                            M_Marza_Pos = 0
                        End If

                        M_ProdCenaBezDDV = (M_Edin_Cena_Bez_DDV * M_Marza_Pos / 100) + M_Edin_Cena_Bez_DDV
                        M_Prod_CenaSODDV = (M_ProdCenaBezDDV * M_Stapka_DDV / 100) + M_ProdCenaBezDDV
                        M_Prod_IznosSoDDV = (M_Prod_CenaSODDV * M_kolicina)
                        M_DDVEdinCena_Izlez = 0
                        M_DDV_Iznos_Izlez = 0
                        M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                        DG.Rows(Row).Cells(16).Value = NUmDec2(M_Marza_Pos, 4)
                        DG.Rows(Row).Cells(17).Value = NUmDec2(M_Marza_Den, 4)
                        DG.Rows(Row).Cells(18).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                        DG.Rows(Row).Cells(19).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                        DG.Rows(Row).Cells(20).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                        DG.Rows(Row).Cells(21).Value = NUmDec2(M_DDVEdinCena_Izlez, 4)
                        DG.Rows(Row).Cells(22).Value = NUmDec2(M_DDV_Iznos_Izlez, 4)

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

                    End Try
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Reverse of Matematika_DDVMK_16. It takes the sale price without VAT from cell 18 and derives
    ''' margin and VAT from it, branching on the first three characters of the supplier account.
    ''' Cells are not recolored here.
    ''' </summary>
    Sub Matematika_DDVMK_18_Prenos(ByVal row As Integer)


        ' txt_Dob_Konto needs at least three characters. Shorter text makes Substring throw here,
        ' outside every Try.
        Dim Dob_Konto_Pocetok As String = txt_Dob_Konto.Text.Substring(0, 3)

        ' Cost comes from cell 5 here, while Matematika_DDVMK_16 takes it from cell 9.
        M_Edin_Cena_Bez_DDV = NotNUmber(DG.Rows(row).Cells(5).Value, 0)
        M_kolicina = NotNUmber(DG.Rows(row).Cells(4).Value, 0)

        If Dob_Konto_Pocetok = "663" Then
            Try
                ' For 663 and 633 the rate from cell 15 is applied on top of the cell 18 price:
                ' 100 at rate 18 gives 118, with 18 VAT per unit.
                M_ProdCenaBezDDV = NotNUmber(DG.Rows(row).Cells(18).Value, 0)
                M_Prod_CenaSODDV = M_ProdCenaBezDDV * ((NotNUmber(DG.Rows(row).Cells(15).Value, 0) / 100) + 1)
                M_Prod_IznosSoDDV = (M_Prod_CenaSODDV * M_kolicina)
                M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                ' The margin percent is derived back from the sale price in cell 18: cost 80 and
                ' sale 100 give (10000 - 8000) / 80 = 25. A cost of 0 does not throw, because
                ' Double division yields Infinity (or NaN when the sale price is also 0), and that
                ' value lands in cell 16.
                M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV

            Catch ex As Exception

            End Try
        ElseIf Dob_Konto_Pocetok = "633" Then
            Try
                M_ProdCenaBezDDV = NotNUmber(DG.Rows(row).Cells(18).Value, 0)
                M_Prod_CenaSODDV = M_ProdCenaBezDDV * ((NotNUmber(DG.Rows(row).Cells(15).Value, 0) / 100) + 1)
                M_Prod_IznosSoDDV = (M_Prod_CenaSODDV * M_kolicina)
                M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV

            Catch ex As Exception

            End Try
        ElseIf Dob_Konto_Pocetok = "660" Then
            Try

                ' With the setting at 0 the sale price comes from cell 18 with the rate applied,
                ' as for 663. Otherwise the sale price follows cost.
                If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                    M_ProdCenaBezDDV = NotNUmber(DG.Rows(row).Cells(18).Value, 0)
                    M_Prod_CenaSODDV = M_ProdCenaBezDDV * ((NotNUmber(DG.Rows(row).Cells(15).Value, 0) / 100) + 1)
                Else
                    M_ProdCenaBezDDV = M_Edin_Cena_Bez_DDV
                    ' M_edin_cena_So_DDV is not assigned in this method, so the with-VAT price is
                    ' whatever that field last held. Sale equals cost in this case, so both
                    ' margins come out 0.
                    M_Prod_CenaSODDV = M_edin_cena_So_DDV
                End If

                M_Prod_IznosSoDDV = (M_Prod_CenaSODDV * M_kolicina)
                ' For 660 the output VAT is 0 even when the with-VAT price above includes the
                ' rate.
                M_DDVEdinCena_Izlez = 0
                M_DDV_Iznos_Izlez = 0
                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV

            Catch ex As Exception

            End Try
        ElseIf Dob_Konto_Pocetok = "310" Then
            Try
                ' For 310 and 630 no rate is applied. Both sale prices are the cell 18 value, and
                ' output VAT is 0.
                M_ProdCenaBezDDV = NotNUmber(DG.Rows(row).Cells(18).Value, 0)
                M_Prod_CenaSODDV = NotNUmber(DG.Rows(row).Cells(18).Value, 0)
                M_Prod_IznosSoDDV = (M_Prod_CenaSODDV * M_kolicina)
                M_DDVEdinCena_Izlez = 0
                M_DDV_Iznos_Izlez = 0
                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
            Catch ex As Exception

            End Try

        ElseIf Dob_Konto_Pocetok = "630" Then
            Try
                M_ProdCenaBezDDV = NotNUmber(DG.Rows(row).Cells(18).Value, 0)
                M_Prod_CenaSODDV = NotNUmber(DG.Rows(row).Cells(18).Value, 0)
                M_Prod_IznosSoDDV = (M_Prod_CenaSODDV * M_kolicina)
                M_DDVEdinCena_Izlez = 0
                M_DDV_Iznos_Izlez = 0
                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_Bez_DDV)) / M_Edin_Cena_Bez_DDV
            Catch ex As Exception

            End Try
        Else
            ' A prefix matching none of the five leaves the row as it stands.
            Exit Sub
        End If

        ' NUmDec2 gets 3 here, not the 4 used in Matematika_DDVMK_16.
        DG.Rows(row).Cells(16).Value = NUmDec2(M_Marza_Pos, 3)
        DG.Rows(row).Cells(17).Value = NUmDec2(M_Marza_Den, 3)
        DG.Rows(row).Cells(18).Value = NUmDec2(M_ProdCenaBezDDV, 3)
        DG.Rows(row).Cells(19).Value = NUmDec2(M_Prod_CenaSODDV, 3)
        DG.Rows(row).Cells(20).Value = NUmDec2(M_Prod_IznosSoDDV, 3)
        DG.Rows(row).Cells(21).Value = NUmDec2(M_DDVEdinCena_Izlez, 3)
        DG.Rows(row).Cells(22).Value = NUmDec2(M_DDV_Iznos_Izlez, 3)
        ' Cleared on every call whose prefix matched, whichever branch ran.
        DG.Rows(row).Cells(37).Value = 0
    End Sub

End Class
