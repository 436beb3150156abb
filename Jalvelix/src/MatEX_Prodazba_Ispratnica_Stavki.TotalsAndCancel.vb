' Converts a dispatch line's foreign-currency price into local prices, discount, amounts and VAT,
' then totals the grid into per-VAT-rate summary rows and document totals. Matematika_25 writes
' its results into row columns 8 to 13 and 26 and sets column 14 from column 19.
' mat_Shumat_Gjithsej then reads those same columns, so a line's figures reach the totals only
' after it has been recalculated and the totals rerun. The intermediate results live in form-level
' M_ variables shared across the partial class. Option Compare Text makes the language-code string
' tests case-insensitive.
Option Compare Text

Partial Public Class MatEX_Prodazba_Ispratnica_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Matematika_25 loads this from column 25 and writes it back unchanged, so the currency price
    ''' survives each recalculation while the local prices are rebuilt.
    ''' </summary>
    Dim M_Dev_Cena As Double

    ''' <summary>
    ''' Rebuilds a line's prices from its foreign-currency price (column 25) times the exchange
    ''' rate, then writes them back to the grid. Any exception is shown to the user, and a failing
    ''' cell conversion can leave the row only partly written.
    ''' </summary>
    Sub Matematika_25(Row As Integer)
        Dim M_Nab_Cena As Double

        Try
            ' A zero or negative rate skips all pricing and takes the warning branch, which also
            ' sets column 25 to 0, so the division by txt_kurs for column 26 only runs with a
            ' positive rate.
            If txt_kurs.Value > 0 Then
                M_Dev_Cena = DG.Item(25, Row).Value
                M_cena_soDDV = M_Dev_Cena * txt_kurs.Value

                M_kolicina = DG.Item(4, Row).Value
                M_RabatPosto = DG.Item(7, Row).Value
                M_Gar_Cena = DG.Item(34, Row).Value

                ' Setting 3 forces a zero VAT rate, so the net and gross prices come out equal
                ' whatever column 15 holds.
                If My.Settings.Prg_Odluka_NabCeni = 3 Then
                    M_DDVStapka = 0
                Else
                    M_DDVStapka = DG.Item(15, Row).Value
                End If

                ' Column 34 is a floor on the gross price: when it is nonzero and the converted
                ' price is lower, the price is raised to it. Example: currency price 10 at rate
                ' 61.5 gives 615; with 700 in column 34 the price becomes 700, which is 593.22 net
                ' at 18% VAT. All three branches then run the same discount, amount and VAT steps.
                If M_Gar_Cena <> 0 Then
                    If M_cena_soDDV < M_Gar_Cena Then

                        M_cena_soDDV = M_Gar_Cena

                        ' When chk_clen32 is checked no VAT is split out, so net equals gross and
                        ' the VAT in column 13 comes out 0.
                        If chk_clen32.Checked = True Then
                            M_cena_bezDDV = M_cena_soDDV
                        Else
                            M_cena_bezDDV = M_cena_soDDV / ((M_DDVStapka / 100) + 1)
                        End If

                        ' The discount is the total for the whole quantity; the per-unit cut is
                        ' price × percent / 100. Example: currency price 10 at rate 61.5 gives 615
                        ' with VAT. At 18% VAT that is 521.19 net. A 10% discount on quantity 2 is
                        ' 104.24, so the net selling price is 469.07 and 553.50 with VAT.
                        M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100
                        M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)

                        If chk_clen32.Checked = True Then
                            M_ProdCena_soDDV = M_ProdCena_bezDDV
                        Else
                            M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100 + 1))
                        End If

                        M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                        M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina

                        M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV

                        ' Column 14 is set True only when column 19 equals 1; the totals routine
                        ' uses it to place the line in the separate flag-1 summary group.
                        If DG.Item(19, Row).Value = 1 Then
                            DG.Item(14, Row).Value = True
                        Else
                            DG.Item(14, Row).Value = False
                        End If

                    Else

                        If chk_clen32.Checked = True Then
                            M_cena_bezDDV = M_cena_soDDV
                        Else
                            M_cena_bezDDV = M_cena_soDDV / ((M_DDVStapka / 100) + 1)
                        End If

                        M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100
                        M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
                        If chk_clen32.Checked = True Then
                            M_ProdCena_soDDV = M_ProdCena_bezDDV
                        Else
                            M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100 + 1))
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

                    If chk_clen32.Checked = True Then
                        M_cena_bezDDV = M_cena_soDDV
                    Else
                        M_cena_bezDDV = M_cena_soDDV / ((M_DDVStapka / 100) + 1)
                    End If

                    M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100
                    M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
                    If chk_clen32.Checked = True Then
                        M_ProdCena_soDDV = M_ProdCena_bezDDV
                    Else
                        M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100 + 1))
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

                ' Columns 4 and 7 get back the values just read from them, so only the price,
                ' discount amount, amount and VAT columns actually change.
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
                ' Column 25 keeps the undiscounted price in currency. The next call starts from
                ' this value.
                DG.Item(25, Row).Value = M_Dev_Cena
                ' Converts the discounted gross unit price back to currency and multiplies it by
                ' quantity. With the existing example, 553.50 / 61.5 × 2 = 18, which is passed to
                ' NUmDec2 with 4.
                DG.Item(26, Row).Value = NUmDec2(M_ProdCena_soDDV / txt_kurs.Value * M_kolicina, 4)

                M_Nab_Cena = DG.Item(17, Row).Value
                ' Colours the grid's current row salmon when the discounted net price is below
                ' column 17, and white otherwise.
                If M_ProdCena_bezDDV < M_Nab_Cena Then
                    DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
                Else
                    DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
                End If

            Else
                Dim msg As String
                ' The code from _gjuha() picks the message text, and any unmatched code falls back
                ' to the same text as "mk".
                If _gjuha() = "mk" Then
                    msg = "Немате Поставено Девизен Курс"
                ElseIf _gjuha() = "sq" Then
                    msg = "Nuk keni vendosur Kursin Devizor"
                ElseIf _gjuha() = "tr" Then
                    msg = "Nuk keni vendosur Kursin Devizor"
                Else
                    msg = "Немате Поставено Девизен Курс"
                End If

                MsgBox(msg, MsgBoxStyle.Critical)
                DG.Item(25, Row).Value = 0
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' For each rate in the first column of DT_Tatime(), sums grid rows whose column 15 holds that
    ''' rate into two groups by column 14. It adds summary rows to DG_Tatime as rate, net total, VAT
    ''' total and group flag. Grid rows whose rate is not in the table join no summary row but still
    ''' count in the grand totals. A rate listed twice produces duplicate rows.
    ''' </summary>
    Sub mat_Shumat_Gjithsej()
        Try
            Dim Dt As DataTable

            Dt = DT_Tatime()

            Dim Gji_Iznos, Tar_Stapka As Double


            Dim Temp_OB_Oslob_Broj, Temp_OB_Tatim_Osoba, Vk_Soddv, Vk_DDV, Vk_Iznos As Double
            Dim Temp_Nab_Vrednost As Integer


            Tar_Stapka = 0
            Temp_Nab_Vrednost = 0


            Vk_Soddv = 0
            Vk_DDV = 0
            Vk_Iznos = 0


            Temp_OB_Oslob_Broj = 0
            Temp_OB_Tatim_Osoba = 0
            Gji_Iznos = 0


            DG_Tatime.Rows.Clear()
            For i As Integer = 0 To Dt.Rows.Count - 1
                Tar_Stapka = Dt.Rows(i).Item(0)

                For j As Integer = 0 To DG.Rows.Count - 1

                    If Tar_Stapka = (DG.Item(15, j).Value) And DG.Item(14, j).Value = False Then
                        Vk_Soddv = Vk_Soddv + DG.Item(11, j).Value 'cena bez DDV
                        Vk_DDV = Vk_DDV + DG.Item(12, j).Value 'cena so DDV
                        Vk_Iznos = Vk_Iznos + (DG.Item(12, j).Value - DG.Item(11, j).Value) 'cena so DDV minus bez DDV
                    End If
                    If Tar_Stapka = (DG.Item(15, j).Value) And DG.Item(14, j).Value = True Then
                        Temp_OB_Oslob_Broj = Temp_OB_Oslob_Broj + DG.Item(11, j).Value 'cena bez DDV
                        Temp_OB_Tatim_Osoba = Temp_OB_Tatim_Osoba + DG.Item(12, j).Value 'cena so DDV
                        Gji_Iznos = Gji_Iznos + (DG.Item(12, j).Value - DG.Item(11, j).Value)  'cena so DDV minus bez DDV
                    End If

                Next

                ' For a nonzero rate, a group is shown only if its VAT sum is nonzero. At rate 0
                ' the VAT is always zero, so a positive gross sum decides instead. Example: two
                ' zero-rate lines of 100 each give one row (0, 200, 0, 0).
                If Not Tar_Stapka = 0 Then
                    If Vk_Iznos = 0 Then

                    Else
                        DG_Tatime.Rows.Add(Tar_Stapka, Vk_Soddv, Vk_Iznos, 0)
                    End If


                    If Gji_Iznos = 0 Then

                    Else
                        DG_Tatime.Rows.Add(Tar_Stapka, Temp_OB_Oslob_Broj, Gji_Iznos, 1)
                    End If
                Else
                    If Vk_DDV > 0 Then
                        DG_Tatime.Rows.Add(Tar_Stapka, Vk_Soddv, Vk_Iznos, 0)
                    End If

                    If Temp_OB_Tatim_Osoba > 0 Then
                        DG_Tatime.Rows.Add(Tar_Stapka, Temp_OB_Oslob_Broj, Gji_Iznos, 1)
                    End If

                End If

                ' The accumulators are cleared after each rate so sums never carry into the next
                ' rate's rows.
                Vk_DDV = 0
                Vk_Soddv = 0
                Vk_Iznos = 0

                Temp_OB_Tatim_Osoba = 0
                Temp_OB_Oslob_Broj = 0
                Gji_Iznos = 0

            Next

            For i As Integer = 0 To DG_Tatime.Rows.Count - 1
                ' Summary rows for the flag-1 group are shaded aquamarine to set them apart from
                ' ordinary rows.
                If DG_Tatime.Item(3, i).Value = 1 Then
                    DG_Tatime.Rows(i).DefaultCellStyle.BackColor = System.Drawing.Color.Aquamarine
                Else
                    DG_Tatime.Rows(i).DefaultCellStyle.BackColor = Color.White
                End If
            Next


            Dim Prod_Cena, Vk_rabat, Vk_VkupnoRabat, Vk_Vkuno, Vk_Nabavna, Vk_total As Double
            Prod_Cena = 0
            Vk_rabat = 0
            Vk_VkupnoRabat = 0
            Vk_Vkuno = 0
            Vk_Nabavna = 0
            Vk_total = 0

            If DG.Rows.Count > 0 Then

                For i As Integer = 0 To DG.Rows.Count - 1

                    ' The grand totals cover every grid row whatever its rate. They take gross
                    ' amounts from column 12, discounts from column 8 and currency amounts from
                    ' column 26. Cost is column 4 quantity times column 18.
                    Prod_Cena = Prod_Cena + DG.Item(12, i).Value
                    Vk_rabat = Vk_rabat + DG.Item(8, i).Value

                    Vk_VkupnoRabat = Vk_VkupnoRabat + DG.Item(26, i).Value

                    Vk_Nabavna = Vk_Nabavna + (DG.Item(4, i).Value * DG.Item(18, i).Value)

                Next
            End If

            ' Only the gross total passes through NUmDec2 with the company decimal setting; the
            ' margin is that value minus the cost total, which is not passed through it.
            VV_Vkupno.Value = NUmDec2(Prod_Cena, CInt(My.Settings.Firma_RumbDec))
            txt_vkup_Prodazna.Value = VV_Vkupno.Value
            txt_vkup_Nabavna.Value = Vk_Nabavna
            txt_vkup_Marza.Value = txt_vkup_Prodazna.Value - txt_vkup_Nabavna.Value
            VV_Rabat.Value = Vk_rabat
            VV_Dev_Iznos.Value = Vk_VkupnoRabat

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btn_Otkazi_Click(sender As Object, e As EventArgs) Handles btn_Otkazi.Click
        ' DILEXIT runs before _Ispratnica_Edit_mode is called with Par_OldFID and 0.
        DILEXIT()
        _Ispratnica_Edit_mode(Par_OldFID, 0)
    End Sub

    ''' <summary>
    ''' Builds an ID from local time as 14 digits in yyyyMMddHHmmss order by formatting with
    ''' separators and then removing the dash, space and colon. Two calls within the same second
    ''' return the same value.
    ''' </summary>
    Function Krijo_FID() As String
        Dim Vreme_Short As String
        Vreme_Short = Now.ToString("yyyy-MM-dd HH:mm:ss")
        Vreme_Short = Vreme_Short.Replace("-", "")
        Vreme_Short = Vreme_Short.Replace(" ", "")
        Vreme_Short = Vreme_Short.Replace(":", "")
        Return Vreme_Short
    End Function
End Class
