' Recomputes one row's pricing after one of its price cells is edited, with one method for each
' edited column: 6 gross list price, 5 net list price, 9 discounted net price and 10 discounted
' gross price. Each method reads quantity (4), discount percent (7), VAT rate (15, forced to 0
' while chkbox_clen32 is checked) and an optional floor price (36). It holds prices at that floor,
' derives the remaining values into the class-level M_ fields and writes columns 4 to 13 back. The
' M_ fields are shared, so every call overwrites them.
Option Compare Text
Imports Infragistics.Win.UltraWinGrid
Imports System.Data.SqlClient
Imports System.Drawing.Color
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinTabControl
Imports System.Drawing.Font
Imports System.Drawing
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports Telerik.WinControls.UI
Imports Telerik.WinControls
Imports Jalvelix.Messages
Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

#Region "Matematika DDVMK"

#Region "Matematika_DDVMK_6"
    ''' <summary>
    ''' Takes the edited gross list price as input. The floor in column 36 is compared with gross
    ''' prices, and afterwards the discount percent may be lowered so that the discounted gross
    ''' price does not fall under the floor.
    ''' </summary>
    Public Sub Matematika_DDVMK_6(ByVal Row As Integer)
        Try
            'Kliknato na Prodazna cena so DDV
            M_cena_soDDV = CDbl(DG.Item(6, Row).Value)
            ' Columns 4, 6, 7 and 15 are read with plain CDbl, so an empty or non-numeric cell
            ' throws and ends in the message box. Only column 36 goes through NotNull.
            M_kolicina = CDbl(DG.Item(4, Row).Value)
            M_RabatPosto = CDbl(DG.Item(7, Row).Value)
            M_Gar_cen = CDbl(NotNull(DG.Item(36, Row).Value, 0))
            ' With the box checked the factor (rate / 100) + 1 becomes 1, so every gross value
            ' equals its net value.
            If chkbox_clen32.Checked = True Then
                M_DDVStapka = 0
            Else
                M_DDVStapka = CDbl(DG.Item(15, Row).Value)
            End If
            ' A zero in column 36, including an empty cell that NotNull turned into 0, means no
            ' floor is applied.
            If M_Gar_cen <> 0 Then
                ' A gross list price under the floor is raised to the floor before the net price
                ' is backed out. For example, a floor of 118 at 18% gives a net list price of 100.
                If M_cena_soDDV < M_Gar_cen Then
                    M_cena_soDDV = M_Gar_cen
                    M_cena_bezDDV = M_cena_soDDV / ((M_DDVStapka / 100) + 1)
                    M_Rabat_den = (M_cena_bezDDV * M_kolicina) * M_RabatPosto / 100
                    M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
                    ' The percent is taken off the unit price, so a quantity of 0 still gives a
                    ' price. Example: 100 - 100 * 10% = 90.
                    M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
                    M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                Else
                    M_cena_bezDDV = M_cena_soDDV / ((M_DDVStapka / 100) + 1)
                    M_Rabat_den = (M_cena_bezDDV * M_kolicina) * M_RabatPosto / 100
                    M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
                    M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
                    M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                End If
                ' Checked after both branches, because the discount can still push the discounted
                ' gross price under the floor even when the list price is above it.
                If M_ProdCena_soDDV < M_Gar_cen Then
                    ' Solves for the percent that brings the net list price down to the floor's
                    ' net value, rounded by NUmDec2 to 4 places. Example: floor 118, rate 18%, net
                    ' list 120 gives (120 - 100) / 120 * 100 = 16.6667%. A net list price of 0
                    ' gives Infinity or NaN from Double division rather than an exception.
                    M_RabatPosto = ((M_cena_bezDDV - NUmDec2(M_Gar_cen / ((M_DDVStapka / 100) + 1), 4)) / M_cena_bezDDV) * 100
                End If
            Else
                ' With no floor this is the plain chain: net list price from gross, then the
                ' discount, discounted prices, totals and VAT amount.
                M_cena_bezDDV = M_cena_soDDV / ((M_DDVStapka / 100) + 1)
                M_Rabat_den = (M_cena_bezDDV * M_kolicina) * M_RabatPosto / 100
                M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
                M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
                M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)
                M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
            End If
            ' Runs in every case and recomputes all derived values from M_cena_soDDV and
            ' M_RabatPosto, so only those two carry the effect of the floor checks above. With
            ' 16.6667% on 120, the discounted net price comes back to about 100 and the gross
            ' price to about 118.
            M_cena_bezDDV = M_cena_soDDV / ((M_DDVStapka / 100) + 1)
            ' Unlike the per-unit discount in M_ProdCena_bezDDV, this is the discount amount for
            ' the whole quantity. Net 120, quantity 3 and 10% give 36.
            M_Rabat_den = (M_cena_bezDDV * M_kolicina) * M_RabatPosto / 100
            M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
            M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
            M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)
            M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
            M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
            M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV

            ' Column 14 is True only when column 19 equals 1, and it decides below whether the row
            ' is coloured.
            If DG.Item(19, Row).Value = 1 Then
                DG.Item(14, Row).Value = True
            Else
                DG.Item(14, Row).Value = False
            End If

            ' Written without rounding, so the cells get full Double precision. The _9 and _10
            ' methods round to 4 places instead.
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

            ' The colour goes to DG.CurrentRow, not to the row at index Row. LightSalmon marks a
            ' discounted net price below column 17, White resets it, and rows with column 14 True
            ' keep whatever colour they had.
            If DG.Item(14, Row).Value = False Then
                Dim Stara_Cena As Double = CDbl(DG.Item(17, Row).Value)
                If M_ProdCena_bezDDV < Stara_Cena Then
                    DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
                Else
                    DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
                End If

            End If

        Catch ex As Exception
            ' Shows only the message. Fields assigned and cells written before the failure keep
            ' their new values.
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region
#Region "Matematika_DDVMK_7"
    ''' <summary>
    ''' Takes the edited net list price as input. Unlike _6, it compares the floor only with the
    ''' discounted gross price and leaves the list price as entered.
    ''' </summary>
    Public Sub Matematika_DDVMK_7(ByVal Row As Integer)
        Try
            'Kliknato na Prodazna cena bez DDV
            M_cena_bezDDV = CDbl(DG.Item(5, Row).Value)
            M_kolicina = CDbl(DG.Item(4, Row).Value)
            M_RabatPosto = CDbl(DG.Item(7, Row).Value)
            If chkbox_clen32.Checked = True Then
                M_DDVStapka = 0
            Else
                M_DDVStapka = CDbl(DG.Item(15, Row).Value)
            End If
            ' Here column 36 is read with NotNull, as above.
            M_Gar_cen = CDbl(NotNull(DG.Item(36, Row).Value, 0))
            If M_Gar_cen <> 0 Then

                M_Rabat_den = (M_cena_bezDDV * M_kolicina) * M_RabatPosto / 100
                M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
                M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
                M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)
                ' When the discount drops the gross price under the floor, the discounted price is
                ' pinned to the floor and the percent is solved back from it. Example: net list
                ' 100, rate 18%, floor 59 gives (100 - 50) / 100 * 100 = 50%.
                If M_ProdCena_soDDV < M_Gar_cen Then
                    M_ProdCena_soDDV = M_Gar_cen
                    M_ProdCena_bezDDV = M_ProdCena_soDDV / ((M_DDVStapka / 100) + 1)
                    M_RabatPosto = ((M_cena_bezDDV - NUmDec2(M_Gar_cen / ((M_DDVStapka / 100) + 1), 4)) / M_cena_bezDDV) * 100
                    ' This is a per-unit difference, but the unconditional block below replaces it
                    ' with the amount for the whole quantity.
                    M_Rabat_den = M_cena_bezDDV - M_ProdCena_bezDDV
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                Else
                    M_Rabat_den = (M_cena_bezDDV * M_kolicina) * M_RabatPosto / 100
                    M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
                    M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
                    M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                End If
            Else
                M_Rabat_den = (M_cena_bezDDV * M_kolicina) * M_RabatPosto / 100
                M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
                M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
                M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)
                M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV

            End If
            ' As in _6, every case ends here and recomputes from M_cena_bezDDV and M_RabatPosto,
            ' so the floor's effect survives only through the adjusted percent.
            M_Rabat_den = (M_cena_bezDDV * M_kolicina) * M_RabatPosto / 100
            M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
            M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
            M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)
            M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
            M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
            M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV

            If DG.Item(19, Row).Value = 1 Then
                DG.Item(14, Row).Value = True
            Else
                DG.Item(14, Row).Value = False
            End If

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

            If DG.Item(14, Row).Value = False Then
                Dim Stara_Cena As Double = CDbl(DG.Item(17, Row).Value)
                If M_ProdCena_bezDDV < Stara_Cena Then
                    DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
                Else
                    DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
                End If

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region
#Region "Matematika_DDVMK_9"
    ''' <summary>
    ''' Takes the edited discounted net price as input and derives the percent from it instead of
    ''' reading column 7. That is why M_RabatPosto starts at 0 and is always recalculated.
    ''' </summary>
    Public Sub Matematika_DDVMK_9(ByVal Row As Integer)
        Try
            'Kliknato na Prodazna cena so Rabat
            M_ProdCena_bezDDV = CDbl(DG.Item(9, Row).Value)
            M_kolicina = CDbl(DG.Item(4, Row).Value)
            M_RabatPosto = 0
            If chkbox_clen32.Checked = True Then
                M_DDVStapka = 0
            Else
                M_DDVStapka = CDbl(DG.Item(15, Row).Value)
            End If
            M_cena_bezDDV = CDbl(DG.Item(5, Row).Value)
            M_Gar_cen = CDbl(NotNull(DG.Item(36, Row).Value, 0))
            If M_Gar_cen <> 0 Then
                ' The floor is compared in net terms here, by dividing column 36 by the VAT
                ' factor, because the edited value has no VAT.
                If M_ProdCena_bezDDV < (M_Gar_cen / ((M_DDVStapka / 100) + 1)) Then
                    M_ProdCena_bezDDV = (M_Gar_cen / ((M_DDVStapka / 100) + 1))
                    ' The discount amount covers the whole quantity, taken from the per-unit
                    ' difference. List 120, discounted 100 and quantity 3 give 60, and the percent
                    ' is (120 - 100) / 120 * 100 = 16.6667.
                    M_Rabat_den = (M_cena_bezDDV - M_ProdCena_bezDDV) * M_kolicina
                    M_RabatPosto = ((M_cena_bezDDV - M_ProdCena_bezDDV) / M_cena_bezDDV) * 100
                    M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
                    M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                Else
                    M_Rabat_den = (M_cena_bezDDV - M_ProdCena_bezDDV) * M_kolicina
                    M_RabatPosto = ((M_cena_bezDDV - M_ProdCena_bezDDV) / M_cena_bezDDV) * 100
                    M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
                    M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                End If
            Else
                ' Without a floor the entered price is taken as it is. A price above the net list
                ' price yields a negative discount amount and percent.
                M_Rabat_den = (M_cena_bezDDV - M_ProdCena_bezDDV) * M_kolicina
                M_RabatPosto = ((M_cena_bezDDV - M_ProdCena_bezDDV) / M_cena_bezDDV) * 100
                M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
                M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)
                M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
            End If

            If DG.Item(19, Row).Value = 1 Then
                DG.Item(14, Row).Value = True
            Else
                DG.Item(14, Row).Value = False
            End If

            ' NUmDec2 rounds values to 4 places before they reach the cells, except the VAT amount
            ' in column 13, which is written unrounded.
            DG.Item(4, Row).Value = NUmDec2(M_kolicina, 4)
            DG.Item(5, Row).Value = NUmDec2(M_cena_bezDDV, 4)
            DG.Item(6, Row).Value = NUmDec2(M_cena_soDDV, 4)
            DG.Item(7, Row).Value = NUmDec2(M_RabatPosto, 4)
            DG.Item(8, Row).Value = NUmDec2(M_Rabat_den, 4)
            DG.Item(9, Row).Value = NUmDec2(M_ProdCena_bezDDV, 4)
            DG.Item(10, Row).Value = NUmDec2(M_ProdCena_soDDV, 4)
            DG.Item(11, Row).Value = NUmDec2(M_Iznos_bezDDV, 4)
            DG.Item(12, Row).Value = NUmDec2(M_Iznos_soDDV, 4)
            DG.Item(13, Row).Value = M_DDV

            ' Compares the unrounded M_ProdCena_bezDDV with column 17, so a value that rounds to
            ' the old price can still colour the row.
            If DG.Item(14, Row).Value = False Then
                Dim Stara_Cena As Double = CDbl(DG.Item(17, Row).Value)
                If M_ProdCena_bezDDV < Stara_Cena Then
                    DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
                Else
                    DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
                End If

            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region
#Region "Matematika_DDVMK_10"
    ''' <summary>
    ''' Takes the edited discounted gross price as input, compares it directly with the floor, and
    ''' backs the net price, percent and discount amount out of it. Quantity and net list price are
    ''' read inside each branch, after the edited cell.
    ''' </summary>
    Public Sub Matematika_DDVMK_10(ByVal Row As Integer)
        Try
            'Kliknato na Prodazna cena so DDV so Rabat
            M_ProdCena_soDDV = CDbl(DG.Item(10, Row).Value)
            M_Gar_cen = CDbl(NotNull(DG.Item(36, Row).Value, 0))
            If chkbox_clen32.Checked = True Then
                M_DDVStapka = 0
            Else
                M_DDVStapka = CDbl(DG.Item(15, Row).Value)
            End If
            If M_Gar_cen <> 0 Then
                ' Example without a floor hit: gross 59 at 18% gives net 50. With a net list price
                ' of 60 and quantity 2, the discount is (60 - 50) * 2 = 20 and the percent is
                ' 16.6667.
                If M_ProdCena_soDDV < M_Gar_cen Then
                    M_ProdCena_soDDV = M_Gar_cen
                    ' The pinned gross price sets the net price too, so both discounted prices
                    ' agree with the floor when they are written back.
                    M_ProdCena_bezDDV = M_ProdCena_soDDV / ((M_DDVStapka / 100) + 1)
                    M_cena_bezDDV = CDbl(DG.Item(5, Row).Value)
                    M_kolicina = CDbl(DG.Item(4, Row).Value)
                    M_Rabat_den = (M_cena_bezDDV - M_ProdCena_bezDDV) * M_kolicina
                    M_RabatPosto = ((M_cena_bezDDV - M_ProdCena_bezDDV) / M_cena_bezDDV) * 100
                    M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                Else
                    M_ProdCena_bezDDV = M_ProdCena_soDDV / ((M_DDVStapka / 100) + 1)
                    M_cena_bezDDV = CDbl(DG.Item(5, Row).Value)
                    M_kolicina = CDbl(DG.Item(4, Row).Value)
                    M_Rabat_den = (M_cena_bezDDV - M_ProdCena_bezDDV) * M_kolicina
                    M_RabatPosto = ((M_cena_bezDDV - M_ProdCena_bezDDV) / M_cena_bezDDV) * 100
                    M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                End If
            Else
                M_ProdCena_bezDDV = M_ProdCena_soDDV / ((M_DDVStapka / 100) + 1)
                M_cena_bezDDV = CDbl(DG.Item(5, Row).Value)
                M_kolicina = CDbl(DG.Item(4, Row).Value)
                M_Rabat_den = (M_cena_bezDDV - M_ProdCena_bezDDV) * M_kolicina
                M_RabatPosto = ((M_cena_bezDDV - M_ProdCena_bezDDV) / M_cena_bezDDV) * 100
                M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
                M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
            End If

            If DG.Item(19, Row).Value = 1 Then
                DG.Item(14, Row).Value = True
            Else
                DG.Item(14, Row).Value = False
            End If

            ' Rounded as in _9, and column 13 again stays unrounded.
            DG.Item(4, Row).Value = NUmDec2(M_kolicina, 4)
            DG.Item(5, Row).Value = NUmDec2(M_cena_bezDDV, 4)
            DG.Item(6, Row).Value = NUmDec2(M_cena_soDDV, 4)
            DG.Item(7, Row).Value = NUmDec2(M_RabatPosto, 4)
            DG.Item(8, Row).Value = NUmDec2(M_Rabat_den, 4)
            DG.Item(9, Row).Value = NUmDec2(M_ProdCena_bezDDV, 4)
            DG.Item(10, Row).Value = NUmDec2(M_ProdCena_soDDV, 4)
            DG.Item(11, Row).Value = NUmDec2(M_Iznos_bezDDV, 4)
            DG.Item(12, Row).Value = NUmDec2(M_Iznos_soDDV, 4)
            DG.Item(13, Row).Value = M_DDV

            ' Same colouring rule as the other methods, using the net price backed out of the
            ' edited gross value.
            If DG.Item(14, Row).Value = False Then
                Dim Stara_Cena As Double = CDbl(DG.Item(17, Row).Value)
                If M_ProdCena_bezDDV < Stara_Cena Then
                    DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
                Else
                    DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
                End If

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region


#End Region

End Class
