' Recalculates every numeric row of the receipt grid DG. Each row's purchase price, quantity,
' discount percent, VAT rate, selling price and planned prices are read from fixed columns, and
' the row's amounts, VAT, expense share, margins and plan differences are written back into the
' same row. The branch is chosen by whether txt_PR1_konto starts with "660". Only in that branch,
' and only when setting Prg_Odluka_Zadolzenie is 0, is the selling price from column 19 kept and a
' margin computed; every other case sets the selling price to the cost. The M_ working fields are
' shared by the whole class and are overwritten row by row.
Option Compare Text

Imports Jalvelix.Funkcionet_Perbashketa


Partial Public Class Mat_Vlezni_Priemnici_Stavki
    Inherits System.Windows.Forms.Form


#Region "VNESI PRIEMNICA"


    ''' <summary>
    ''' Net purchase price of the row being processed; after the loop it holds the value from the
    ''' last row that reached it.
    ''' </summary>
    Private M_cena_bez_DDV As Double

    ''' <summary>
    ''' Each call recomputes the whole grid from its current cells, so because results go back into
    ''' input columns, a second call starts from the rounded values of the first.
    ''' </summary>
    Public Sub Matematika_DDVMK_33()
        Dim a As Integer
        ' An account text shorter than three characters does not start with "660" and takes the
        ' other branch.
        If txt_PR1_konto.Text.StartsWith("660", StringComparison.Ordinal) Then
            For a = 0 To DG.Rows.Count - 1
                ' Rows whose column 1 is not numeric are left untouched.
                If IsNumeric(DG.Item(1, a).Value) Then
                    ' A cell that cannot be converted to the field types throws before any write
                    ' to the row, and the empty Catch then skips that row silently and moves on.
                    Try
                        ' This branch reads the VAT rate from column 16 and writes it back to
                        ' column 16.
                        M_Stapka_DDV = DG.Item(16, a).Value
                        M_cena_bez_DDV = DG.Item(5, a).Value
                        M_kolicina = DG.Item(4, a).Value
                        M_Rabatposto = DG.Item(7, a).Value
                        M_ProdCenaBezDDV = DG.Item(19, a).Value
                        ' Discount money is a percent of the gross line value, for example price
                        ' 100, quantity 3, 10 % gives 30.
                        M_Rabatden = M_cena_bez_DDV * M_kolicina * M_Rabatposto / 100
                        M_Planska_Cena = DG.Item(33, a).Value
                        M_Planska_Prod_Cena = DG.Item(35, a).Value
                        '-- CenaSODDV
                        If Par_DobDDVMK = 1 Then
                            M_Cena_SO_DDV = M_cena_bez_DDV
                        Else
                            '-- Dobavuvac sp. rejm na DDV
                            M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                        End If

                        M_Planski_Iznos = M_Planska_Cena * M_kolicina
                        ' Discounted unit price, for example (100 × 3 − 30) / 3 = 90.
                        M_Edin_Cena_Bez_DDV = ((M_cena_bez_DDV * M_kolicina) - M_Rabatden) / M_kolicina
                        ' The expense share scales the discounted unit price by txt_VkupTroshoci
                        ' divided by Kthe_Iznosin(), and the × 100 / 100 cancels out. For example,
                        ' 50 / 1000 gives 90 × 1.05 − 90 = 4.5. When Kthe_Iznosin() returns 0 the
                        ' share is 0 instead of a division by zero.
                        M_EdinTrosak = ((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina) * (If(Kthe_Iznosin() = 0, 0, txt_VkupTroshoci.Value / Kthe_Iznosin()) * 100 / 100 + 1) - ((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina)
                        ' Despite its name this holds the discounted net unit price plus the
                        ' expense share with no VAT added, here 90 + 4.5 = 94.5, and it is the
                        ' cost basis for the margin and the selling price.
                        M_Edin_Cena_So_DDV = M_Edin_Cena_Bez_DDV + M_EdinTrosak
                        M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                        M_Iznos_So_DDV = M_Edin_Cena_So_DDV * M_kolicina
                        If Par_DobDDVMK = 1 Then
                            M_DDV_Ed_Cena_Vlezen = 0
                        Else
                            ' (cena bez DDV * kol) - rabat den
                            M_DDV_Ed_Cena_Vlezen = ((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina) * (M_Stapka_DDV / 100)
                        End If
                        M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                        M_plan_razlika = M_Iznos_BezDDV - M_Planski_Iznos

                        ' With the setting at 0 the selling price read from column 19 is kept; any
                        ' other value replaces it with the cost, as the else branch of the whole
                        ' method always does.
                        If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_So_DDV
                            ' Margin percent is relative to cost, for example a selling price of
                            ' 120 against 94.5 gives (12000 − 9450) / 94.5 ≈ 26.98.
                            M_Marza_Pos = ((100 * M_ProdCenaBezDDV) - (100 * M_Edin_Cena_So_DDV)) / M_Edin_Cena_So_DDV
                            M_Prod_CenaSODDV = M_ProdCenaBezDDV * ((M_Stapka_DDV / 100) + 1)
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                        Else
                            M_Marza_Den = 0
                            M_Marza_Pos = 0
                            ' The selling price equals the cost, so the margin is zero and the
                            ' VAT-inclusive selling price is cost × (1 + rate / 100).
                            M_ProdCenaBezDDV = M_Edin_Cena_So_DDV
                            M_Prod_CenaSODDV = M_Edin_Cena_So_DDV * ((M_Stapka_DDV / 100) + 1)
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                        End If
                        M_Planska_Prod_Iznos = M_Planska_Prod_Cena * M_kolicina
                        M_Prod_IznosBezDDV = M_ProdCenaBezDDV * M_kolicina
                        M_Plan_Pro_Razlika = M_Prod_IznosBezDDV - M_Planska_Prod_Iznos
                        ' Results are written back into the same columns they were read from (4,
                        ' 5, 7, 16, 19), so the row's inputs are replaced with their rounded
                        ' forms.
                        DG.Item(4, a).Value = NUmDec2(M_kolicina, 4)
                        DG.Item(5, a).Value = NUmDec2(M_cena_bez_DDV, 4)
                        DG.Item(6, a).Value = NUmDec2(M_Cena_SO_DDV, 4)
                        DG.Item(7, a).Value = NUmDec2(M_Rabatposto, 4)
                        DG.Item(8, a).Value = NUmDec2(M_Rabatden, 4)
                        DG.Item(9, a).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                        DG.Item(10, a).Value = NUmDec2(M_EdinTrosak, 4)
                        DG.Item(11, a).Value = NUmDec2(M_Edin_Cena_So_DDV, 4)
                        DG.Item(12, a).Value = NUmDec2(M_Iznos_BezDDV, 4)
                        DG.Item(13, a).Value = NUmDec2(M_Iznos_So_DDV, 4)
                        DG.Item(14, a).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                        DG.Item(15, a).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)
                        DG.Item(16, a).Value = NUmDec2(M_Stapka_DDV, 4)
                        DG.Item(17, a).Value = NUmDec2(M_Marza_Pos, 4)
                        DG.Item(18, a).Value = NUmDec2(M_Marza_Den, 4)
                        DG.Item(19, a).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                        DG.Item(20, a).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                        DG.Item(21, a).Value = NUmDec2(M_ProdCenaBezDDV * M_kolicina, 4)
                        DG.Item(22, a).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                        ' Columns 23 and 24 are reset to zero on every row that is recalculated.
                        DG.Item(23, a).Value = 0
                        DG.Item(24, a).Value = 0
                        'ZA MARZATA        M_Marza_Den
                        If M_Marza_Den < 0 Then
                            DG.Item(17, a).Style.BackColor = Color.LightSalmon
                            DG.Item(18, a).Style.BackColor = Color.LightSalmon
                            DG.Item(19, a).Style.BackColor = Color.LightSalmon
                            DG.Item(20, a).Style.BackColor = Color.LightSalmon
                            DG.Item(21, a).Style.BackColor = Color.LightSalmon
                            DG.Item(22, a).Style.BackColor = Color.LightSalmon
                        Else
                            DG.Item(17, a).Style.BackColor = Color.LightGray
                            DG.Item(18, a).Style.BackColor = Color.LightGray
                            DG.Item(19, a).Style.BackColor = Color.LightGray
                            DG.Item(20, a).Style.BackColor = Color.LightGray
                            DG.Item(21, a).Style.BackColor = Color.LightGray
                            DG.Item(22, a).Style.BackColor = Color.LightGray
                        End If
                        ' The plan columns are written without NUmDec2, unlike the columns above.
                        DG.Item(33, a).Value = M_Planska_Cena
                        DG.Item(34, a).Value = M_Planski_Iznos
                        DG.Item(35, a).Value = M_Planska_Prod_Cena
                        DG.Item(36, a).Value = M_Planska_Prod_Iznos
                        DG.Item(37, a).Value = M_plan_razlika
                        DG.Item(38, a).Value = M_Plan_Pro_Razlika
                    Catch ex As Exception
                    End Try
                End If
            Next
        Else
            ' For accounts not starting with "660" the same columns are read, but the selling
            ' price is always derived from the cost whatever Prg_Odluka_Zadolzenie says.
            For a = 0 To DG.Rows.Count - 1
                If IsNumeric(DG.Item(1, a).Value) Then
                    Try
                        M_Stapka_DDV = DG.Item(16, a).Value
                        M_cena_bez_DDV = (DG.Item(5, a).Value)
                        M_kolicina = DG.Item(4, a).Value
                        M_Rabatposto = DG.Item(7, a).Value
                        M_ProdCenaBezDDV = DG.Item(19, a).Value
                        M_Rabatden = M_cena_bez_DDV * M_kolicina * M_Rabatposto / 100
                        M_Planska_Cena = DG.Item(33, a).Value
                        M_Planska_Prod_Cena = DG.Item(35, a).Value

                        '-- CenaSODDV
                        If Par_DobDDVMK = 1 Then
                            '-- Dobavuvac ne e sp. rejm na DDV
                            M_Cena_SO_DDV = M_cena_bez_DDV
                        Else
                            '-- Dobavuvac sp. rejm na DDV
                            M_Cena_SO_DDV = M_cena_bez_DDV * ((M_Stapka_DDV / 100) + 1)
                        End If
                        M_Edin_Cena_Bez_DDV = ((M_cena_bez_DDV * M_kolicina) - M_Rabatden) / M_kolicina

                        M_EdinTrosak = ((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina) * (If(Kthe_Iznosin() = 0, 0, txt_VkupTroshoci.Value / Kthe_Iznosin()) * 100 / 100 + 1) - ((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina)
                        M_Edin_Cena_So_DDV = M_Edin_Cena_Bez_DDV + M_EdinTrosak
                        M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                        M_Iznos_So_DDV = M_Edin_Cena_So_DDV * M_kolicina

                        If Par_DobDDVMK = 1 Then
                            M_DDV_Ed_Cena_Vlezen = 0
                        Else
                            '-- Dobavuvac sp. rejm na DDV
                            M_DDV_Ed_Cena_Vlezen = ((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina) * (M_Stapka_DDV / 100)
                        End If
                        M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina

                        ' The margin is forced to zero, so the colour test below compares zero.
                        M_Marza_Den = 0
                        M_Marza_Pos = 0
                        M_ProdCenaBezDDV = M_Edin_Cena_So_DDV
                        ' For example, a cost of 94.5 at rate 18 gives 94.5 × 1.18 = 111.51, and
                        ' the line amount multiplies it by the quantity.
                        M_Prod_CenaSODDV = M_Edin_Cena_So_DDV * ((M_Stapka_DDV / 100) + 1)

                        M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                        M_Planski_Iznos = M_Planska_Cena * M_kolicina
                        M_Planska_Prod_Iznos = M_Planska_Prod_Cena * M_kolicina
                        ' Plan difference is the actual net line amount minus the planned one, for
                        ' example 270 − 3 × 85 = 15.
                        M_plan_razlika = M_Iznos_BezDDV - M_Planski_Iznos
                        M_Prod_IznosBezDDV = M_ProdCenaBezDDV * M_kolicina
                        ' The selling-side difference uses the overwritten selling price, so here
                        ' it compares the cost-based amount with the planned selling amount.
                        M_Plan_Pro_Razlika = M_Prod_IznosBezDDV - M_Planska_Prod_Iznos
                        DG.Item(4, a).Value = NUmDec2(M_kolicina, 4)
                        DG.Item(5, a).Value = NUmDec2(M_cena_bez_DDV, 4)
                        DG.Item(6, a).Value = NUmDec2(M_Cena_SO_DDV, 4)
                        DG.Item(7, a).Value = NUmDec2(M_Rabatposto, 4)
                        DG.Item(8, a).Value = NUmDec2(M_Rabatden, 4)
                        DG.Item(9, a).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                        DG.Item(10, a).Value = NUmDec2(M_EdinTrosak, 4)
                        DG.Item(11, a).Value = NUmDec2(M_Edin_Cena_So_DDV, 4)
                        DG.Item(12, a).Value = NUmDec2(M_Iznos_BezDDV, 4)
                        DG.Item(13, a).Value = NUmDec2(M_Iznos_So_DDV, 4)
                        DG.Item(14, a).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                        DG.Item(15, a).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)
                        DG.Item(16, a).Value = NUmDec2(M_Stapka_DDV, 4)
                        DG.Item(17, a).Value = NUmDec2(M_Marza_Pos, 4)
                        DG.Item(18, a).Value = NUmDec2(M_Marza_Den, 4)
                        DG.Item(19, a).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                        DG.Item(20, a).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                        DG.Item(21, a).Value = NUmDec2(M_ProdCenaBezDDV * M_kolicina, 4)
                        DG.Item(22, a).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                        DG.Item(23, a).Value = 0
                        DG.Item(24, a).Value = 0
                        'ZA MARZATA        M_Marza_Den
                        If M_Marza_Den < 0 Then
                            DG.Item(17, a).Style.BackColor = Color.LightSalmon
                            DG.Item(18, a).Style.BackColor = Color.LightSalmon
                            DG.Item(19, a).Style.BackColor = Color.LightSalmon
                            DG.Item(20, a).Style.BackColor = Color.LightSalmon
                            DG.Item(21, a).Style.BackColor = Color.LightSalmon
                            DG.Item(22, a).Style.BackColor = Color.LightSalmon
                        Else
                            DG.Item(17, a).Style.BackColor = Color.LightGray
                            DG.Item(18, a).Style.BackColor = Color.LightGray
                            DG.Item(19, a).Style.BackColor = Color.LightGray
                            DG.Item(20, a).Style.BackColor = Color.LightGray
                            DG.Item(21, a).Style.BackColor = Color.LightGray
                            DG.Item(22, a).Style.BackColor = Color.LightGray
                        End If
                        ' The plan values are written unrounded, as in the first branch.
                        DG.Item(33, a).Value = M_Planska_Cena
                        DG.Item(34, a).Value = M_Planski_Iznos
                        DG.Item(35, a).Value = M_Planska_Prod_Cena
                        DG.Item(36, a).Value = M_Planska_Prod_Iznos
                        DG.Item(37, a).Value = M_plan_razlika
                        DG.Item(38, a).Value = M_Plan_Pro_Razlika
                    Catch ex As Exception
                    End Try
                End If
            Next
        End If
    End Sub

#End Region
End Class
