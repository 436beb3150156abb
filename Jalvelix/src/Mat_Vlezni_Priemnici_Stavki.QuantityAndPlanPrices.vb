' Recomputes the pricing columns of the grid DG from the values typed into each row.
' Matematika_DDVMK_4 walks every row whose column 1 is numeric. It reads quantity, price,
' discount, VAT rate, selling price and plan prices, then derives the discounted unit price, the
' apportioned cost, input VAT, margin and totals, writes them back and colours the margin cells.
' Matematika_PlanCeni redoes only the plan columns 33 to 38 of the current row, using the amounts
' already stored in columns 12 and 21. Both methods carry values through the shared fields below
' rather than locals, so after a call those fields hold the last row processed.
Option Compare Text

Imports System.Data.OleDb
Imports dbase
Imports Infragistics.Win.UltraWinGrid


Partial Public Class Mat_Vlezni_Priemnici_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Purchase-side working values for one row; each row overwrites them, so nothing carries
    ''' meaning from one row to the next.
    ''' </summary>
    Private M_kolicina As Double
    Private M_Rabatposto As Double
    Private M_Rabatden As Double
    Private M_Edin_Cena_Bez_DDV As Double
    Private M_Iznos_BezDDV As Double
    Private M_DDV_Ed_Cena_Vlezen As Double
    Private M_DDV_Iznos_Vlezen As Double
    Private M_Stapka_DDV As Double

    ''' <summary>
    ''' Cost, margin and plan values; M_Planska_Cena and M_Planska_Prod_Cena are read from columns
    ''' 33 and 35, the rest are derived.
    ''' </summary>
    Private M_EdinTrosak As Double
    Private M_Marza_Den As Double
    Private M_Planska_Cena As Double
    Private M_Planski_Iznos As Double
    Private M_Planska_Prod_Cena As Double
    Private M_Planska_Prod_Iznos As Double

    ''' <summary>
    ''' Selling-side values; M_ProdCenaBezDDV is read from column 19 but can be replaced by the cost
    ''' price before being written back.
    ''' </summary>
    Private M_ProdCenaBezDDV As Double
    Private M_Prod_CenaSODDV As Double
    Private M_Prod_IznosSoDDV As Double
    Private M_Marza_Pos As Double
    Private M_Cena_SO_DDV As Double
    Private M_Edin_Cena_So_DDV As Double
    Private M_Iznos_So_DDV As Double
    Private M_Prod_IznosBezDDV As Double
    ''' <summary>
    ''' Each plan difference is the actual amount minus the plan amount, stored in columns 37 and
    ''' 38.
    ''' </summary>
    Dim M_plan_razlika As Double, M_Plan_Pro_Razlika As Double

    ''' <summary>
    ''' Both branches use the same purchase formulas and differ only in how the selling price and
    ''' margin are set: the "660" branch consults My.Settings.Prg_Odluka_Zadolzenie, the other
    ''' always prices at cost.
    ''' </summary>
    Public Sub Matematika_DDVMK_4()
        Dim I As Integer
        ' An account text shorter than three characters does not start with "660" and takes the
        ' other branch.
        If txt_PR1_konto.Text.StartsWith("660") Then
            For i = 0 To DG.Rows.Count - 1


                ' Rows whose column 1 is not numeric are left untouched.
                If IsNumeric(DG.Item(1, i).Value) Then
                    ' Any exception in a row, such as a cell that cannot convert to Double, is
                    ' swallowed. Cells already written for that row keep their new values, the
                    ' rest are skipped, and the loop moves on.
                    Try
                        M_Stapka_DDV = DG.Item(16, i).Value
                        M_cena_bez_DDV = DG.Item(5, i).Value
                        M_kolicina = DG.Item(4, i).Value
                        M_Rabatposto = DG.Item(7, i).Value
                        M_ProdCenaBezDDV = DG.Item(19, i).Value
                        ' Discount amount for the whole line, e.g. price 100, quantity 10, 5%
                        ' gives 100*10*5/100 = 50.
                        M_Rabatden = M_cena_bez_DDV * M_kolicina * M_Rabatposto / 100
                        M_Planska_Cena = DG.Item(33, i).Value
                        M_Planska_Prod_Cena = DG.Item(35, i).Value
                        ' With Par_DobDDVMK = 1 column 6 just repeats the net price and the input
                        ' VAT below is zeroed as well.
                        If Par_DobDDVMK = 1 Then
                            M_Cena_SO_DDV = M_cena_bez_DDV
                        Else
                            M_Cena_SO_DDV = M_cena_bez_DDV * (M_Stapka_DDV / 100 + 1)
                        End If
                        M_Planski_Iznos = M_Planska_Cena * M_kolicina
                        ' Net unit price after discount: (1000 - 50) / 10 = 95. A quantity of 0
                        ' gives 0/0, which is NaN for Doubles, not an exception, so the Catch does
                        ' not intercept it.
                        M_Edin_Cena_Bez_DDV = (M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina
                        ' The *100/100 cancels, so this reduces to net unit price times the ratio
                        ' of txt_VkupTroshoci to Kthe_Iznosin(). With 200 and 1000 the ratio is
                        ' 0.2 and the cost share is 95*1.2 - 95 = 19. When Kthe_Iznosin() returns
                        ' 0 the ratio is taken as 0 and no cost is added.
                        M_EdinTrosak = ((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina * ((((If(Kthe_Iznosin() = 0, 0, txt_VkupTroshoci.Value / Kthe_Iznosin())) * 100) / 100) + 1)) - ((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina)
                        ' Net price plus cost share, 95 + 19 = 114; despite the field name no VAT
                        ' is added here, and this value is the base for margin and selling price.
                        M_Edin_Cena_So_DDV = M_Edin_Cena_Bez_DDV + M_EdinTrosak
                        M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                        M_Iznos_So_DDV = M_Edin_Cena_So_DDV * M_kolicina
                        If Par_DobDDVMK = 1 Then
                            M_DDV_Ed_Cena_Vlezen = 0
                        Else
                            ' Input VAT is taken on the net unit price only, without the cost
                            ' share: 95 * 18/100 = 17.1.
                            M_DDV_Ed_Cena_Vlezen = ((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina) * (M_Stapka_DDV / 100)
                        End If
                        M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                        M_plan_razlika = M_Iznos_BezDDV - M_Planski_Iznos
                        ' Setting 0 keeps the selling price from column 19 and measures margin
                        ' against the cost price. Selling at 130 against 114 gives 16 per unit and
                        ' 100*16/114 ≈ 14.04%. A cost price of 0 makes the percentage Infinity or
                        ' NaN.
                        If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                            M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_So_DDV
                            M_Marza_Pos = ((100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_So_DDV) / M_Edin_Cena_So_DDV)
                            M_Prod_CenaSODDV = M_ProdCenaBezDDV * (M_Stapka_DDV / 100 + 1)
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina

                        Else
                            ' Otherwise margin is zero and the selling price is forced to the cost
                            ' price, overwriting what column 19 held.
                            M_Marza_Den = 0
                            M_Marza_Pos = 0
                            M_ProdCenaBezDDV = M_Edin_Cena_So_DDV
                            M_Prod_CenaSODDV = M_Edin_Cena_So_DDV * (M_Stapka_DDV / 100 + 1)
                            M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                        End If

                        ' Plan selling amount uses the plan price from column 35, compared against
                        ' the actual net selling amount.
                        M_Planska_Prod_Iznos = M_Planska_Prod_Cena * M_kolicina
                        M_Prod_IznosBezDDV = M_ProdCenaBezDDV * M_kolicina
                        M_Plan_Pro_Razlika = M_Prod_IznosBezDDV - M_Planska_Prod_Iznos

                        ' Every derived value goes back through NUmDec2 with 4; the plan columns
                        ' 33 to 38 further down are written without it.
                        DG.Item(4, i).Value = NUmDec2(M_kolicina, 4)
                        DG.Item(5, i).Value = NUmDec2(M_cena_bez_DDV, 4)
                        DG.Item(6, i).Value = NUmDec2(M_Cena_SO_DDV, 4)
                        DG.Item(7, i).Value = NUmDec2(M_Rabatposto, 4)
                        DG.Item(8, i).Value = NUmDec2(M_Rabatden, 4)
                        DG.Item(9, i).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                        DG.Item(10, i).Value = NUmDec2(M_EdinTrosak, 4)
                        DG.Item(11, i).Value = NUmDec2(M_Edin_Cena_So_DDV, 4)
                        DG.Item(12, i).Value = NUmDec2(M_Iznos_BezDDV, 4)
                        DG.Item(13, i).Value = NUmDec2(M_Iznos_So_DDV, 4)
                        DG.Item(14, i).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                        DG.Item(15, i).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)
                        DG.Item(16, i).Value = NUmDec2(M_Stapka_DDV, 4)
                        DG.Item(17, i).Value = NUmDec2(M_Marza_Pos, 4)
                        DG.Item(18, i).Value = NUmDec2(M_Marza_Den, 4)
                        DG.Item(19, i).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                        DG.Item(20, i).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                        ' Column 21 gets the same product as M_Prod_IznosBezDDV;
                        ' Matematika_PlanCeni later reads it back from here.
                        DG.Item(21, i).Value = NUmDec2(M_ProdCenaBezDDV * M_kolicina, 4)
                        DG.Item(22, i).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                        ' Columns 23 and 24 are reset to 0 on every row this method recalculates.
                        DG.Item(23, i).Value = 0
                        DG.Item(24, i).Value = 0





                        ' A negative per-unit margin colours columns 17 to 22 salmon; a zero or
                        ' positive one resets them to gray, so colours follow the latest
                        ' recalculation.
                        If M_Marza_Den < 0 Then
                            DG.Item(17, i).Style.BackColor = Color.LightSalmon
                            DG.Item(18, i).Style.BackColor = Color.LightSalmon
                            DG.Item(19, i).Style.BackColor = Color.LightSalmon
                            DG.Item(20, i).Style.BackColor = Color.LightSalmon
                            DG.Item(21, i).Style.BackColor = Color.LightSalmon
                            DG.Item(22, i).Style.BackColor = Color.LightSalmon
                        Else

                            DG.Item(17, i).Style.BackColor = Color.LightGray
                            DG.Item(18, i).Style.BackColor = Color.LightGray
                            DG.Item(19, i).Style.BackColor = Color.LightGray
                            DG.Item(20, i).Style.BackColor = Color.LightGray
                            DG.Item(21, i).Style.BackColor = Color.LightGray
                            DG.Item(22, i).Style.BackColor = Color.LightGray
                        End If

                        ' Plan values are stored unrounded, including the differences actual minus
                        ' plan.
                        DG.Item(33, i).Value = M_Planska_Cena
                        DG.Item(34, i).Value = M_Planski_Iznos
                        DG.Item(35, i).Value = M_Planska_Prod_Cena
                        DG.Item(36, i).Value = M_Planska_Prod_Iznos
                        DG.Item(37, i).Value = M_plan_razlika
                        DG.Item(38, i).Value = M_Plan_Pro_Razlika

                    Catch ex As Exception

                    End Try

                End If


            Next


        Else

            ' Non-"660" branch: the purchase formulas repeat the ones above, but margin is always
            ' 0 and selling price always equals cost price, whatever the setting.
            For i = 0 To Me.DG.Rows.Count - 1


                If IsNumeric(Me.DG.Item(1, i).Value) Then
                    Try
                        M_Stapka_DDV = Me.DG.Item(16, i).Value
                        M_cena_bez_DDV = Me.DG.Item(5, i).Value
                        M_kolicina = Me.DG.Item(4, i).Value
                        M_Rabatposto = Me.DG.Item(7, i).Value
                        M_ProdCenaBezDDV = Me.DG.Item(19, i).Value
                        M_Rabatden = M_cena_bez_DDV * M_kolicina * M_Rabatposto / 100
                        M_Planska_Cena = Me.DG.Item(33, i).Value
                        M_Planska_Prod_Cena = Me.DG.Item(35, i).Value
                        If Par_DobDDVMK = 1 Then
                            M_Cena_SO_DDV = M_cena_bez_DDV
                        Else
                            M_Cena_SO_DDV = M_cena_bez_DDV * (M_Stapka_DDV / 100 + 1)
                        End If

                        M_Edin_Cena_Bez_DDV = (M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina
                        M_EdinTrosak = ((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina * ((((If(Kthe_Iznosin() = 0, 0, txt_VkupTroshoci.Value / Kthe_Iznosin())) * 100) / 100) + 1)) - ((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina)
                        M_Edin_Cena_So_DDV = M_Edin_Cena_Bez_DDV + M_EdinTrosak
                        M_Iznos_BezDDV = M_Edin_Cena_Bez_DDV * M_kolicina
                        M_Iznos_So_DDV = M_Edin_Cena_So_DDV * M_kolicina
                        If Par_DobDDVMK = 1 Then
                            M_DDV_Ed_Cena_Vlezen = 0
                        Else
                            M_DDV_Ed_Cena_Vlezen = ((M_cena_bez_DDV * M_kolicina - M_Rabatden) / M_kolicina) * (M_Stapka_DDV / 100)
                        End If
                        M_DDV_Iznos_Vlezen = M_DDV_Ed_Cena_Vlezen * M_kolicina
                        M_Marza_Den = 0
                        M_Marza_Pos = 0

                        ' Selling price is the cost price, e.g. 114, so the selling amount without
                        ' VAT is 1140 for quantity 10.
                        M_ProdCenaBezDDV = M_Edin_Cena_So_DDV
                        M_Prod_CenaSODDV = M_Edin_Cena_So_DDV * (M_Stapka_DDV / 100 + 1)
                        M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                        M_Planski_Iznos = M_Planska_Cena * M_kolicina
                        M_Planska_Prod_Iznos = M_Planska_Prod_Cena * M_kolicina
                        M_plan_razlika = M_Iznos_BezDDV - M_Planski_Iznos
                        M_Prod_IznosBezDDV = M_ProdCenaBezDDV * M_kolicina
                        M_Plan_Pro_Razlika = M_Prod_IznosBezDDV - M_Planska_Prod_Iznos

                        Me.DG.Item(4, i).Value = NUmDec2(M_kolicina, 4)
                        Me.DG.Item(5, i).Value = NUmDec2(M_cena_bez_DDV, 4)
                        Me.DG.Item(6, i).Value = NUmDec2(M_Cena_SO_DDV, 4)
                        Me.DG.Item(7, i).Value = NUmDec2(M_Rabatposto, 4)
                        Me.DG.Item(8, i).Value = NUmDec2(M_Rabatden, 4)
                        Me.DG.Item(9, i).Value = NUmDec2(M_Edin_Cena_Bez_DDV, 4)
                        Me.DG.Item(10, i).Value = NUmDec2(M_EdinTrosak, 4)
                        Me.DG.Item(11, i).Value = NUmDec2(M_Edin_Cena_So_DDV, 4)
                        Me.DG.Item(12, i).Value = NUmDec2(M_Iznos_BezDDV, 4)
                        Me.DG.Item(13, i).Value = NUmDec2(M_Iznos_So_DDV, 4)
                        Me.DG.Item(14, i).Value = NUmDec2(M_DDV_Ed_Cena_Vlezen, 4)
                        Me.DG.Item(15, i).Value = NUmDec2(M_DDV_Iznos_Vlezen, 4)
                        Me.DG.Item(16, i).Value = NUmDec2(M_Stapka_DDV, 4)
                        Me.DG.Item(17, i).Value = NUmDec2(M_Marza_Pos, 4)
                        Me.DG.Item(18, i).Value = NUmDec2(M_Marza_Den, 4)
                        Me.DG.Item(19, i).Value = NUmDec2(M_ProdCenaBezDDV, 4)
                        Me.DG.Item(20, i).Value = NUmDec2(M_Prod_CenaSODDV, 4)
                        Me.DG.Item(21, i).Value = NUmDec2(M_ProdCenaBezDDV * M_kolicina, 4)
                        Me.DG.Item(22, i).Value = NUmDec2(M_Prod_IznosSoDDV, 4)
                        Me.DG.Item(23, i).Value = 0
                        Me.DG.Item(24, i).Value = 0
                        ' M_Marza_Den was set to 0 above, so this branch always takes the gray
                        ' path.
                        If M_Marza_Den < 0 Then
                            Me.DG.Item(17, i).Style.BackColor = Color.LightSalmon
                            Me.DG.Item(18, i).Style.BackColor = Color.LightSalmon
                            Me.DG.Item(19, i).Style.BackColor = Color.LightSalmon
                            Me.DG.Item(20, i).Style.BackColor = Color.LightSalmon
                            Me.DG.Item(21, i).Style.BackColor = Color.LightSalmon
                            Me.DG.Item(22, i).Style.BackColor = Color.LightSalmon
                        Else

                            Me.DG.Item(17, i).Style.BackColor = Color.LightGray
                            Me.DG.Item(18, i).Style.BackColor = Color.LightGray
                            Me.DG.Item(19, i).Style.BackColor = Color.LightGray
                            Me.DG.Item(20, i).Style.BackColor = Color.LightGray
                            Me.DG.Item(21, i).Style.BackColor = Color.LightGray
                            Me.DG.Item(22, i).Style.BackColor = Color.LightGray
                        End If

                        Me.DG.Item(33, i).Value = M_Planska_Cena
                        Me.DG.Item(34, i).Value = M_Planski_Iznos
                        Me.DG.Item(35, i).Value = M_Planska_Prod_Cena
                        Me.DG.Item(36, i).Value = M_Planska_Prod_Iznos
                        Me.DG.Item(37, i).Value = M_plan_razlika
                        Me.DG.Item(38, i).Value = M_Plan_Pro_Razlika
                    Catch ex As Exception

                    End Try

                End If


            Next

        End If


    End Sub
    ''' <summary>
    ''' Recalculates only the plan columns of the selected row, reading the net amount (column 12)
    ''' and selling amount (column 21) as they stand instead of recomputing them. Run
    ''' Matematika_DDVMK_4 first if quantity or prices changed.
    ''' </summary>
    Public Sub Matematika_PlanCeni()
        Dim i As Integer = DG.CurrentRow.Index

        ' Same row filter as the full recalculation: a non-numeric column 1 leaves the row
        ' unchanged.
        If IsNumeric(Me.DG.Item(1, i).Value) Then
            Try
                M_Iznos_BezDDV = Me.DG.Item(12, i).Value
                M_kolicina = Me.DG.Item(4, i).Value
                M_Prod_IznosBezDDV = Me.DG.Item(21, i).Value
                M_Planska_Cena = Me.DG.Item(33, i).Value
                M_Planska_Prod_Cena = Me.DG.Item(35, i).Value
                ' Plan price 90 with quantity 10 gives 900; with a net amount of 950 in column 12
                ' the difference is 50.
                M_Planski_Iznos = M_Planska_Cena * M_kolicina
                M_plan_razlika = M_Iznos_BezDDV - M_Planski_Iznos
                M_Planska_Prod_Iznos = M_Planska_Prod_Cena * M_kolicina
                M_Plan_Pro_Razlika = M_Prod_IznosBezDDV - M_Planska_Prod_Iznos


                ' Columns 33 and 35 are written back as the Doubles read, so their content is
                ' normalised to numbers.
                Me.DG.Item(33, i).Value = M_Planska_Cena
                Me.DG.Item(34, i).Value = M_Planski_Iznos
                Me.DG.Item(35, i).Value = M_Planska_Prod_Cena
                Me.DG.Item(36, i).Value = M_Planska_Prod_Iznos
                Me.DG.Item(37, i).Value = M_plan_razlika
                Me.DG.Item(38, i).Value = M_Plan_Pro_Razlika
            Catch ex As Exception

            End Try

        End If

    End Sub
End Class
