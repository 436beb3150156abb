' Prices the rows of the DG grid one at a time and rolls them up into per-tax-rate and document
' totals. Matematika_25 converts one row's foreign-currency price at the rate in txt_kurs, applies
' the optional price floor, VAT and discount, and writes every derived price and amount back into
' the row. mat_Shumat_Gjithsej then reads those written columns (8, 11, 12, 14, 15, 26) to fill
' DG_Tatime and the total fields, so its figures are current only after each changed row has been
' recomputed. Krijo_FID builds a timestamp string, and the cancel button hands off to DILEXIT.
Option Compare Text
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports Telerik.WinControls.UI.Export
Imports System.Data
Imports System.Drawing.Drawing2D
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports System.data.SqlClient


Partial Public Class MatEX_Prodazba_Ispratnica_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes a single grid row in place from its foreign price (column 25), quantity (4),
    ''' discount percent (7), VAT rate (15) and the floor value in column 34.
    ''' </summary>
    Public Sub Matematika_25(Row As Integer)
        ' Exceptions, such as a cell that cannot convert to a number, are caught and ignored, so
        ' the row keeps whichever cells were already written.
        Try
            ' A rate of zero or below would make the conversion and the later division by txt_kurs
            ' meaningless, so that case only warns and zeroes column 25.
            If txt_kurs.Value > 0 Then

                M_Dev_Cena = DG.Item(25, Row).Value
                ' Example: foreign price 2 at rate 50 gives a VAT-inclusive price of 100.
                M_cena_soDDV = M_Dev_Cena * txt_kurs.Value

                M_kolicina = DG.Item(4, Row).Value
                M_RabatPosto = DG.Item(7, Row).Value
                M_Gar_Cena = DG.Item(34, Row).Value
                ' Setting value 3 treats every row as carrying no VAT, whatever column 15 holds.
                If My.Settings.Prg_Odluka_NabCeni = 3 Then
                    M_DDVStapka = 0
                Else
                    M_DDVStapka = DG.Item(15, Row).Value
                End If

                ' A floor of 0 means no floor. A nonzero floor above the converted price replaces
                ' it. Example: floor 120 against 100 makes the price 120.
                If M_Gar_Cena <> 0 Then
                    If M_cena_soDDV < M_Gar_Cena Then
                        M_cena_soDDV = M_Gar_Cena
                        ' With chk_clen32 checked, the price is taken to contain no VAT, so net
                        ' equals gross, the sale prices match and M_DDV comes out 0.
                        If chk_clen32.Checked = True Then
                            M_cena_bezDDV = M_cena_soDDV
                        Else
                            ' Example: 100 at a 25 percent rate gives a net price of 100 / 1.25 =
                            ' 80.
                            M_cena_bezDDV = M_cena_soDDV / ((M_DDVStapka / 100) + 1)
                        End If
                        ' The discount amount covers the whole quantity. Example: net 80, quantity
                        ' 3, discount 10 gives 24.
                        M_Rabat_den = ((M_cena_bezDDV * M_kolicina) * M_RabatPosto) / 100
                        ' The percent is taken off the unit price, so quantity 0 gives no 0/0.
                        ' Example: net 100, quantity 2, discount 10 gives a discount of 20 and a
                        ' sale price of 90.
                        M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
                        If chk_clen32.Checked = True Then
                            M_ProdCena_soDDV = M_ProdCena_bezDDV
                        Else
                            M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)
                        End If
                        M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                        M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                        M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                        ' Column 19 equal to 1 sets the column 14 flag, which mat_Shumat_Gjithsej
                        ' uses to split the tax summary.
                        If DG.Item(19, Row).Value = 1 Then
                            DG.Item(14, Row).Value = True
                        Else
                            DG.Item(14, Row).Value = False
                        End If
                    Else

                        ' Same calculation as the floored branch, on the unchanged converted
                        ' price.
                        If chk_clen32.Checked = True Then
                            M_cena_bezDDV = M_cena_soDDV
                        Else
                            M_cena_bezDDV = M_cena_soDDV / ((M_DDVStapka / 100) + 1)
                        End If
                        M_Rabat_den = ((M_cena_bezDDV * M_kolicina) * M_RabatPosto) / 100
                        M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)

                        If chk_clen32.Checked = True Then
                            M_ProdCena_soDDV = M_ProdCena_bezDDV
                        Else
                            M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)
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
                    ' No floor applies here. The steps repeat the other two branches, so a change
                    ' to the pricing formula must be made in all three.
                    If chk_clen32.Checked = True Then
                        M_cena_bezDDV = M_cena_soDDV
                    Else
                        M_cena_bezDDV = M_cena_soDDV / ((M_DDVStapka / 100) + 1)
                    End If
                    M_Rabat_den = ((M_cena_bezDDV * M_kolicina) * M_RabatPosto) / 100
                    M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)

                    If chk_clen32.Checked = True Then
                        M_ProdCena_soDDV = M_ProdCena_bezDDV
                    Else
                        M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)
                    End If

                    ' Continuing the example: sale net 72, sale gross 90, quantity 3 gives 216
                    ' net, 270 gross and VAT 54.
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV

                    If DG.Item(19, Row).Value = 1 Then
                        DG.Item(14, Row).Value = True
                    Else
                        DG.Item(14, Row).Value = False
                    End If
                End If

                ' Quantity and discount percent are written back unchanged, next to the derived
                ' columns 5 to 13.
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

                ' Column 25 is overwritten with the VAT-inclusive price before discount, rounded to 4
                ' decimals. Running this again on the same row starts from that same value.
                DG.Item(25, Row).Value = NUmDec2(M_cena_soDDV / txt_kurs.Value, 4)
                ' Column 26 is the line total in the foreign currency. Example: 90 / 50 * 3 = 5.4.
                DG.Item(26, Row).Value = NUmDec2(((M_ProdCena_soDDV / txt_kurs.Value) * M_kolicina), 4)

                Dim Spoed_Gl As Double
                Dim Spoed_Rbr As Double
                Spoed_Gl = DG.Item(17, Row).Value
                Spoed_Rbr = M_ProdCena_bezDDV
                ' A row whose net sale price falls below the value in column 17 is highlighted in
                ' salmon. Otherwise it is reset to white.
                If Spoed_Rbr < Spoed_Gl Then
                    DG.Rows(Row).DefaultCellStyle.BackColor = System.Drawing.Color.LightSalmon
                Else
                    DG.Rows(Row).DefaultCellStyle.BackColor = System.Drawing.Color.White
                End If
            Else

                Dim MG As String
                ' The warning text follows _gjuha(). Any code other than sq or tr gets the
                ' Macedonian text.
                If _gjuha() = "mk" Then
                    MG = "Немате Поставено Девизен Курс"
                ElseIf _gjuha() = "sq" Then
                    MG = "Nuk keni vendosur Kursin Devizor"
                ElseIf _gjuha() = "tr" Then
                    MG = "Nuk keni vendosur Kursin Devizor"
                Else
                    MG = "Немате Поставено Девизен Курс"
                End If

                MsgBox(MG, MsgBoxStyle.Critical)

                ' Zeroing the foreign price leaves the row's derived columns as they were.
                DG.Item(25, Row).Value = 0

            End If

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Rebuilds the per-tax-rate summary in DG_Tatime and the document totals from the already
    ''' computed grid rows.
    ''' </summary>
    Public Sub mat_Shumat_Gjithsej()
        Try

            ' The first column of each DT_Tatime row is taken as a tax rate. Grid rows whose rate
            ' is not listed there do not appear in DG_Tatime.
            Dim DTT As DataTable = DT_Tatime()

            Dim Tarifa As Double = 0
            Dim Row As Integer = 0
            Dim M_Vkupno_Bez, M_Vkupno_So, M_DDV, M_Rabat, M_DevIznos As Double
            Dim M_Vkupno_bezDDV, M_Vkupno_SoDDV, M_Rabat_SoDDV As Double
            Dim M_BezDDV As Double
            Dim M_SoDDV As Double
            Dim M_Diferenca_Raz As Double
            Dim TI, I, J As Integer
            Dim M_Nabavna As Double

            M_BezDDV = 0.0
            M_SoDDV = 0.0
            M_Diferenca_Raz = 0.0

            M_Vkupno_Bez = 0.0
            M_Vkupno_So = 0.0
            M_DDV = 0.0
            M_Rabat = 0.0


            ' The summary is cleared and fully rebuilt on each call, so repeated calls never
            ' duplicate rows.
            DG_Tatime.Rows.Clear()

            For TI = 0 To DTT.Rows.Count - 1
                Tarifa = DTT.Rows(TI)(0)
                For I = 0 To DG.Rows.Count - 1
                    ' Rows are summed per rate in two groups by the column 14 flag: unflagged rows
                    ' feed the first three sums, flagged rows the other three.
                    If Tarifa = DG.Item(15, I).Value And DG.Item(14, I).Value = False Then

                        M_BezDDV += DG.Item(11, I).Value
                        M_SoDDV += DG.Item(12, I).Value
                        M_Diferenca_Raz += DG.Item(12, I).Value - DG.Item(11, I).Value

                    End If
                    If Tarifa = DG.Item(15, I).Value And DG.Item(14, I).Value = True Then
                        M_Vkupno_bezDDV += DG.Item(11, I).Value
                        M_Vkupno_SoDDV += DG.Item(12, I).Value
                        M_Rabat_SoDDV += DG.Item(12, I).Value - DG.Item(11, I).Value
                    End If
                Next
                ' For a nonzero rate, a group is listed only when its VAT difference is nonzero.
                ' Example: two unflagged rows at 18 with net 100 and gross 118 give the row (18,
                ' 200, 36, 0).
                If Tarifa <> 0 Then

                    If M_Diferenca_Raz <> 0 Then
                        DG_Tatime.Rows.Add(Tarifa, M_BezDDV, M_Diferenca_Raz, 0)
                    End If
                    If M_Rabat_SoDDV <> 0 Then
                        DG_Tatime.Rows.Add(Tarifa, M_Vkupno_bezDDV, M_Rabat_SoDDV, 1)
                    End If

                Else
                    ' At rate 0 the VAT difference is always 0, so the gross total decides whether
                    ' the group is listed.
                    If M_SoDDV > 0 Then
                        DG_Tatime.Rows.Add(Tarifa, M_BezDDV, M_Diferenca_Raz, 0)
                    End If
                    If M_Vkupno_SoDDV > 0 Then
                        DG_Tatime.Rows.Add(Tarifa, M_Vkupno_bezDDV, M_Rabat_SoDDV, 1)
                    End If
                End If

                ' The sums are reset so each rate starts from zero.
                M_BezDDV = 0.0
                M_SoDDV = 0.0
                M_Diferenca_Raz = 0.0

                M_Vkupno_bezDDV = 0.0
                M_Vkupno_SoDDV = 0.0
                M_Rabat_SoDDV = 0.0
            Next

            For J = 0 To DG_Tatime.Rows.Count - 1
                ' The fourth summary column holds the group marker added above. Flagged groups are
                ' shown in aquamarine.
                If DG_Tatime.Item(3, J).Value = 1 Then
                    DG_Tatime.Rows(J).DefaultCellStyle.BackColor = Color.Aquamarine
                Else
                    DG_Tatime.Rows(J).DefaultCellStyle.BackColor = Color.White
                End If
            Next

            M_BezDDV = 0.0
            M_SoDDV = 0.0
            M_DDV = 0.0

            M_Rabat = 0.0
            M_DevIznos = 0.0
            M_Nabavna = 0.0

            If DG.Rows.Count > 0 Then
                For i = 0 To DG.Rows.Count - 1
                    ' Despite its name, M_BezDDV here adds column 12, the VAT-inclusive line
                    ' amounts.
                    M_BezDDV += DG.Item(12, i).Value
                    M_Rabat += DG.Item(8, i).Value
                    M_DevIznos += DG.Item(26, i).Value
                    ' Purchase value is quantity times the column 18 price, summed over all rows.
                    M_Nabavna += DG.Item(4, i).Value * DG.Item(18, i).Value
                Next

            End If


            ' Only the sale total is rounded, to the decimals in Firma_RumbDec. The margin is that
            ' rounded sale total minus the unrounded purchase value.
            VV_Vkupno.Value = NUmDec2(M_BezDDV, My.Settings.Firma_RumbDec)
            txt_vkup_Prodazna.Value = VV_Vkupno.Value
            txt_vkup_Nabavna.Value = M_Nabavna
            txt_vkup_Marza.Value = txt_vkup_Prodazna.Value - txt_vkup_Nabavna.Value

            VV_Rabat.Value = M_Rabat
            VV_Dev_Iznos.Value = M_DevIznos
        Catch ex As Exception
            ' Unlike Matematika_25, errors here are shown to the user.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btn_Otkazi_Click(sender As Object, e As EventArgs) Handles btn_Otkazi.Click
        ' The cancel button does nothing itself beyond calling DILEXIT.
        DILEXIT()
    End Sub

    ''' <summary>
    ''' Returns the current local time as a 14-digit string in yyyyMMddHHmmss order, with the
    ''' dashes, space and colons removed. Two calls within the same second return the same value.
    ''' </summary>
    Public Function Krijo_FID() As String
        Krijo_FID = Now.ToString("yyyy-MM-dd HH:mm:ss")
        Krijo_FID = Krijo_FID.Replace("-", "")
        Krijo_FID = Krijo_FID.Replace(" ", "")
        Krijo_FID = Krijo_FID.Replace(":", "")
    End Function
End Class
