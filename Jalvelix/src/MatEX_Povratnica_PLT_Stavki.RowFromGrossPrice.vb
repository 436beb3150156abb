' Recomputes one row of DG from the price in DG(6, Row). It reads a price, a rate, a quantity and
' two percentages from that row. From them it derives stripped, reduced, total and rate amounts
' for both the incoming price and a raised price, and writes them back into the same row. It then
' colours cells 16 to 22 by the sign of the resulting difference. The branch is chosen first by
' My.Settings.Firma_EdbMK (0 or 1) and then by the first three characters of Par_Pr1 ("663" or
' "660"), and every branch leaves its intermediate results in the class's M_ fields, so after a
' call they hold the values of the last row computed.
Option Compare Text

Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Shared
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports System.Math
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports BarcodeLib.Barcode
Imports Telerik.WinControls
Imports Telerik
Imports MySql
Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinToolbars


Partial Public Class MatEX_Povratnica_PLT_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Call this once the five input cells of Row (4, 6, 7, 15 and 16) hold values. Cells 5, 8 to
    ''' 14 and 17 to 22 are overwritten from those inputs, so edits made directly to them do not
    ''' survive a call.
    ''' </summary>
    Public Sub Matematika_DDVMK_6(ByVal Row As Integer)
        'SO PRESMETKA NA DDV VO BOJA
        Select Case My.Settings.Firma_EdbMK
            ' Settings value 0 ends with Exit Sub after its inner Select. A value other than 0 or
            ' 1 matches no Case and changes nothing.
            Case 0 'So DDV
                ' Under VB string comparison, a Par_Pr1 of Nothing and an empty string both equal
                ' Nothing, so either one skips the calculation without showing any message.
                If Par_Pr1 = Nothing Then
                Else
                    ' Substring(0, 3) sits outside the Try, so a Par_Pr1 shorter than three
                    ' characters raises ArgumentOutOfRangeException to the caller rather than
                    ' showing a message. Prefixes other than 663 and 660 fall through with DG
                    ' unchanged.
                    Select Case Par_Pr1.Substring(0, 3)
                        Case "663"
                            ' All five reads come before any write. A cell that does not convert
                            ' to Double ends the branch before the row changes, and the Catch
                            ' shows its message.
                            Try
                                M_Stapka_DDV = DG(15, Row).Value
                                M_Cena_SO_DDV = DG(6, Row).Value
                                M_kolicina = DG(4, Row).Value
                                M_Rabatposto = DG(7, Row).Value
                                M_Marza_Pos = DG(16, Row).Value

                                ' Strips the rate out of the price: with 118 at DG(6, Row) and 18
                                ' at DG(15, Row), 118 / 1.18 = 100.
                                M_cena_bez_DDV = (M_Cena_SO_DDV) / ((M_Stapka_DDV / 100) + 1)
                                ' The percentage from DG(7, Row) comes off the stripped price, not
                                ' the original one: 10 on 100 gives 10, leaving 90 in
                                ' M_Edin_Cena_Bez_DDV.
                                M_Rabatden = (M_cena_bez_DDV * M_Rabatposto) / 100
                                M_Edin_Cena_Bez_DDV = (M_cena_bez_DDV - M_Rabatden)
                                ' Puts the rate back on the reduced price: 90 * 1.18 = 106.2.
                                M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * ((M_Stapka_DDV / 100) + 1)

                                ' Totals multiply the reduced unit price by the quantity: with 2
                                ' at DG(4, Row), 90 * 2 = 180 without the rate and 180 * 1.18 =
                                ' 212.4 with it.
                                M_Iznos_BezDDV = (M_Edin_Cena_Bez_DDV) * M_kolicina
                                M_Iznos_So_DDV = M_Iznos_BezDDV * ((M_Stapka_DDV / 100) + 1)


                                ' The incoming rate amount is the rate alone on the reduced price,
                                ' 90 * 0.18 = 16.2, and 32.4 for a quantity of 2.
                                M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                                M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                                ' The raised price is built on the reduced price, not the stripped
                                ' one. With 20 at DG(16, Row), 90 * 20 / 100 + 90 = 108, then 108
                                ' * 18 / 100 + 108 = 127.44, and 254.88 for two.
                                M_ProdCenaBezDDV = (M_Edin_Cena_Bez_DDV * M_Marza_Pos / 100) + M_Edin_Cena_Bez_DDV
                                M_Prod_CenaSODDV = (M_ProdCenaBezDDV * M_Stapka_DDV / 100) + M_ProdCenaBezDDV
                                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                                ' The outgoing rate amount is the gap between the two raised
                                ' prices: 127.44 - 108 = 19.44 per unit, and 38.88 for two.
                                M_DDVEdinCena_Izlez = (M_Prod_CenaSODDV - M_ProdCenaBezDDV)
                                M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina

                                ' This equals M_Edin_Cena_Bez_DDV * M_Marza_Pos / 100, which is 18
                                ' in the example. Its sign decides the colouring below.
                                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                                ' Cells 4, 6 and 7 get back the values they were read from, now as
                                ' the converted numbers. DG(15, Row) and DG(16, Row) are read but
                                ' never rewritten.
                                DG(4, Row).Value = M_kolicina
                                DG(5, Row).Value = M_cena_bez_DDV

                                DG(6, Row).Value = M_Cena_SO_DDV
                                DG(7, Row).Value = M_Rabatposto
                                DG(8, Row).Value = M_Rabatden
                                DG(9, Row).Value = M_Edin_Cena_Bez_DDV

                                DG(10, Row).Value = M_edin_cena_So_DDV
                                DG(11, Row).Value = M_Iznos_BezDDV
                                DG(12, Row).Value = M_Iznos_So_DDV
                                DG(13, Row).Value = M_DDV_Ed_Cena_Vlezen
                                DG(14, Row).Value = M_DDV_Iznos_Vlezen

                                DG(17, Row).Value = M_Marza_Den

                                DG(18, Row).Value = M_ProdCenaBezDDV
                                DG(19, Row).Value = M_Prod_CenaSODDV
                                DG(20, Row).Value = M_Prod_IznosSoDDV
                                DG(21, Row).Value = M_DDVEdinCena_Izlez
                                DG(22, Row).Value = M_DDV_Iznos_Izlez

                                ' Only a negative difference turns cells 16 to 22 salmon, and zero
                                ' counts as non-negative. With 90 as the reduced price, a
                                ' percentage of -5 at DG(16, Row) gives -4.5 and takes the salmon
                                ' branch.
                                If M_Marza_Den < 0 Then
                                    DG(16, Row).Style.BackColor = Color.LightSalmon
                                    DG(17, Row).Style.BackColor = Color.LightSalmon
                                    DG(18, Row).Style.BackColor = Color.LightSalmon
                                    DG(19, Row).Style.BackColor = Color.LightSalmon
                                    DG(20, Row).Style.BackColor = Color.LightSalmon
                                    DG(21, Row).Style.BackColor = Color.LightSalmon
                                    DG(22, Row).Style.BackColor = Color.LightSalmon
                                Else
                                    ' The gray branch also clears salmon left on this row by an
                                    ' earlier call, so the colour follows the latest result.
                                    DG(16, Row).Style.BackColor = Color.LightGray
                                    DG(17, Row).Style.BackColor = Color.LightGray
                                    DG(18, Row).Style.BackColor = Color.LightGray
                                    DG(19, Row).Style.BackColor = Color.LightGray
                                    DG(20, Row).Style.BackColor = Color.LightGray
                                    DG(21, Row).Style.BackColor = Color.LightGray
                                    DG(22, Row).Style.BackColor = Color.LightGray
                                End If

                            Catch ex As Exception
                                ' The message is the only report. The M_ fields keep whatever was
                                ' assigned before the failure.
                                MessageBox.Show(ex.Message)
                            End Try

                        ' Uses the same reads and formulas as the 663 case, except that the two
                        ' outgoing rate amounts are forced to zero.
                        Case "660"
                            Try
                                ' As in the 663 case, all five reads come before any write, so a
                                ' failed conversion leaves the row unchanged.
                                M_Stapka_DDV = DG(15, Row).Value
                                M_Cena_SO_DDV = DG(6, Row).Value
                                M_kolicina = DG(4, Row).Value
                                M_Rabatposto = DG(7, Row).Value
                                M_Marza_Pos = DG(16, Row).Value

                                M_cena_bez_DDV = (M_Cena_SO_DDV) / ((M_Stapka_DDV / 100) + 1)
                                M_Rabatden = (M_cena_bez_DDV * M_Rabatposto) / 100
                                M_Edin_Cena_Bez_DDV = (M_cena_bez_DDV - M_Rabatden)
                                M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * ((M_Stapka_DDV / 100) + 1)

                                M_Iznos_BezDDV = (M_Edin_Cena_Bez_DDV) * M_kolicina
                                M_Iznos_So_DDV = M_Iznos_BezDDV * ((M_Stapka_DDV / 100) + 1)


                                M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                                M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                                M_ProdCenaBezDDV = (M_Edin_Cena_Bez_DDV * M_Marza_Pos / 100) + M_Edin_Cena_Bez_DDV
                                M_Prod_CenaSODDV = (M_ProdCenaBezDDV * M_Stapka_DDV / 100) + M_ProdCenaBezDDV
                                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                                ' These are zeroed even though M_Prod_CenaSODDV still carries the
                                ' rate, so DG(21, Row) is not the gap between DG(19, Row) and
                                ' DG(18, Row). With the example inputs, 0 is written where the 663
                                ' case writes 19.44.
                                M_DDVEdinCena_Izlez = 0
                                M_DDV_Iznos_Izlez = 0

                                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                                DG(4, Row).Value = M_kolicina
                                DG(5, Row).Value = M_cena_bez_DDV

                                DG(6, Row).Value = M_Cena_SO_DDV
                                DG(7, Row).Value = M_Rabatposto
                                DG(8, Row).Value = M_Rabatden
                                DG(9, Row).Value = M_Edin_Cena_Bez_DDV

                                DG(10, Row).Value = M_edin_cena_So_DDV
                                DG(11, Row).Value = M_Iznos_BezDDV
                                DG(12, Row).Value = M_Iznos_So_DDV
                                DG(13, Row).Value = M_DDV_Ed_Cena_Vlezen
                                DG(14, Row).Value = M_DDV_Iznos_Vlezen

                                DG(17, Row).Value = M_Marza_Den

                                DG(18, Row).Value = M_ProdCenaBezDDV
                                DG(19, Row).Value = M_Prod_CenaSODDV
                                DG(20, Row).Value = M_Prod_IznosSoDDV
                                DG(21, Row).Value = M_DDVEdinCena_Izlez
                                DG(22, Row).Value = M_DDV_Iznos_Izlez
                                ' Colouring uses the same sign test as the 663 case, and the
                                ' zeroed amounts take no part in it.
                                If M_Marza_Den < 0 Then
                                    DG(16, Row).Style.BackColor = Color.LightSalmon
                                    DG(17, Row).Style.BackColor = Color.LightSalmon
                                    DG(18, Row).Style.BackColor = Color.LightSalmon
                                    DG(19, Row).Style.BackColor = Color.LightSalmon
                                    DG(20, Row).Style.BackColor = Color.LightSalmon
                                    DG(21, Row).Style.BackColor = Color.LightSalmon
                                    DG(22, Row).Style.BackColor = Color.LightSalmon
                                Else
                                    DG(16, Row).Style.BackColor = Color.LightGray
                                    DG(17, Row).Style.BackColor = Color.LightGray
                                    DG(18, Row).Style.BackColor = Color.LightGray
                                    DG(19, Row).Style.BackColor = Color.LightGray
                                    DG(20, Row).Style.BackColor = Color.LightGray
                                    DG(21, Row).Style.BackColor = Color.LightGray
                                    DG(22, Row).Style.BackColor = Color.LightGray
                                End If

                            Catch ex As Exception
                                MessageBox.Show(ex.Message)
                            End Try
                    End Select
                End If
                ' Leaves the method once the settings value 0 branch has finished, so nothing
                ' below runs for it.
                Exit Sub

            ' Apart from the written form of the raised-price formula, each prefix here computes
            ' the same values as under settings value 0.
            Case 1 'Bez DDV
                ' Same guard as above: a Nothing or empty Par_Pr1 means no calculation and no
                ' message.
                If Par_Pr1 = Nothing Then
                Else
                    Select Case Par_Pr1.Substring(0, 3)
                        Case "663"
                            Try
                                ' Each read converts the cell value to the M_ field's type. A cell
                                ' that cannot convert jumps to the Catch before any cell is
                                ' written.
                                M_Stapka_DDV = DG(15, Row).Value
                                M_Cena_SO_DDV = DG(6, Row).Value
                                M_kolicina = DG(4, Row).Value
                                M_Rabatposto = DG(7, Row).Value
                                M_Marza_Pos = DG(16, Row).Value

                                M_cena_bez_DDV = (M_Cena_SO_DDV) / ((M_Stapka_DDV / 100) + 1)
                                M_Rabatden = (M_cena_bez_DDV * M_Rabatposto) / 100
                                M_Edin_Cena_Bez_DDV = (M_cena_bez_DDV - M_Rabatden)
                                M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * ((M_Stapka_DDV / 100) + 1)

                                M_Iznos_BezDDV = (M_Edin_Cena_Bez_DDV) * M_kolicina
                                M_Iznos_So_DDV = M_Iznos_BezDDV * ((M_Stapka_DDV / 100) + 1)


                                M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                                M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                                M_ProdCenaBezDDV = (M_Edin_Cena_Bez_DDV * M_Marza_Pos / 100) + M_Edin_Cena_Bez_DDV
                                ' Multiplying by (rate / 100 + 1) is algebraically the same as
                                ' adding base * rate / 100 to the base, so 108 still becomes
                                ' 127.44. The two forms can differ only in rounding.
                                M_Prod_CenaSODDV = M_ProdCenaBezDDV * ((M_Stapka_DDV / 100) + 1)
                                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                                ' As under settings value 0, the outgoing rate amount is the gap
                                ' between the two raised prices, then multiplied by the quantity.
                                M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                                M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina

                                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                                DG(4, Row).Value = M_kolicina
                                DG(5, Row).Value = M_cena_bez_DDV

                                DG(6, Row).Value = M_Cena_SO_DDV
                                DG(7, Row).Value = M_Rabatposto
                                DG(8, Row).Value = M_Rabatden
                                DG(9, Row).Value = M_Edin_Cena_Bez_DDV

                                DG(10, Row).Value = M_edin_cena_So_DDV
                                DG(11, Row).Value = M_Iznos_BezDDV
                                DG(12, Row).Value = M_Iznos_So_DDV
                                DG(13, Row).Value = M_DDV_Ed_Cena_Vlezen
                                DG(14, Row).Value = M_DDV_Iznos_Vlezen

                                DG(17, Row).Value = M_Marza_Den

                                DG(18, Row).Value = M_ProdCenaBezDDV
                                DG(19, Row).Value = M_Prod_CenaSODDV
                                DG(20, Row).Value = M_Prod_IznosSoDDV
                                DG(21, Row).Value = M_DDVEdinCena_Izlez
                                DG(22, Row).Value = M_DDV_Iznos_Izlez

                                If M_Marza_Den < 0 Then
                                    DG(16, Row).Style.BackColor = Color.LightSalmon
                                    DG(17, Row).Style.BackColor = Color.LightSalmon
                                    DG(18, Row).Style.BackColor = Color.LightSalmon
                                    DG(19, Row).Style.BackColor = Color.LightSalmon
                                    DG(20, Row).Style.BackColor = Color.LightSalmon
                                    DG(21, Row).Style.BackColor = Color.LightSalmon
                                    DG(22, Row).Style.BackColor = Color.LightSalmon
                                Else
                                    DG(16, Row).Style.BackColor = Color.LightGray
                                    DG(17, Row).Style.BackColor = Color.LightGray
                                    DG(18, Row).Style.BackColor = Color.LightGray
                                    DG(19, Row).Style.BackColor = Color.LightGray
                                    DG(20, Row).Style.BackColor = Color.LightGray
                                    DG(21, Row).Style.BackColor = Color.LightGray
                                    DG(22, Row).Style.BackColor = Color.LightGray
                                End If

                            Catch ex As Exception
                                MessageBox.Show(ex.Message)
                            End Try

                        ' Matches the 663 case of this branch, with the outgoing amounts zeroed.
                        Case "660"
                            Try
                                M_Stapka_DDV = DG(15, Row).Value
                                M_Cena_SO_DDV = DG(6, Row).Value
                                M_kolicina = DG(4, Row).Value
                                M_Rabatposto = DG(7, Row).Value
                                M_Marza_Pos = DG(16, Row).Value

                                M_cena_bez_DDV = (M_Cena_SO_DDV) / ((M_Stapka_DDV / 100) + 1)
                                M_Rabatden = (M_cena_bez_DDV * M_Rabatposto) / 100
                                M_Edin_Cena_Bez_DDV = (M_cena_bez_DDV - M_Rabatden)
                                M_edin_cena_So_DDV = M_Edin_Cena_Bez_DDV * ((M_Stapka_DDV / 100) + 1)

                                M_Iznos_BezDDV = (M_Edin_Cena_Bez_DDV) * M_kolicina
                                M_Iznos_So_DDV = M_Iznos_BezDDV * ((M_Stapka_DDV / 100) + 1)


                                M_DDV_Ed_Cena_Vlezen = M_Edin_Cena_Bez_DDV * (M_Stapka_DDV / 100)
                                M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                                M_ProdCenaBezDDV = (M_Edin_Cena_Bez_DDV * M_Marza_Pos / 100) + M_Edin_Cena_Bez_DDV
                                M_Prod_CenaSODDV = M_ProdCenaBezDDV * ((M_Stapka_DDV / 100) + 1)
                                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                                ' As under settings value 0, DG(21, Row) and DG(22, Row) get 0,
                                ' while DG(19, Row) and DG(20, Row) still include the rate.
                                M_DDVEdinCena_Izlez = 0
                                M_DDV_Iznos_Izlez = 0

                                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV

                                DG(4, Row).Value = M_kolicina
                                DG(5, Row).Value = M_cena_bez_DDV

                                DG(6, Row).Value = M_Cena_SO_DDV
                                DG(7, Row).Value = M_Rabatposto
                                DG(8, Row).Value = M_Rabatden
                                DG(9, Row).Value = M_Edin_Cena_Bez_DDV

                                DG(10, Row).Value = M_edin_cena_So_DDV
                                DG(11, Row).Value = M_Iznos_BezDDV
                                DG(12, Row).Value = M_Iznos_So_DDV
                                DG(13, Row).Value = M_DDV_Ed_Cena_Vlezen
                                DG(14, Row).Value = M_DDV_Iznos_Vlezen

                                DG(17, Row).Value = M_Marza_Den

                                DG(18, Row).Value = M_ProdCenaBezDDV
                                DG(19, Row).Value = M_Prod_CenaSODDV
                                DG(20, Row).Value = M_Prod_IznosSoDDV
                                DG(21, Row).Value = M_DDVEdinCena_Izlez
                                DG(22, Row).Value = M_DDV_Iznos_Izlez
                                ' Zero still counts as non-negative here, so a zero percentage at
                                ' DG(16, Row) gives gray cells.
                                If M_Marza_Den < 0 Then
                                    DG(16, Row).Style.BackColor = Color.LightSalmon
                                    DG(17, Row).Style.BackColor = Color.LightSalmon
                                    DG(18, Row).Style.BackColor = Color.LightSalmon
                                    DG(19, Row).Style.BackColor = Color.LightSalmon
                                    DG(20, Row).Style.BackColor = Color.LightSalmon
                                    DG(21, Row).Style.BackColor = Color.LightSalmon
                                    DG(22, Row).Style.BackColor = Color.LightSalmon
                                Else
                                    DG(16, Row).Style.BackColor = Color.LightGray
                                    DG(17, Row).Style.BackColor = Color.LightGray
                                    DG(18, Row).Style.BackColor = Color.LightGray
                                    DG(19, Row).Style.BackColor = Color.LightGray
                                    DG(20, Row).Style.BackColor = Color.LightGray
                                    DG(21, Row).Style.BackColor = Color.LightGray
                                    DG(22, Row).Style.BackColor = Color.LightGray
                                End If

                            Catch ex As Exception
                                ' Errors from any read or formula in this branch end here, and the
                                ' caller is not told. The row keeps whatever cells were written
                                ' before the failure.
                                MessageBox.Show(ex.Message)
                            End Try
                    End Select
                End If
        End Select
    End Sub
End Class
