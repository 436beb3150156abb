' Recalculates selling prices, output VAT and margins for rows of the grid DG, derives a row's
' quantity from a measured quantity less a shrinkage percentage, and totals the grid into
' per-VAT-rate summary grids and form totals. Matematika_DDVMK_19 sends a row to the transfer
' calculation when Par_TipDok is "663444" and to Matematika_DDVMK_19_PLT otherwise. The per-row
' methods work through form-level fields such as M_kolicina and M_Prod_CenaSODDV, so a value set
' by one call is still there in the next. mat_Shumat_Gjithsej reads the row results back and, when
' expenses are positive, hands over to Matematika_4_5_7_PLT_MeTroshak. Option Compare Text makes
' the string comparisons here, including the account-prefix checks, case-insensitive.
Option Compare Text

Partial Public Class MatEX_PLT_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds one row per VAT rate, with the rate in column 0. mat_Shumat_Gjithsej adds one row to
    ''' each summary grid for every row here.
    ''' </summary>
    Dim DT_TatIN As DataTable
    ''' <summary>
    ''' Measured quantity (column 40) and shrinkage percentage (column 41), read and written back by
    ''' Matematika_DDVMK_40_41.
    ''' </summary>
    Dim M_Merena_Kolicina As Double
    Dim M_ProcKalo As Double

    ''' <summary>
    ''' Fills the selling-side columns 16 to 22 of one row from the purchase price (column 5) and
    ''' quantity (column 4). The branch is chosen by the account prefix.
    ''' </summary>
    Public Sub Matematika_DDVMK_19_Prenos(ByVal row As Object)
        ' The first three characters of the account text are taken. A shorter account is used as
        ' it is and matches no branch.
        Dim Konto3 As String = If(txt_Dob_Konto.Text.Length >= 3, txt_Dob_Konto.Text.Substring(0, 3), txt_Dob_Konto.Text)
        M_Edin_Cena_Bez_DDV = NotNUmber(DG.Item(5, row).Value, 0)
        M_kolicina = NotNUmber(DG.Item(4, row).Value, 0)

        ' Prefixes 663 and 633 take the VAT-inclusive selling price from column 19 and the VAT
        ' rate from column 15. For example, 118 at rate 18 gives a net price of 118 / 1.18 = 100
        ' and unit VAT of 18. With quantity 3, that is 54 VAT and a gross amount of 354.
        If Konto3 = "663" Then
            Try
                M_Prod_CenaSODDV = NotNUmber(DG.Item(19, row).Value, 0)
                ' A rate of 0 divides by 1, so the net price equals the gross price and the output
                ' VAT is 0.
                M_ProdCenaBezDDV = M_Prod_CenaSODDV / ((NotNUmber(DG.Item(15, row).Value, 0) / 100) + 1)
                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                ' The margin percentage is measured against the purchase price without VAT. For
                ' example, a cost of 100 and a net selling price of 125 give a margin of 25 and
                ' 25%. A cost of 0 stores the net selling price instead.
                If M_Edin_Cena_Bez_DDV = 0 Then M_Marza_Pos = M_ProdCenaBezDDV Else M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV
            Catch ex As Exception

            End Try
        ElseIf Konto3 = "633" Then
            Try
                M_Prod_CenaSODDV = NotNUmber(DG.Item(19, row).Value, 0)
                M_ProdCenaBezDDV = M_Prod_CenaSODDV / ((NotNUmber(DG.Item(15, row).Value, 0) / 100) + 1)
                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                M_DDVEdinCena_Izlez = M_Prod_CenaSODDV - M_ProdCenaBezDDV
                M_DDV_Iznos_Izlez = M_DDVEdinCena_Izlez * M_kolicina
                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                If M_Edin_Cena_Bez_DDV = 0 Then M_Marza_Pos = M_ProdCenaBezDDV Else M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV
            Catch ex As Exception

            End Try
        ElseIf Konto3 = "660" Then
            Try
                ' With the setting at 0, the grid's selling price is used. Otherwise the selling
                ' prices are set equal to the purchase prices, which gives a margin of 0.
                ' M_edin_cena_So_DDV is not set in this method, so it carries whatever an earlier
                ' calculation left there.
                If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                    M_Prod_CenaSODDV = NotNUmber(DG.Item(19, row).Value, 0)
                    M_ProdCenaBezDDV = M_Prod_CenaSODDV / ((NotNUmber(DG.Item(15, row).Value, 0) / 100) + 1)
                Else
                    M_ProdCenaBezDDV = M_Edin_Cena_Bez_DDV
                    M_Prod_CenaSODDV = M_edin_cena_So_DDV
                End If
                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                ' Output VAT is always zero for prefix 660, although column 20 still holds the
                ' gross price times quantity.
                M_DDVEdinCena_Izlez = 0
                M_DDV_Iznos_Izlez = 0
                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                If M_Edin_Cena_Bez_DDV = 0 Then M_Marza_Pos = M_ProdCenaBezDDV Else M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV
            Catch ex As Exception

            End Try
        ElseIf Konto3 = "310" Then
            ' Prefixes 310 and 630 treat column 19 as both the net and the gross price, so no VAT
            ' is split out.
            Try
                M_ProdCenaBezDDV = NotNUmber(DG.Item(19, row).Value, 0)
                M_Prod_CenaSODDV = NotNUmber(DG.Item(19, row).Value, 0)
                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                M_DDVEdinCena_Izlez = 0
                M_DDV_Iznos_Izlez = 0
                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                If M_Edin_Cena_Bez_DDV = 0 Then M_Marza_Pos = M_ProdCenaBezDDV Else M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV
            Catch ex As Exception

            End Try
        ElseIf Konto3 = "630" Then
            Try
                M_ProdCenaBezDDV = NotNUmber(DG.Item(19, row).Value, 0)
                M_Prod_CenaSODDV = NotNUmber(DG.Item(19, row).Value, 0)
                M_Prod_IznosSoDDV = M_Prod_CenaSODDV * M_kolicina
                M_DDVEdinCena_Izlez = 0
                M_DDV_Iznos_Izlez = 0
                M_Marza_Den = M_ProdCenaBezDDV - M_Edin_Cena_Bez_DDV
                If M_Edin_Cena_Bez_DDV = 0 Then M_Marza_Pos = M_ProdCenaBezDDV Else M_Marza_Pos = (100 * M_ProdCenaBezDDV - 100 * M_Edin_Cena_Bez_DDV) / M_Edin_Cena_Bez_DDV
            Catch ex As Exception

            End Try
        Else
            ' Any other prefix leaves the row unchanged, including column 37.
            Exit Sub
        End If

        ' These writes run whether or not a branch finished. A caught exception leaves the member
        ' fields holding the values from the previous call, and those values land in this row.
        DG.Item(16, row).Value = NUmDec2(M_Marza_Pos, 3)
        DG.Item(17, row).Value = NUmDec2(M_Marza_Den, 3)
        DG.Item(18, row).Value = NUmDec2(M_ProdCenaBezDDV, 3)
        DG.Item(19, row).Value = NUmDec2(M_Prod_CenaSODDV, 3)
        DG.Item(20, row).Value = NUmDec2(M_Prod_IznosSoDDV, 3)
        DG.Item(21, row).Value = NUmDec2(M_DDVEdinCena_Izlez, 3)
        DG.Item(22, row).Value = NUmDec2(M_DDV_Iznos_Izlez, 3)
        ' Column 37 is multiplied by quantity into V_VredBezTroshok by mat_Shumat_Gjithsej, so a
        ' row processed here adds nothing to that total.
        DG.Item(37, row).Value = 0
    End Sub

    Public Overloads Sub Matematika_DDVMK_19(ByVal Row As Integer)
        If Par_TipDok = "663444" Then
            Matematika_DDVMK_19_Prenos(Row)
        Else
            Matematika_DDVMK_19_PLT(Row)
        End If
    End Sub


    ''' <summary>
    ''' Derives a row's quantity from the measured quantity reduced by the shrinkage percentage. For
    ''' example, 200 measured with 2.5% shrinkage gives 200 × 0.975 = 195, and at a price of 10 that
    ''' is 1950. The price goes into both the net and gross columns, and the tax, margin and selling
    ''' columns are zeroed.
    ''' </summary>
    Public Overloads Sub Matematika_DDVMK_40_41(ByVal Row As Integer)

        If Par_Pr1 = Nothing Then
            Exit Sub
        End If

        Try
            ' Cell values are converted straight to Double. A DBNull or non-numeric cell throws
            ' here, and the empty Catch then ends the method before any cell has been written.
            M_Merena_Kolicina = DG.Item(40, Row).Value
            M_ProcKalo = DG.Item(41, Row).Value
            M_Cena_SO_DDV = DG.Item(6, Row).Value

            If M_ProcKalo = 0 Then
                M_kolicina = M_Merena_Kolicina
                M_Iznos_So_DDV = M_kolicina * M_Cena_SO_DDV
            Else
                ' A percentage of 100 gives quantity 0, and a percentage above 100 gives a
                ' negative quantity.
                M_kolicina = M_Merena_Kolicina * (1 - (M_ProcKalo / 100))
                M_Iznos_So_DDV = M_kolicina * M_Cena_SO_DDV
            End If

            DG.Item(4, Row).Value = NUmDec2(M_kolicina, 3)
            DG.Item(5, Row).Value = NUmDec2(M_Cena_SO_DDV, 3)
            DG.Item(6, Row).Value = NUmDec2(M_Cena_SO_DDV, 3)
            DG.Item(7, Row).Value = 0
            DG.Item(8, Row).Value = 0

            DG.Item(9, Row).Value = NUmDec2(M_Cena_SO_DDV, 3)
            DG.Item(10, Row).Value = NUmDec2(M_Cena_SO_DDV, 3)
            DG.Item(11, Row).Value = NUmDec2(M_Iznos_So_DDV, 3)
            DG.Item(12, Row).Value = NUmDec2(M_Iznos_So_DDV, 3)
            DG.Item(13, Row).Value = 0
            DG.Item(14, Row).Value = 0
            DG.Item(15, Row).Value = 0
            DG.Item(16, Row).Value = 0
            DG.Item(17, Row).Value = 0
            DG.Item(18, Row).Value = 0

            DG.Item(19, Row).Value = 0
            DG.Item(20, Row).Value = 0
            DG.Item(21, Row).Value = 0
            DG.Item(22, Row).Value = 0
            DG.Item(37, Row).Value = 0

            DG.Item(40, Row).Value = M_Merena_Kolicina
            DG.Item(41, Row).Value = M_ProcKalo


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the per-VAT-rate summary grids and the document totals from all grid rows that have
    ''' a value in column 1.
    ''' </summary>
    Public Sub mat_Shumat_Gjithsej()
        Dim MK_Iznos_So_DDV As Double
        Dim MK_Iznos_Bez_DDV As Double
        Dim MK_Marza As Double
        Dim Gjithsej_me_tvsh As Double
        Dim M_VredDDMK As Double
        Dim MK_GjitshejtVred As Double
        Dim M_VredBefStTVSH As Double
        Dim VredDDV As Double
        Dim Par_Vredbefor As Double

        Dim Par_StatusTvsh As Double
        Dim Par_Qmim_Rab_me_Tvsh As Double
        Dim Par_Qmim_Rab_bez_Tvsh As Double
        Dim Par_Novi_VredTvsh As Double
        Dim Par_Novi_VredTvshBz As Double
        Dim Par_Novi_VredTvshMe As Double


        Dim PRomeniDDvF As Double = 0
        Dim Par_Gjendje As Double
        Try
            MK_Iznos_So_DDV = 0
            MK_Iznos_Bez_DDV = 0
            Gjithsej_me_tvsh = 0
            MK_Marza = 0
            M_VredDDMK = 0
            MK_GjitshejtVred = 0
            M_VredBefStTVSH = 0
            VredDDV = 0
            Par_Gjendje = 0
            Par_Novi_VredTvsh = 0
            Par_Novi_VredTvshBz = 0
            Par_Novi_VredTvshMe = 0
            PRomeniDDvF = 0
            ' Clearing first lets the method run again without duplicating summary rows.
            DG_TatimeIN.Rows.Clear()
            DG_TatimeOUT.Rows.Clear()

            ' For each VAT rate, every grid row whose column 15 matches is summed into that rate's
            ' purchase and selling figures.
            For I = 0 To DT_TatIN.Rows.Count - 1
                Par_Qmim_Rab_bez_Tvsh = 0
                Par_Qmim_Rab_me_Tvsh = 0
                Par_Novi_VredTvsh = 0
                Par_Novi_VredTvshMe = 0
                Par_Novi_VredTvshBz = 0
                Par_Gjendje = 0
                Par_StatusTvsh = DT_TatIN.Rows(I).Item(0)
                For KK = 0 To DG.Rows.Count - 1
                    ' Rows with an empty column 1 are skipped, so blank or new rows add nothing.
                    If IsDBNull(DG.Item(1, KK).Value) = True OrElse DG.Item(1, KK).Value = Nothing OrElse DG.Item(1, KK).Value = "" Then Continue For
                    If DG.Item(15, KK).Value = Par_StatusTvsh Then
                        ' When expenses are positive, purchase values come from columns 5 and 6.
                        ' Otherwise they come from columns 9 and 10.
                        If txt_gjithsejt_harxhime.Value > 0 Then
                            Par_Qmim_Rab_bez_Tvsh = Par_Qmim_Rab_bez_Tvsh + DG.Item(5, KK).Value * DG.Item(4, KK).Value
                            Par_Qmim_Rab_me_Tvsh = Par_Qmim_Rab_me_Tvsh + DG.Item(6, KK).Value * DG.Item(4, KK).Value
                            Par_Novi_VredTvsh = Par_Novi_VredTvsh + (DG.Item(6, KK).Value - DG.Item(5, KK).Value) * DG.Item(4, KK).Value
                        Else
                            Par_Qmim_Rab_bez_Tvsh = Par_Qmim_Rab_bez_Tvsh + DG.Item(9, KK).Value * DG.Item(4, KK).Value
                            Par_Qmim_Rab_me_Tvsh = Par_Qmim_Rab_me_Tvsh + DG.Item(10, KK).Value * DG.Item(4, KK).Value
                            Par_Novi_VredTvsh = Par_Novi_VredTvsh + (DG.Item(10, KK).Value * DG.Item(4, KK).Value - DG.Item(9, KK).Value * DG.Item(4, KK).Value)
                        End If
                        ' For a matching row with quantity 2, net selling price 100 (column 18)
                        ' and gross 118 (column 19), this adds 200 to Par_Gjendje and 36 to the
                        ' output VAT.
                        Par_Gjendje = Par_Gjendje + DG.Item(18, KK).Value * DG.Item(4, KK).Value
                        Par_Novi_VredTvshBz = Par_Novi_VredTvshBz + DG.Item(19, KK).Value * DG.Item(4, KK).Value
                        Par_Novi_VredTvshMe = Par_Novi_VredTvshMe + (DG.Item(19, KK).Value * DG.Item(4, KK).Value - DG.Item(18, KK).Value * DG.Item(4, KK).Value)
                    End If
                Next
                ' Only with Firma_Ist_Knig = 1 does the input row get the expected tax for rate 5,
                ' 10 or 18 in its fifth column. Every other case gets 0.
                If My.Settings.Firma_Ist_Knig = 1 Then
                    If Par_StatusTvsh = 5 Then
                        DG_TatimeIN.Rows.Add(Par_StatusTvsh, Par_Qmim_Rab_bez_Tvsh, Par_Novi_VredTvsh, 0, Par_T_DDV5)
                        DG_TatimeOUT.Rows.Add(Par_StatusTvsh, Par_Gjendje, Par_Novi_VredTvshMe, 0)
                    ElseIf Par_StatusTvsh = 10 Then
                        DG_TatimeIN.Rows.Add(Par_StatusTvsh, Par_Qmim_Rab_bez_Tvsh, Par_Novi_VredTvsh, 0, Par_T_DDV10)
                        DG_TatimeOUT.Rows.Add(Par_StatusTvsh, Par_Gjendje, Par_Novi_VredTvshMe, 0)
                    ElseIf Par_StatusTvsh = 18 Then
                        DG_TatimeIN.Rows.Add(Par_StatusTvsh, Par_Qmim_Rab_bez_Tvsh, Par_Novi_VredTvsh, 0, Par_T_DDV18)
                        DG_TatimeOUT.Rows.Add(Par_StatusTvsh, Par_Gjendje, Par_Novi_VredTvshMe, 0)
                    Else
                        DG_TatimeIN.Rows.Add(Par_StatusTvsh, Par_Qmim_Rab_bez_Tvsh, Par_Novi_VredTvsh, 0, 0)
                        DG_TatimeOUT.Rows.Add(Par_StatusTvsh, Par_Gjendje, Par_Novi_VredTvshMe, 0)
                    End If
                Else
                    DG_TatimeIN.Rows.Add(Par_StatusTvsh, Par_Qmim_Rab_bez_Tvsh, Par_Novi_VredTvsh, 0, 0)
                    DG_TatimeOUT.Rows.Add(Par_StatusTvsh, Par_Gjendje, Par_Novi_VredTvshMe, 0)
                End If
                Par_Qmim_Rab_bez_Tvsh = 0
                Par_Qmim_Rab_me_Tvsh = 0
                Par_Novi_VredTvsh = 0
                Par_Novi_VredTvshMe = 0
                Par_Novi_VredTvshBz = 0
                Par_Gjendje = 0
            Next
            If My.Settings.Firma_Ist_Knig = 1 Then
                ' Rows are coloured salmon when the computed input VAT (column 2) and the expected
                ' tax (column 4) differ after CInt rounding to whole numbers. For example, 180.4
                ' and 180 both round to 180, so the row stays white.
                For J = 0 To DG_TatimeIN.RowCount - 1
                    If CInt(DG_TatimeIN.Item(2, J).Value) = CInt(DG_TatimeIN.Item(4, J).Value) Then
                        DG_TatimeIN.Rows(J).DefaultCellStyle.BackColor = Color.White
                    Else
                        DG_TatimeIN.Rows(J).DefaultCellStyle.BackColor = Color.LightSalmon
                    End If
                Next
            End If
            ' Grand totals use every non-empty row, whatever its VAT rate. The margin is the net
            ' selling price (column 18) minus the net purchase price (column 9), times quantity.
            For I = 0 To DG.Rows.Count - 1
                If IsDBNull(DG.Item(1, I).Value) = True OrElse DG.Item(1, I).Value = Nothing OrElse DG.Item(1, I).Value = "" Then Continue For

                M_VredBefStTVSH = NotNull(DG.Item(7, I).Value, 0)
                M_VredDDMK = (DG.Item(6, I).Value * M_VredBefStTVSH) / 100
                MK_Iznos_Bez_DDV = MK_Iznos_Bez_DDV + (DG.Item(9, I).Value * DG.Item(4, I).Value)
                MK_Iznos_So_DDV = MK_Iznos_So_DDV + (DG.Item(10, I).Value * DG.Item(4, I).Value)
                MK_Marza = MK_Marza + ((DG.Item(18, I).Value - DG.Item(9, I).Value) * DG.Item(4, I).Value)
                ' Column 20 already holds price times quantity, so it is added without
                ' multiplying.
                VredDDV = VredDDV + DG.Item(20, I).Value
                Par_Vredbefor = Par_Vredbefor + DG.Item(4, I).Value * DG.Item(37, I).Value
            Next
            txt_Iznos_Faktura_SoDDB.Value = NUmDec2(MK_Iznos_So_DDV, 4)
            txt_Iznos_faktura_Bez_DDV.Value = NUmDec2(MK_Iznos_Bez_DDV, 4)
            V_Vred_BezDDV.Value = NUmDec2(MK_Iznos_Bez_DDV, 4)
            V_Marza.Value = NUmDec2(MK_Marza, 4)
            V_Vkupno.Value = NUmDec2(VredDDV, 4)
            V_VredBezTroshok.Value = NUmDec2(Par_Vredbefor, 3)
            ' The expense calculation runs only after the totals above have been written to the
            ' form.
            If txt_gjithsejt_harxhime.Value > 0 Then
                Matematika_4_5_7_PLT_MeTroshak()
            End If

        Catch ex As Exception
            ' Any failure shows its message and stops, which can leave the summary grids and
            ' totals partly updated.
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
